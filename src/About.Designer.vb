<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class About
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public WithEvents _Ind1_7 As System.Windows.Forms.PictureBox
	Public WithEvents _Ind1_6 As System.Windows.Forms.PictureBox
	Public WithEvents _Ind1_5 As System.Windows.Forms.PictureBox
	Public WithEvents _Ind1_4 As System.Windows.Forms.PictureBox
	Public WithEvents _Ind1_3 As System.Windows.Forms.PictureBox
	Public WithEvents _Ind1_2 As System.Windows.Forms.PictureBox
	Public WithEvents _Ind1_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Ind1_0 As System.Windows.Forms.PictureBox
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _Tor1_7 As System.Windows.Forms.PictureBox
	Public WithEvents _Tor1_6 As System.Windows.Forms.PictureBox
	Public WithEvents _Tor1_5 As System.Windows.Forms.PictureBox
	Public WithEvents _Tor1_4 As System.Windows.Forms.PictureBox
	Public WithEvents _Tor1_3 As System.Windows.Forms.PictureBox
	Public WithEvents _Tor1_2 As System.Windows.Forms.PictureBox
	Public WithEvents _Tor1_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Tor1_0 As System.Windows.Forms.PictureBox
    Public WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Ind1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Tor1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(About))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
		Me._Ind1_7 = New System.Windows.Forms.PictureBox
		Me._Ind1_6 = New System.Windows.Forms.PictureBox
		Me._Ind1_5 = New System.Windows.Forms.PictureBox
		Me._Ind1_4 = New System.Windows.Forms.PictureBox
		Me._Ind1_3 = New System.Windows.Forms.PictureBox
		Me._Ind1_2 = New System.Windows.Forms.PictureBox
		Me._Ind1_1 = New System.Windows.Forms.PictureBox
		Me._Ind1_0 = New System.Windows.Forms.PictureBox
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Command1 = New System.Windows.Forms.Button
		Me._Tor1_7 = New System.Windows.Forms.PictureBox
		Me._Tor1_6 = New System.Windows.Forms.PictureBox
		Me._Tor1_5 = New System.Windows.Forms.PictureBox
		Me._Tor1_4 = New System.Windows.Forms.PictureBox
		Me._Tor1_3 = New System.Windows.Forms.PictureBox
		Me._Tor1_2 = New System.Windows.Forms.PictureBox
		Me._Tor1_1 = New System.Windows.Forms.PictureBox
		Me._Tor1_0 = New System.Windows.Forms.PictureBox
		Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Ind1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
		Me.Tor1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Ind1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Tor1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "About"
		Me.ClientSize = New System.Drawing.Size(330, 209)
		Me.Location = New System.Drawing.Point(117, 119)
		Me.ControlBox = False
		Me.Font = New System.Drawing.Font("Arial", (8.25!), (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Icon = CType(resources.GetObject("About.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "About"
		Me._Ind1_7.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me._Ind1_7.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Ind1_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Ind1_7.Size = New System.Drawing.Size(33, 33)
		Me._Ind1_7.Location = New System.Drawing.Point(472, 128)
		Me._Ind1_7.Image = CType(resources.GetObject("_Ind1_7.Image"), System.Drawing.Image)
		Me._Ind1_7.TabIndex = 12
		Me._Ind1_7.Visible = False
		Me._Ind1_7.Dock = System.Windows.Forms.DockStyle.None
		Me._Ind1_7.CausesValidation = True
		Me._Ind1_7.Enabled = True
		Me._Ind1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ind1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ind1_7.TabStop = True
		Me._Ind1_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Ind1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Ind1_7.Name = "_Ind1_7"
		Me._Ind1_6.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me._Ind1_6.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Ind1_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Ind1_6.Size = New System.Drawing.Size(33, 33)
		Me._Ind1_6.Location = New System.Drawing.Point(424, 128)
		Me._Ind1_6.Image = CType(resources.GetObject("_Ind1_6.Image"), System.Drawing.Image)
		Me._Ind1_6.TabIndex = 11
		Me._Ind1_6.Visible = False
		Me._Ind1_6.Dock = System.Windows.Forms.DockStyle.None
		Me._Ind1_6.CausesValidation = True
		Me._Ind1_6.Enabled = True
		Me._Ind1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ind1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ind1_6.TabStop = True
		Me._Ind1_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Ind1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Ind1_6.Name = "_Ind1_6"
		Me._Ind1_5.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me._Ind1_5.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Ind1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Ind1_5.Size = New System.Drawing.Size(33, 33)
		Me._Ind1_5.Location = New System.Drawing.Point(472, 88)
		Me._Ind1_5.Image = CType(resources.GetObject("_Ind1_5.Image"), System.Drawing.Image)
		Me._Ind1_5.TabIndex = 10
		Me._Ind1_5.Visible = False
		Me._Ind1_5.Dock = System.Windows.Forms.DockStyle.None
		Me._Ind1_5.CausesValidation = True
		Me._Ind1_5.Enabled = True
		Me._Ind1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ind1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ind1_5.TabStop = True
		Me._Ind1_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Ind1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Ind1_5.Name = "_Ind1_5"
		Me._Ind1_4.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me._Ind1_4.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Ind1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Ind1_4.Size = New System.Drawing.Size(33, 33)
		Me._Ind1_4.Location = New System.Drawing.Point(424, 88)
		Me._Ind1_4.Image = CType(resources.GetObject("_Ind1_4.Image"), System.Drawing.Image)
		Me._Ind1_4.TabIndex = 9
		Me._Ind1_4.Visible = False
		Me._Ind1_4.Dock = System.Windows.Forms.DockStyle.None
		Me._Ind1_4.CausesValidation = True
		Me._Ind1_4.Enabled = True
		Me._Ind1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ind1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ind1_4.TabStop = True
		Me._Ind1_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Ind1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Ind1_4.Name = "_Ind1_4"
		Me._Ind1_3.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me._Ind1_3.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Ind1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Ind1_3.Size = New System.Drawing.Size(33, 33)
		Me._Ind1_3.Location = New System.Drawing.Point(472, 48)
		Me._Ind1_3.Image = CType(resources.GetObject("_Ind1_3.Image"), System.Drawing.Image)
		Me._Ind1_3.TabIndex = 8
		Me._Ind1_3.Visible = False
		Me._Ind1_3.Dock = System.Windows.Forms.DockStyle.None
		Me._Ind1_3.CausesValidation = True
		Me._Ind1_3.Enabled = True
		Me._Ind1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ind1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ind1_3.TabStop = True
		Me._Ind1_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Ind1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Ind1_3.Name = "_Ind1_3"
		Me._Ind1_2.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me._Ind1_2.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Ind1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Ind1_2.Size = New System.Drawing.Size(33, 33)
		Me._Ind1_2.Location = New System.Drawing.Point(424, 48)
		Me._Ind1_2.Image = CType(resources.GetObject("_Ind1_2.Image"), System.Drawing.Image)
		Me._Ind1_2.TabIndex = 7
		Me._Ind1_2.Visible = False
		Me._Ind1_2.Dock = System.Windows.Forms.DockStyle.None
		Me._Ind1_2.CausesValidation = True
		Me._Ind1_2.Enabled = True
		Me._Ind1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ind1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ind1_2.TabStop = True
		Me._Ind1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Ind1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Ind1_2.Name = "_Ind1_2"
		Me._Ind1_1.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me._Ind1_1.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Ind1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Ind1_1.Size = New System.Drawing.Size(33, 33)
		Me._Ind1_1.Location = New System.Drawing.Point(472, 8)
		Me._Ind1_1.Image = CType(resources.GetObject("_Ind1_1.Image"), System.Drawing.Image)
		Me._Ind1_1.TabIndex = 6
		Me._Ind1_1.Visible = False
		Me._Ind1_1.Dock = System.Windows.Forms.DockStyle.None
		Me._Ind1_1.CausesValidation = True
		Me._Ind1_1.Enabled = True
		Me._Ind1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ind1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ind1_1.TabStop = True
		Me._Ind1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Ind1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Ind1_1.Name = "_Ind1_1"
		Me._Ind1_0.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me._Ind1_0.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Ind1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Ind1_0.Size = New System.Drawing.Size(33, 33)
		Me._Ind1_0.Location = New System.Drawing.Point(424, 8)
		Me._Ind1_0.Image = CType(resources.GetObject("_Ind1_0.Image"), System.Drawing.Image)
		Me._Ind1_0.TabIndex = 5
		Me._Ind1_0.Dock = System.Windows.Forms.DockStyle.None
		Me._Ind1_0.CausesValidation = True
		Me._Ind1_0.Enabled = True
		Me._Ind1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Ind1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Ind1_0.TabStop = True
		Me._Ind1_0.Visible = True
		Me._Ind1_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Ind1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Ind1_0.Name = "_Ind1_0"
		Me.Timer1.Interval = 200
		Me.Timer1.Enabled = True
		Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton = Me.Command1
		Me.Command1.Text = "OK"
        Me.AcceptButton = Me.Command1
		Me.Command1.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.Size = New System.Drawing.Size(73, 25)
		Me.Command1.Location = New System.Drawing.Point(128, 160)
		Me.Command1.TabIndex = 4
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.CausesValidation = True
		Me.Command1.Enabled = True
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.TabStop = True
		Me.Command1.Name = "Command1"
		Me._Tor1_7.Size = New System.Drawing.Size(32, 32)
		Me._Tor1_7.Location = New System.Drawing.Point(376, 128)
		Me._Tor1_7.Image = CType(resources.GetObject("_Tor1_7.Image"), System.Drawing.Image)
		Me._Tor1_7.Visible = False
		Me._Tor1_7.Enabled = True
		Me._Tor1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Tor1_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Tor1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Tor1_7.Name = "_Tor1_7"
		Me._Tor1_6.Size = New System.Drawing.Size(32, 32)
		Me._Tor1_6.Location = New System.Drawing.Point(336, 128)
		Me._Tor1_6.Image = CType(resources.GetObject("_Tor1_6.Image"), System.Drawing.Image)
		Me._Tor1_6.Visible = False
		Me._Tor1_6.Enabled = True
		Me._Tor1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Tor1_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Tor1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Tor1_6.Name = "_Tor1_6"
		Me._Tor1_5.Size = New System.Drawing.Size(32, 32)
		Me._Tor1_5.Location = New System.Drawing.Point(376, 88)
		Me._Tor1_5.Image = CType(resources.GetObject("_Tor1_5.Image"), System.Drawing.Image)
		Me._Tor1_5.Visible = False
		Me._Tor1_5.Enabled = True
		Me._Tor1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Tor1_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Tor1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Tor1_5.Name = "_Tor1_5"
		Me._Tor1_4.Size = New System.Drawing.Size(32, 32)
		Me._Tor1_4.Location = New System.Drawing.Point(336, 88)
		Me._Tor1_4.Image = CType(resources.GetObject("_Tor1_4.Image"), System.Drawing.Image)
		Me._Tor1_4.Visible = False
		Me._Tor1_4.Enabled = True
		Me._Tor1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Tor1_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Tor1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Tor1_4.Name = "_Tor1_4"
		Me._Tor1_3.Size = New System.Drawing.Size(32, 32)
		Me._Tor1_3.Location = New System.Drawing.Point(376, 48)
		Me._Tor1_3.Image = CType(resources.GetObject("_Tor1_3.Image"), System.Drawing.Image)
		Me._Tor1_3.Visible = False
		Me._Tor1_3.Enabled = True
		Me._Tor1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Tor1_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Tor1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Tor1_3.Name = "_Tor1_3"
		Me._Tor1_2.Size = New System.Drawing.Size(32, 32)
		Me._Tor1_2.Location = New System.Drawing.Point(336, 48)
		Me._Tor1_2.Image = CType(resources.GetObject("_Tor1_2.Image"), System.Drawing.Image)
		Me._Tor1_2.Visible = False
		Me._Tor1_2.Enabled = True
		Me._Tor1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Tor1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Tor1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Tor1_2.Name = "_Tor1_2"
		Me._Tor1_1.Size = New System.Drawing.Size(32, 32)
		Me._Tor1_1.Location = New System.Drawing.Point(376, 8)
		Me._Tor1_1.Image = CType(resources.GetObject("_Tor1_1.Image"), System.Drawing.Image)
		Me._Tor1_1.Visible = False
		Me._Tor1_1.Enabled = True
		Me._Tor1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Tor1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Tor1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Tor1_1.Name = "_Tor1_1"
		Me._Tor1_0.Size = New System.Drawing.Size(32, 32)
		Me._Tor1_0.Location = New System.Drawing.Point(336, 8)
		Me._Tor1_0.Image = CType(resources.GetObject("_Tor1_0.Image"), System.Drawing.Image)
		Me._Tor1_0.Enabled = True
		Me._Tor1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Tor1_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Me._Tor1_0.Visible = True
		Me._Tor1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Tor1_0.Name = "_Tor1_0"
		Me.Line1.X1 = 24
		Me.Line1.X2 = 304
		Me.Line1.Y1 = 104
		Me.Line1.Y2 = 104
        Me.Line1.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Line1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.Line1.BorderWidth = 1
		Me.Line1.Visible = True
		Me.Line1.Name = "Line1"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label2.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me.Label2.Text = "Loaded from main form"
		Me.Label2.Font = New System.Drawing.Font("Arial", (12.0!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.Size = New System.Drawing.Size(201, 41)
		Me.Label2.Location = New System.Drawing.Point(64, 56)
		Me.Label2.TabIndex = 1
		Me.Label2.Enabled = True
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = False
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label1.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me.Label1.Text = "Title"
		Me.Label1.Font = New System.Drawing.Font("Arial", (24.0!), System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Red
		Me.Label1.Size = New System.Drawing.Size(201, 41)
		Me.Label1.Location = New System.Drawing.Point(64, 8)
		Me.Label1.TabIndex = 0
		Me.Label1.Enabled = True
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label3.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me.Label3.Text = "Program by Alex Morgan and Sam Rivera"
		Me.Label3.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.Size = New System.Drawing.Size(281, 17)
		Me.Label3.Location = New System.Drawing.Point(24, 112)
		Me.Label3.TabIndex = 2
		Me.Label3.Enabled = True
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.UseMnemonic = True
		Me.Label3.Visible = True
		Me.Label3.AutoSize = False
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label3.Name = "Label3"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label4.BackColor = System.Drawing.Color.FromARGB((CType(255, Byte)), (CType(255, Byte)), (CType(128, Byte)))
		Me.Label4.Text = "Ver 2.1   Copyright ©  9/22/95  CONTOSO"
		Me.Label4.Font = New System.Drawing.Font("Arial", (8.25!), System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.Size = New System.Drawing.Size(281, 17)
		Me.Label4.Location = New System.Drawing.Point(24, 128)
		Me.Label4.TabIndex = 3
		Me.Label4.Enabled = True
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.UseMnemonic = True
		Me.Label4.Visible = True
		Me.Label4.AutoSize = False
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label4.Name = "Label4"
		Me.Controls.Add(_Ind1_7)
		Me.Controls.Add(_Ind1_6)
		Me.Controls.Add(_Ind1_5)
		Me.Controls.Add(_Ind1_4)
		Me.Controls.Add(_Ind1_3)
		Me.Controls.Add(_Ind1_2)
		Me.Controls.Add(_Ind1_1)
		Me.Controls.Add(_Ind1_0)
		Me.Controls.Add(Command1)
		Me.Controls.Add(_Tor1_7)
		Me.Controls.Add(_Tor1_6)
		Me.Controls.Add(_Tor1_5)
		Me.Controls.Add(_Tor1_4)
		Me.Controls.Add(_Tor1_3)
		Me.Controls.Add(_Tor1_2)
		Me.Controls.Add(_Tor1_1)
		Me.Controls.Add(_Tor1_0)
        Me.ShapeContainer1.Shapes.Add(Line1)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label4)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Ind1.SetIndex(_Ind1_7, CType(7, Short))
        Me.Ind1.SetIndex(_Ind1_6, CType(6, Short))
        Me.Ind1.SetIndex(_Ind1_5, CType(5, Short))
        Me.Ind1.SetIndex(_Ind1_4, CType(4, Short))
        Me.Ind1.SetIndex(_Ind1_3, CType(3, Short))
        Me.Ind1.SetIndex(_Ind1_2, CType(2, Short))
        Me.Ind1.SetIndex(_Ind1_1, CType(1, Short))
        Me.Ind1.SetIndex(_Ind1_0, CType(0, Short))
        Me.Tor1.SetIndex(_Tor1_7, CType(7, Short))
        Me.Tor1.SetIndex(_Tor1_6, CType(6, Short))
        Me.Tor1.SetIndex(_Tor1_5, CType(5, Short))
        Me.Tor1.SetIndex(_Tor1_4, CType(4, Short))
        Me.Tor1.SetIndex(_Tor1_3, CType(3, Short))
        Me.Tor1.SetIndex(_Tor1_2, CType(2, Short))
        Me.Tor1.SetIndex(_Tor1_1, CType(1, Short))
        Me.Tor1.SetIndex(_Tor1_0, CType(0, Short))
		CType(Me.Tor1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Ind1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
