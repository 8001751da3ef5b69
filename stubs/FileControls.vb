' Stand-in for the VB6 compatibility library's DriveListBox, DirListBox and FileListBox: lists of
' this machine's drives, folders and files.
Imports System.IO
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            For Each d As DriveInfo In DriveInfo.GetDrives()
                Items.Add(d.Name)
            Next
            Drive = Environment.CurrentDirectory
        End Sub

        ''' <summary>The drive shown; set to any path, it shows the drive that holds it.</summary>
        Public Property Drive As String
            Get
                ' This gives the drive's root path, such as "C:\", whereas the VB6 DriveListBox
                ' reports the lowercase drive letter followed by the volume label in brackets.
                Return CStr(SelectedItem)
            End Get
            Set(ByVal value As String)
                Dim best As Integer = -1
                Dim full As String = Global.System.IO.Path.GetFullPath(value)
                For n As Integer = 0 To Items.Count - 1
                    If full.StartsWith(CStr(Items(n))) AndAlso (best < 0 OrElse CStr(Items(n)).Length > CStr(Items(best)).Length) Then best = n
                Next
                If best >= 0 Then SelectedIndex = best
            End Set
        End Property
    End Class

    Public Class DirListBox
        Inherits ListBox

        Private CurrentPath As String
        Private Levels As New List(Of String)
        Private SubDirs As New List(Of String)

        Public Event Change As EventHandler

        Public Sub New()
            Path = Environment.CurrentDirectory
        End Sub

        ''' <summary>The folder shown: its parents above it, then the folders inside it.</summary>
        Public Property Path As String
            Get
                Return CurrentPath
            End Get
            Set(ByVal value As String)
                Dim full As String = Global.System.IO.Path.GetFullPath(value)
                If full = CurrentPath Then Return
                CurrentPath = full
                Levels.Clear()
                Dim d As DirectoryInfo = New DirectoryInfo(full)
                Do While d IsNot Nothing
                    Levels.Insert(0, d.FullName)
                    d = d.Parent
                Loop
                SubDirs = Directory.GetDirectories(full).OrderBy(Function(s) s).ToList()
                Items.Clear()
                For n As Integer = 0 To Levels.Count - 1
                    Items.Add(New String(" "c, 2 * n) & If(n = 0, Levels(n), Global.System.IO.Path.GetFileName(Levels(n))))
                Next
                For Each s As String In SubDirs
                    Items.Add(New String(" "c, 2 * Levels.Count) & Global.System.IO.Path.GetFileName(s))
                Next
                RaiseEvent Change(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The folder at an index: 0 and up the folders inside, -1 this one, -2 its parent.</summary>
        Public ReadOnly Property DirList(ByVal Index As Integer) As String
            Get
                If Index >= 0 Then Return SubDirs(Index)
                Return Levels(Levels.Count + Index)
            End Get
        End Property

        Public ReadOnly Property DirListIndex As Integer
            Get
                If SelectedIndex < 0 Then Return -1
                Return SelectedIndex - Levels.Count
            End Get
        End Property

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            Path = DirList(DirListIndex)
        End Sub
    End Class

    Public Class FileListBox
        Inherits ListBox

        Private CurrentPath As String = Environment.CurrentDirectory
        Private CurrentPattern As String = "*.*"

        Public Event PathChange As EventHandler

        Public Property Archive As Boolean = True
        Public Property Hidden As Boolean
        Public Property Normal As Boolean = True
        Public Property [ReadOnly] As Boolean = True
        Public Property System As Boolean

        Public Property Path As String
            Get
                Return CurrentPath
            End Get
            Set(ByVal value As String)
                Dim full As String = Global.System.IO.Path.GetFullPath(value)
                If full = CurrentPath Then Return
                CurrentPath = full
                Refresh()
                RaiseEvent PathChange(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Pattern As String
            Get
                Return CurrentPattern
            End Get
            Set(ByVal value As String)
                CurrentPattern = value
                Refresh()
            End Set
        End Property

        ''' <summary>
        ''' The file picked. Set to "folder\pattern" it shows that folder through that pattern; set to
        ''' a name in the list, it picks that file.
        ''' </summary>
        Public Property FileName As String
            Get
                Return If(SelectedIndex < 0, "", CStr(SelectedItem))
            End Get
            Set(ByVal value As String)
                Dim cut As Integer = value.LastIndexOfAny({"\"c, "/"c})
                If cut >= 0 Then
                    Dim name As String = value.Substring(cut + 1)
                    Path = value.Substring(0, Math.Max(cut, 1))
                    value = name
                End If
                If value.IndexOfAny({"*"c, "?"c}) >= 0 Then
                    Pattern = value
                Else
                    SelectedIndex = Items.IndexOf(value)
                End If
            End Set
        End Property

        Public Overrides Sub Refresh()
            Items.Clear()
            If Directory.Exists(CurrentPath) Then
                ' The pattern goes straight to Directory.GetFiles, so a list such as "*.cmf;*.txt"
                ' matches no files here, unlike the VB6 FileListBox, which splits Pattern at
                ' semicolons and shows the files that match any of them.
                For Each f As String In Directory.GetFiles(CurrentPath, CurrentPattern).OrderBy(Function(s) s)
                    If Shown(File.GetAttributes(f)) Then Items.Add(Global.System.IO.Path.GetFileName(f))
                Next
            End If
            MyBase.Refresh()
        End Sub

        Private Function Shown(ByVal a As FileAttributes) As Boolean
            If (a And FileAttributes.Hidden) <> 0 AndAlso Not Hidden Then Return False
            If (a And FileAttributes.System) <> 0 AndAlso Not System Then Return False
            If (a And FileAttributes.ReadOnly) <> 0 AndAlso Not [ReadOnly] Then Return False
            If (a And FileAttributes.Archive) <> 0 Then Return Archive
            Return Normal
        End Function
    End Class
End Namespace
