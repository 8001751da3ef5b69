' Stand-in for the VB6 compatibility library's PictureBoxArray: a control array of picture boxes,
' reached by the index that the designer gives each one.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class PictureBoxArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Boxes As New Dictionary(Of Short, PictureBox)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As PictureBox, ByVal Index As Short)
            Boxes(Index) = o
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As PictureBox
            Get
                Return Boxes(Index)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
