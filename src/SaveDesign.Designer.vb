<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SaveDesign
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents InfoBox As System.Windows.Forms.TextBox
	Public WithEvents DateBox As System.Windows.Forms.TextBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents FullPath As System.Windows.Forms.TextBox
	Public WithEvents Drive1 As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
	Public WithEvents FileTypes As System.Windows.Forms.ComboBox
	Public WithEvents Dir1 As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
	Public WithEvents File1 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Frame3D1 As System.Windows.Forms.Panel
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SaveDesign))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame3D1 = New System.Windows.Forms.Panel
        Me.InfoBox = New System.Windows.Forms.TextBox
        Me.DateBox = New System.Windows.Forms.TextBox
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.FullPath = New System.Windows.Forms.TextBox
        Me.Drive1 = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
        Me.FileTypes = New System.Windows.Forms.ComboBox
        Me.Dir1 = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox
        Me.File1 = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Frame3D1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'Frame3D1
        '
        Me.Frame3D1.BackColor = System.Drawing.SystemColors.Window
        Me.Frame3D1.ForeColor = System.Drawing.Color.Black
        Me.Frame3D1.Size = New System.Drawing.Size(449, 225)
        Me.Frame3D1.Location = New System.Drawing.Point(8, 8)
        Me.Frame3D1.TabIndex = 6
        Me.Frame3D1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3D1.Dock = System.Windows.Forms.DockStyle.None
        Me.Frame3D1.CausesValidation = True
        Me.Frame3D1.Enabled = True
        Me.Frame3D1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame3D1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3D1.TabStop = True
        Me.Frame3D1.Visible = True
        Me.Frame3D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame3D1.Name = "Frame3D1"
        '
        'InfoBox
        '
        Me.InfoBox.AutoSize = False
        Me.InfoBox.Size = New System.Drawing.Size(105, 81)
        Me.InfoBox.Location = New System.Drawing.Point(336, 136)
        Me.InfoBox.Multiline = True
        Me.InfoBox.TabIndex = 17
        Me.InfoBox.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox.AcceptsReturn = True
        Me.InfoBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.InfoBox.BackColor = System.Drawing.SystemColors.Window
        Me.InfoBox.CausesValidation = True
        Me.InfoBox.Enabled = True
        Me.InfoBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InfoBox.HideSelection = True
        Me.InfoBox.ReadOnly = False
        Me.InfoBox.MaxLength = 0
        Me.InfoBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InfoBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoBox.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.InfoBox.TabStop = True
        Me.InfoBox.Visible = True
        Me.InfoBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoBox.Name = "InfoBox"
        '
        'DateBox
        '
        Me.DateBox.AutoSize = False
        Me.DateBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DateBox.Size = New System.Drawing.Size(73, 19)
        Me.DateBox.Location = New System.Drawing.Point(352, 96)
        Me.DateBox.TabIndex = 14
        Me.DateBox.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateBox.AcceptsReturn = True
        Me.DateBox.BackColor = System.Drawing.SystemColors.Window
        Me.DateBox.CausesValidation = True
        Me.DateBox.Enabled = True
        Me.DateBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DateBox.HideSelection = True
        Me.DateBox.ReadOnly = False
        Me.DateBox.MaxLength = 0
        Me.DateBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DateBox.Multiline = False
        Me.DateBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateBox.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DateBox.TabStop = True
        Me.DateBox.Visible = True
        Me.DateBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateBox.Name = "DateBox"
        '
        'Command2
        '
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton = Me.Command2
        Me.Command2.Text = "Cancel"
        Me.Command2.Size = New System.Drawing.Size(73, 25)
        Me.Command2.Location = New System.Drawing.Point(352, 48)
        Me.Command2.TabIndex = 2
        Me.Command2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.CausesValidation = True
        Me.Command2.Enabled = True
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.TabStop = True
        Me.Command2.Name = "Command2"
        '
        'Command1
        '
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command1.Text = "OK"
        Me.AcceptButton = Me.Command1
        Me.Command1.Size = New System.Drawing.Size(73, 25)
        Me.Command1.Location = New System.Drawing.Point(352, 16)
        Me.Command1.TabIndex = 3
        Me.Command1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.CausesValidation = True
        Me.Command1.Enabled = True
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.TabStop = True
        Me.Command1.Name = "Command1"
        '
        'FullPath
        '
        Me.FullPath.AutoSize = False
        Me.FullPath.Size = New System.Drawing.Size(41, 19)
        Me.FullPath.Location = New System.Drawing.Point(280, 168)
        Me.FullPath.TabIndex = 4
        Me.FullPath.Visible = False
        Me.FullPath.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullPath.AcceptsReturn = True
        Me.FullPath.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.FullPath.BackColor = System.Drawing.SystemColors.Window
        Me.FullPath.CausesValidation = True
        Me.FullPath.Enabled = True
        Me.FullPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FullPath.HideSelection = True
        Me.FullPath.ReadOnly = False
        Me.FullPath.MaxLength = 0
        Me.FullPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FullPath.Multiline = False
        Me.FullPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FullPath.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.FullPath.TabStop = True
        Me.FullPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FullPath.Name = "FullPath"
        '
        'Drive1
        '
        Me.Drive1.Size = New System.Drawing.Size(153, 21)
        Me.Drive1.Location = New System.Drawing.Point(176, 192)
        Me.Drive1.TabIndex = 5
        Me.Drive1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Drive1.BackColor = System.Drawing.SystemColors.Window
        Me.Drive1.CausesValidation = True
        Me.Drive1.Enabled = True
        Me.Drive1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Drive1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Drive1.TabStop = True
        Me.Drive1.Visible = True
        Me.Drive1.Name = "Drive1"
        '
        'FileTypes
        '
        Me.FileTypes.Size = New System.Drawing.Size(161, 20)
        Me.FileTypes.Location = New System.Drawing.Point(8, 192)
        Me.FileTypes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FileTypes.TabIndex = 12
        Me.FileTypes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileTypes.BackColor = System.Drawing.SystemColors.Window
        Me.FileTypes.CausesValidation = True
        Me.FileTypes.Enabled = True
        Me.FileTypes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FileTypes.IntegralHeight = True
        Me.FileTypes.Cursor = System.Windows.Forms.Cursors.Default
        Me.FileTypes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FileTypes.Sorted = False
        Me.FileTypes.TabStop = True
        Me.FileTypes.Visible = True
        Me.FileTypes.Name = "FileTypes"
        '
        'Dir1
        '
        Me.Dir1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dir1.Size = New System.Drawing.Size(151, 107)
        Me.Dir1.Location = New System.Drawing.Point(176, 56)
        Me.Dir1.TabIndex = 10
        Me.Dir1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dir1.BackColor = System.Drawing.SystemColors.Window
        Me.Dir1.CausesValidation = True
        Me.Dir1.Enabled = True
        Me.Dir1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Dir1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dir1.TabStop = True
        Me.Dir1.Visible = True
        Me.Dir1.Name = "Dir1"
        '
        'File1
        '
        Me.File1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.File1.Size = New System.Drawing.Size(161, 106)
        Me.File1.Location = New System.Drawing.Point(8, 56)
        Me.File1.TabIndex = 8
        Me.File1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.File1.Archive = True
        Me.File1.BackColor = System.Drawing.SystemColors.Window
        Me.File1.CausesValidation = True
        Me.File1.Enabled = True
        Me.File1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.File1.Hidden = False
        Me.File1.Cursor = System.Windows.Forms.Cursors.Default
        Me.File1.SelectionMode = System.Windows.Forms.SelectionMode.One
        Me.File1.Normal = True
        Me.File1.Pattern = "*.*"
        Me.File1.ReadOnly = True
        Me.File1.System = False
        Me.File1.TabStop = True
        Me.File1.TopIndex = 0
        Me.File1.Visible = True
        Me.File1.Name = "File1"
        '
        'Text1
        '
        Me.Text1.AutoSize = False
        Me.Text1.Size = New System.Drawing.Size(161, 21)
        Me.Text1.Location = New System.Drawing.Point(8, 32)
        Me.Text1.TabIndex = 1
        Me.Text1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.AcceptsReturn = True
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.CausesValidation = True
        Me.Text1.Enabled = True
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.HideSelection = True
        Me.Text1.ReadOnly = False
        Me.Text1.MaxLength = 0
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Multiline = False
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Text1.TabStop = True
        Me.Text1.Visible = True
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.Name = "Text1"
        '
        'Label7
        '
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Text = "Description"
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Size = New System.Drawing.Size(73, 17)
        Me.Label7.Location = New System.Drawing.Point(352, 120)
        Me.Label7.TabIndex = 16
        Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Enabled = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.UseMnemonic = True
        Me.Label7.Visible = True
        Me.Label7.AutoSize = False
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Text = "Date"
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.Location = New System.Drawing.Point(360, 80)
        Me.Label6.TabIndex = 15
        Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Enabled = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.UseMnemonic = True
        Me.Label6.Visible = True
        Me.Label6.AutoSize = False
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label6.Name = "Label6"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Size = New System.Drawing.Size(17, 13)
        Me.Label1.Location = New System.Drawing.Point(184, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.Enabled = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Text = "Dri&ves:"
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.Location = New System.Drawing.Point(176, 176)
        Me.Label5.TabIndex = 13
        Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label5.Enabled = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.UseMnemonic = True
        Me.Label5.Visible = True
        Me.Label5.AutoSize = True
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label5.Name = "Label5"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Text = "List Files of &Type:"
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Size = New System.Drawing.Size(129, 17)
        Me.Label3.Location = New System.Drawing.Point(8, 176)
        Me.Label3.TabIndex = 11
        Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label3.Enabled = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.UseMnemonic = True
        Me.Label3.Visible = True
        Me.Label3.AutoSize = False
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Text = "&Directories:"
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.Location = New System.Drawing.Point(192, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label4.Enabled = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.UseMnemonic = True
        Me.Label4.Visible = True
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label4.Name = "Label4"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Text = "File &Name:"
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.Enabled = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.UseMnemonic = True
        Me.Label2.Visible = True
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2.Name = "Label2"
        '
        'SaveDesign
        '
        Me.Controls.Add(Frame3D1)
        Me.Frame3D1.Controls.Add(InfoBox)
        Me.Frame3D1.Controls.Add(DateBox)
        Me.Frame3D1.Controls.Add(Command2)
        Me.Frame3D1.Controls.Add(Command1)
        Me.Frame3D1.Controls.Add(FullPath)
        Me.Frame3D1.Controls.Add(Drive1)
        Me.Frame3D1.Controls.Add(FileTypes)
        Me.Frame3D1.Controls.Add(Dir1)
        Me.Frame3D1.Controls.Add(File1)
        Me.Frame3D1.Controls.Add(Text1)
        Me.Frame3D1.Controls.Add(Label7)
        Me.Frame3D1.Controls.Add(Label6)
        Me.Frame3D1.Controls.Add(Label1)
        Me.Frame3D1.Controls.Add(Label5)
        Me.Frame3D1.Controls.Add(Label3)
        Me.Frame3D1.Controls.Add(Label4)
        Me.Frame3D1.Controls.Add(Label2)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "Save File"
        Me.ClientSize = New System.Drawing.Size(465, 241)
        Me.Location = New System.Drawing.Point(159, 32)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = True
        Me.Enabled = True
        Me.MaximizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "SaveDesign"
        Me.Frame3D1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
