Imports Microsoft.VisualBasic.Compatibility.VB6
Friend Class SaveDesign
	Inherits System.Windows.Forms.Form
	
	
	'-----------------------------------------------------------------------------
	' Name:SaveDesign
	' Purpose: Handles the saving of Designsheets to file
	'-----------------------------------------------------------------------------
	
	
	Const TEXTFLAG As Short = 0 ''indicates no slection made or textbox filled
	Const FILEFLAG As Short = 1 'indicates a file selection has been made
	Const DIRFLAG As Short = 2  'indicates a directory selection has been made
	Dim SelectFlag As Short 'at which stage in the selection process is the user?
	'due to the no-event sequence of the FileTypes listbox during initialization,
	'it is not always possible to call the runtime error handler in the Activate
	'routine so simply use a variable to track when initialzing.
	Dim IsInitializing As Boolean
	
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim CurrentFileName As String = ""
        Dim FunctionsUsage As String = ""
        Dim RecordInfo As String = ""
        Dim ExtraInfo As String = ""
        Dim ColumnInfo As String = ""
        Dim StagesStatus As String = ""
        Dim StageCount As String = ""
        ' A failing step beeps and says so, and the form stays open for another name.
        On Error GoTo ErrorHandler
        If SelectFlag = FILEFLAG Then
            CurrentFileName = File1.FileName
        End If
        If SelectFlag = TEXTFLAG Then
            CurrentFileName = Text1.Text
            ' A FullPath that already holds text is used as the target path unchanged. From here
            ' on the error handler is off, so a failed write raises to the caller instead of
            ' beeping.
            If Me.FullPath.Text <> "" Then
                On Error GoTo 0
                GoTo WriteFile
            End If
            Me.Dir1.Path = Me.File1.Path
        ElseIf SelectFlag = DIRFLAG Then
            Me.Dir1.Path = Me.Dir1.DirList(Me.Dir1.DirListIndex)
            Me.Dir1_Change(Me.Dir1, New System.EventArgs())
            ' OK on a folder opens it: the file name is given there.
            Exit Sub
        End If
        ' The path ends in "\" only at a drive root, e.g. "C:\" plus "a.cmf" gives "C:\a.cmf" with
        ' no doubled separator.
        If Strings.Right(Me.Dir1.Path, 1) = "\" Then
            Me.FullPath.Text = Me.Dir1.Path & CurrentFileName 'build on it
        Else
            Me.FullPath.Text = Me.Dir1.Path & "\" & CurrentFileName 'build on it
        End If
WriteFile:
        'Print to the persistent save file here
        FileOpen(1, Me.FullPath.Text, OpenMode.Output)
        PrintLine(1, Me.DateBox.Text)
        PrintLine(1, Me.InfoBox.Text)

        ' These variables are always empty here, so six blank lines follow the description.
        PrintLine(1, FunctionsUsage)
        PrintLine(1, StagesStatus)
        PrintLine(1, StageCount)
        PrintLine(1, ColumnInfo)
        PrintLine(1, RecordInfo)
        PrintLine(1, ExtraInfo)
        FileClose(1)

        Me.Close()
        ExitForm()
        Exit Sub
ErrorHandler:
        Beep()
        MsgBox("The file could not be saved." & Chr(13) & Err.Description, MsgBoxStyle.OkOnly, "Warning")
        FileClose(1)
        FullPath.Text = ""
    End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		'on escape, just blank the fullpath box and exit
		'set it to the default information
		FullPath.Text = "" 'clear it out
		ExitForm()
	End Sub
	
	Private Sub Dir1_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Dir1.Change
		
		FillLabel1()
		
		File1.FileName = Dir1.Path & "\" & File1.Pattern
		File1.Pattern = GetFileType ' only ones we want and our custom file type
		Drive1.Drive = Dir1.Path
		Text1.Text = File1.Pattern
		' This must follow the Text1 assignment, because Text1_TextChanged sets TEXTFLAG and this
		' line overrides it.
		SelectFlag = DIRFLAG
	End Sub
	
	Private Sub Dir1_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Dir1.SelectedIndexChanged
		SelectFlag = DIRFLAG
	End Sub
	
	Private Sub Drive1_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Drive1.SelectedIndexChanged
		
		Dir1.Path = Drive1.Drive
		Text1.Text = File1.Pattern
		SelectFlag = DIRFLAG
		
	End Sub
	
	
    Private Sub ExitForm()
        ' Emptying the list makes the next activation add the two entries again.
        FileTypes.Items.Clear()
        Me.Hide()
    End Sub
	
	Private Sub File1_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles File1.SelectedIndexChanged
		
		Text1.Text = File1.FileName
		' Setting Text1 above switches to TEXTFLAG, so FILEFLAG is set last.
		SelectFlag = FILEFLAG
		
	End Sub
	
	
	Private Sub File1_DoubleClick(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles File1.DoubleClick
		' A double-click acts as OK, using the selection that set FILEFLAG.
		Command1_Click(Command1, New System.EventArgs())
	End Sub
	
	
	Private Sub File1_PathChange(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles File1.PathChange
		File1.FileName = Dir1.Path & "\" & File1.Pattern
		File1.Pattern = GetFileType ' only ones we want and our custom file type
		Drive1.Drive = Dir1.Path
	End Sub
	
	Private Sub FileTypes_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles FileTypes.SelectedIndexChanged
		' This skips events that InitializeComponent raises before the form is ready.
		If IsInitializing Then Exit Sub
		File1.Pattern = GetFileType
		Text1.Text = File1.Pattern
	End Sub
	
	
	Private Sub FillLabel1()
		
		Dim sMinusDrive As String
		Dim sLabelDrive As String
		Dim lStart As Integer
		
		Label1.Text = Dir1.Path
		' This keeps the first three characters and the last folder, e.g. "C:\Data\Designs\Sheet"
		' becomes "C:\...\Sheet".
		If PixelsToTwipsX(Label1.Width) > 2200 Then
			
			'find out if we start with a drive and a really long path, and if so, cut it down.
			
			sLabelDrive = Strings.Left(Dir1.Path, 3)
			sMinusDrive = Mid(Dir1.Path, 4)
			
			Do Until InStr(sMinusDrive, "\") = 0
				lStart = InStr(sMinusDrive, "\") + 1
				sMinusDrive = Mid(sMinusDrive, lStart)
			Loop 
			
			Label1.Text = sLabelDrive & "..." & "\" & sMinusDrive
			
		End If
	End Sub
	
	Private Sub SaveDesign_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		''set up the file types and default pattern
		If IsInitializing Then Exit Sub
		File1.SelectedIndex = -1 'Clear any selection that might have been previously made.
		' Activated runs on every refocus, so the entries are added only while the list is empty
		' to avoid duplicates.
		If FileTypes.Items.Count = 0 Then
			FileTypes.Items.Add("Design Files (*.CMF)")
			FileTypes.Items.Add("All Files (*.*)")
		End If
		FileTypes.SelectedIndex = 0
		If (FullPath.Text = "") Then
			FullPath.Text = My.Application.Info.DirectoryPath & "\"
		End If
		File1.Pattern = GetFileType ' only ones we want and our custom file type
		Text1.Text = File1.Pattern
		Dir1.Path = File1.Path
		FillLabel1()
		SelectFlag = DIRFLAG
		FullPath.Text = "" 'clear it out
	End Sub
	
	Private Sub SaveDesign_KeyUp(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData divided by &H10000 leaves only the modifier bits: Alt alone gives 4, Ctrl+Alt
		' gives 6, so only plain Alt shortcuts get through.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If Shift <> 4 Then Exit Sub
		Select Case KeyCode
			
			Case Asc("N") 'ALT-N
				Text1.Focus()
			Case Asc("D") 'ALT-D
				Dir1.Focus()
			Case Asc("T") 'ALT-T
				FileTypes.Focus()
			Case Asc("V") 'ALT-V
				Drive1.Focus()
		End Select
	End Sub
	
	Private Sub SaveDesign_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		'center the forms on the screen
		Me.Left = CInt(TwipsToPixelsX((PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - PixelsToTwipsX(Me.Width)) / 2))
		Me.Top = CInt(TwipsToPixelsY((PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - PixelsToTwipsY(Me.Height)) / 2))
        ' The date is set once per load, not on each activation.
        DateBox.Text = DateAndTime.DateString
		Text1.TabStop = True
	End Sub
	
	''returns the appropriate extension from the FileTypes Combo1 string
	Private Function GetFileType() As String
		
		Dim curstring As String
		Dim a As Object
		Dim b As Object
		'we're looking for the type extension between the parentheses of the displayed string
		'should be in the format similar to: *.asm - MS Assembler (*.asm)
		curstring = FileTypes.Text
		' For "Design Files (*.CMF)", a = 15 and b = 20, so Mid takes 5 characters and the result
		' is "*.cmf".
		a = InStr(curstring, "(") + 1
		b = InStr(curstring, ")")
		If a > 0 And b > a Then
			GetFileType = LCase(Mid(curstring, CInt(a), CInt(b - a)))
		Else
			GetFileType = "*.*"
		End If
		
	End Function
	
	Private Sub Text1_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Text1.TextChanged
		If IsInitializing Then Exit Sub
		'make sure that a text entry selects the file name
		SelectFlag = TEXTFLAG
	End Sub
End Class
