' Stand-in for PowerPacks (Microsoft.VisualBasic.PowerPacks): a ShapeContainer control that draws
' the LineShapes it holds.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks
    Public Class LineShape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderStyle As DashStyle = DashStyle.Solid
        Public Property BorderWidth As Integer = 1
        Public Property Visible As Boolean = True
        Public Property Name As String
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of LineShape)

        Public Sub New()
            Dock = DockStyle.Fill
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Only LineShape items are drawn here, while the PowerPacks ShapeContainer also holds
            ' and draws other shapes such as ovals and rectangles.
            For Each line As LineShape In Shapes
                If line.Visible Then
                    Using pen As New Pen(line.BorderColor, line.BorderWidth)
                        pen.DashStyle = line.BorderStyle
                        e.Graphics.DrawLine(pen, line.X1, line.Y1, line.X2, line.Y2)
                    End Using
                End If
            Next
        End Sub
    End Class
End Namespace
