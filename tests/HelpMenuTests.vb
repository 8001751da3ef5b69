Imports System.Diagnostics
Imports System.IO

''' <summary>The Help menu, and Exit from the File menu and the Exit button.</summary>
Public Class HelpMenuTests
    ''' <summary>
    ''' Standard output is read to the end before waiting, so a full pipe cannot stall the child
    ''' process.
    ''' </summary>
    Private Shared Function Run(ByVal program As String, ByVal arguments As String) As String
        Dim p As Process = Process.Start(New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output
    End Function

    ''' <summary>
    ''' The shell script appends each argument list it receives to "viewed", one line per run.
    ''' MONO_HELP_VIEWER names the script as the viewer, and both Contents and Index are expected to
    ''' pass the help file path beside the program.
    ''' </summary>
    <Fact>
    Public Sub ContentsAndIndexStartTheViewerOnTheHelpFile()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim record As String = Path.Combine(folder, "viewed")
        Dim viewer As String = Path.Combine(folder, "viewer")
        File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$@"" >> " & record & vbLf)
        Run("chmod", "+x " & viewer)
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
        Dim expected As String = Path.Combine(Application.StartupPath, "CMF.chm")
        Ui.Run(
            Sub(f, u)
                f.mnuContents.PerformClick()
                f.mnuIndex.PerformClick()
            End Sub)
        ' The viewer runs as a separate process, so the test polls up to 20 seconds for both
        ' lines.
        Dim until As Date = Now.AddSeconds(20)
        Do While (Not File.Exists(record) OrElse File.ReadAllLines(record).Length < 2) AndAlso Now < until
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal({expected, expected}, File.ReadAllLines(record))
        ' The file beside the program holds the topic, the contents and the index.
        Dim beside As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(Global.Cmf.CMFform).Assembly.CodeBase).LocalPath), "CMF.chm")
        Run("extract_chmLib", """" & beside & """ """ & Path.Combine(folder, "chm") & """")
        Assert.Contains("the line current flowing through each winding", File.ReadAllText(Path.Combine(folder, "chm", "cmf.html")))
        Assert.Contains("Design outputs", File.ReadAllText(Path.Combine(folder, "chm", "CMF.hhc")))
        Assert.Contains("Turns per Side", File.ReadAllText(Path.Combine(folder, "chm", "CMF.hhk")))
    End Sub

    <Fact>
    Public Sub AboutAndContactUsShowTheirTexts()
        Dim ui As Ui = Ui.Run(
            Sub(f, u)
                f.AboutMnu.PerformClick()
                f.mnuContact.PerformClick()
            End Sub)
        ' Seen(0) is the start-up disclaimer, so the About and Contact texts are Seen(1) and
        ' Seen(2).
        Assert.Equal("About Common Mode Inductor Design" & vbLf & "Northwind Common Mode Inductor Design Software." & vbCr & vbCr & "Version CMF-4.0, 2009, JQD", ui.Seen(1))
        Assert.Equal("Contacting CoreLine" & vbLf & "Contact CORELINE Applications Engineering and Sales at:" & vbCr & vbCr & "Phone: (555) 010-0142" & vbCr & "Fax:       (555) 010-0143" & vbCr & "Email:   support@coreline.example", ui.Seen(2))
    End Sub

    <Fact>
    Public Sub ExitFromTheMenuAndTheButtonEndsTheProgram()
        ' A Nothing entry selects the Exit button path instead of the menu item.
        For Each pick As Func(Of Global.Cmf.CMFform, ToolStripItem) In {Function(f) f.ExitMnu, Nothing}
            Dim closed As Global.Cmf.CMFform = Nothing
            Ui.Run(
                Sub(f, u)
                    If pick Is Nothing Then f.ExitButton.PerformClick() Else pick(f).PerformClick()
                    closed = f
                End Sub)
            Assert.True(closed.IsDisposed)
        Next
    End Sub
End Class
