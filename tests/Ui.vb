Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as its Sub Main does, on a thread of its own, runs a test's steps once the
''' main window is shown, and answers the modal dialogs that open meanwhile.
''' </summary>
Public Class Ui
    ''' <summary>Each modal dialog seen: its title, a line feed, its message.</summary>
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private ReadOnly Handled As New HashSet(Of Form)
    Private Busy As Boolean

    ''' <summary>How the next dialog is answered: text typed into its first text field, then a button
    ''' clicked. A dialog with no answer queued gets OK.</summary>
    Public Sub Answer(Optional ByVal text As String = Nothing, Optional ByVal button As String = "OK")
        Answers.Enqueue(Sub(f) Fill(f, text, button))
    End Sub

    Public Shared Function Run(ByVal steps As Action(Of Global.Cmf.CMFform, Ui)) As Ui
        Dim ui As New Ui
        Dim failure As Exception = Nothing
        Dim t As New Thread(
            Sub()
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler timer.Tick, AddressOf ui.Tick
                timer.Start()
                Dim form As Global.Cmf.CMFform = Global.Cmf.My.MyProject.Forms.CMFform
                AddHandler form.Shown,
                    Sub()
                        Try
                            steps(form, ui)
                        Catch ex As Exception
                            failure = ex
                        End Try
                        If Not form.IsDisposed Then form.Close()
                    End Sub
                Global.Cmf.CMFform.Main()
                timer.Dispose()
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(180000) Then Throw New TimeoutException("the program did not end")
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
        Return ui
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        If Busy Then Return
        Busy = True
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso Handled.Add(f) Then
                ' A file dialog shows the same form each time it opens, maybe before the next tick.
                AddHandler f.VisibleChanged, Sub(o, a) Handled.Remove(f)
                Seen.Add(f.Text & vbLf & Message(f))
                If Answers.Count > 0 Then Answers.Dequeue()(f) Else Fill(f, Nothing, "OK")
                Exit For
            End If
        Next
        Busy = False
    End Sub

    Private Shared Function Message(ByVal f As Form) As String
        Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If field IsNot Nothing Then Return CStr(field.GetValue(f))
        Return String.Join(vbLf, All(f).OfType(Of Label).Select(Function(l) l.Text))
    End Function

    Public Shared Function All(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(child) {child}.Concat(All(child)))
    End Function

    Private Shared Sub Fill(ByVal f As Form, ByVal text As String, ByVal button As String)
        If text IsNot Nothing Then
            All(f).First(Function(c) c.Visible AndAlso (TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))).Text = text
        End If
        CType(All(f).First(Function(c) TypeOf c Is Button AndAlso c.Text.Replace("&", "") = button), Button).PerformClick()
    End Sub
End Class
