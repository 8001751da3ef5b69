Public Class ScratchTests
    <Fact>
    Public Sub Scratch()
        Dim ui As Ui = Ui.Run(
            Sub(f, u)
                f.mnuContents.PerformClick()
                f.mnuIndex.PerformClick()
                f.AboutMnu.PerformClick()
                f.mnuContact.PerformClick()
            End Sub)
        For Each s In ui.Seen
            Console.Error.WriteLine("DBG seen " & s.Replace(vbLf, "\n").Replace(vbCr, "\r"))
        Next
    End Sub
End Class
