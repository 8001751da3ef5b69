Imports System.Drawing
Imports System.IO
Imports System.Reflection

''' <summary>The About and SaveDesign forms, which the program carries but no menu opens.</summary>
Public Class CarriedFormsTests
    ''' <summary>
    ''' The About form shows exactly one of its eight Tor1 frames at a time, and the matching Ind1
    ''' frame with it.
    ''' </summary>
    <Fact>
    Public Sub AboutAnimatesItsFramesAndDrawsItsLine()
        Ui.Run(
            Sub(main, u)
                Dim about As New Global.Cmf.About
                about.Show()
                Dim firstFrame As Integer = Enumerable.Range(0, 8).Single(Function(k) about.Tor1(CShort(k)).Visible)
                Dim stop_ As Date = Now.AddSeconds(1)
                ' The test runs on the program's UI thread, so events are pumped rather than slept
                ' through; otherwise the animation could not advance.
                Do While Now < stop_
                    Application.DoEvents()
                Loop
                Dim frame As Integer = Enumerable.Range(0, 8).Single(Function(k) about.Tor1(CShort(k)).Visible)
                Assert.NotEqual(firstFrame, frame)
                Assert.True(about.Ind1(CShort(frame)).Visible)
                Using shot As New Bitmap(about.ShapeContainer1.Width, about.ShapeContainer1.Height)
                    about.ShapeContainer1.DrawToBitmap(shot, New Rectangle(Point.Empty, shot.Size))
                    ' Row 104 at x = 150 lies on the drawn line, in the window text colour. Row
                    ' 110, just below it, does not.
                    Assert.Equal(SystemColors.WindowText.ToArgb(), shot.GetPixel(150, 104).ToArgb())
                    Assert.NotEqual(SystemColors.WindowText.ToArgb(), shot.GetPixel(150, 110).ToArgb())
                End Using
                ' Command1 closes the form, which disposes it.
                about.Command1.PerformClick()
                Assert.True(about.IsDisposed)
            End Sub)
    End Sub

    ''' <summary>
    ''' The temporary folder holds a subfolder, a .cmf file and a .txt file. File1 lists only the
    ''' .cmf.
    ''' </summary>
    <Fact>
    Public Sub SaveDesignListsFoldersAndFilesAndWritesItsFile()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "inner"))
        File.WriteAllText(Path.Combine(folder, "old.cmf"), "")
        File.WriteAllText(Path.Combine(folder, "other.txt"), "")
        Ui.Run(
            Sub(main, u)
                Dim save As New Global.Cmf.SaveDesign
                save.Show()
                ' Xvfb has no window manager to activate the window as a click on it would.
                GetType(Form).GetMethod("OnActivated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(save, {EventArgs.Empty})
                save.Dir1.Path = folder
                Assert.Contains(save.Dir1.Items.Cast(Of String), Function(s) s.Trim() = "inner")
                Assert.Equal({"old.cmf"}, save.File1.Items.Cast(Of String).ToArray())
                ' OK on a folder opens it, and a file that can't be written is told of: the form stays.
                save.Dir1.SelectedIndex = save.Dir1.Items.Cast(Of String).ToList().FindIndex(Function(s) s.Trim() = "inner")
                save.Command1.PerformClick()
                Assert.Equal(Path.Combine(folder, "inner"), save.Dir1.Path)
                ' Opening a folder raises no dialog.
                Assert.Single(u.Seen) ' the disclaimer alone
                ' The "missing" folder does not exist, so the write fails and a warning is shown.
                save.Text1.Text = "missing\new.cmf"
                save.Command1.PerformClick()
                Assert.True(save.Visible)
                Assert.StartsWith("Warning" & vbLf & "The file could not be saved.", u.Seen.Last())
                save.Text1.Text = "new.cmf"
                save.InfoBox.Text = "a note"
                save.Command1.PerformClick()
            End Sub)
        ' The file lands in "inner" because OK on that folder changed Dir1.Path. Its first line is
        ' the date, its second the note, and it has eight lines in all.
        Dim lines As String() = File.ReadAllLines(Path.Combine(folder, "inner", "new.cmf"))
        Assert.Equal(DateAndTime.DateString, lines(0))
        Assert.Equal("a note", lines(1))
        Assert.Equal(8, lines.Length)
    End Sub
End Class
