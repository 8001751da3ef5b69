Imports System.Diagnostics
Imports System.IO

''' <summary>
''' File > Print and the Print button, through the print dialog, on the default printer: a CUPS
''' printer that writes PDF files into ~/PDF (see the README).
''' </summary>
Public Class PrintTests
    Private Shared ReadOnly Folder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    Private Shared Function Printed() As String()
        Return If(Directory.Exists(Folder), Directory.GetFiles(Folder, "*.pdf"), {})
    End Function

    ''' <summary>Waits for the next PDF the printer writes and gives its text.</summary>
    Private Shared Function NextReport(ByVal before As String()) As String
        Dim until As Date = Now.AddSeconds(60)
        Do While Printed().Except(before).Count() = 0
            Assert.True(Now < until, "no PDF was printed")
            Threading.Thread.Sleep(200)
        Loop
        Threading.Thread.Sleep(1000)
        Dim pdf As String = Printed().Except(before).Single()
        Dim reader As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text As String = reader.StandardOutput.ReadToEnd()
        reader.WaitForExit()
        Return System.Text.RegularExpressions.Regex.Replace(text, " +", " ")
    End Function

    <Fact>
    Public Sub MenuAndButtonPrintTheReportAndCancelPrintsNothing()
        Ui.Run(
            Sub(f, u)
                Dim before As String() = Printed()
                u.Answer(Nothing, "Cancel")
                f.PrintMnu.PerformClick()
                f.PrintMnu.PerformClick()
                ' The job that Cancel would have sent comes before this one: there is none.
                Dim report As String = NextReport(before)
                For Each row In {"Core Number: ZJ-42915-TC", "Turns per Side: 12", "Wire Size (AWG): 16", "Current: 5 Amps", "Inductance: 1 mH", "Outside Diameter: 1.142 in."}
                    Assert.Contains(row, report)
                Next
                Assert.DoesNotContain("Impedance:", report)
                f.VoltageInput.Checked = True
                before = Printed()
                f.PrintButton.PerformClick()
                report = NextReport(before)
                For Each row In {"Core Number: ZJ-42908-TC", "Turns per Side: 16", "Voltage: 117 Volts", "Cutoff Frequency: 10000 Hz"}
                    Assert.Contains(row, report)
                Next
            End Sub)
    End Sub
End Class
