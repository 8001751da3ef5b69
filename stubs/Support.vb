' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6): the twips
' conversions and Format that the program calls.
Imports System.Drawing

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
        Private ReadOnly Dpi As SizeF = ScreenDpi()

        Private Function ScreenDpi() As SizeF
            Using screen As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return New SizeF(screen.DpiX, screen.DpiY)
            End Using
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X * Dpi.Width / 1440
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y * Dpi.Height / 1440
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * 1440 / Dpi.Width
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * 1440 / Dpi.Height
        End Function

        ''' <summary>
        ''' Formats a number, or a string that is a number, by the numeric part at the start of the
        ''' style and keeps the text after it as written. Anything else comes back unchanged.
        ''' </summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If Not Information.IsNumeric(Expression) Then Return CStr(Expression)
            Dim numeric As Integer = 0
            Do While numeric < Style.Length AndAlso "#0.,".IndexOf(Style(numeric)) >= 0
                numeric += 1
            Loop
            Return CDbl(Expression).ToString(Style.Substring(0, numeric)) & Style.Substring(numeric)
        End Function
    End Module
End Namespace
