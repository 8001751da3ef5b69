Partial Class CMFform
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CMFform))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblMainInput = New System.Windows.Forms.Label
        Me.lblCurrent = New System.Windows.Forms.Label
        Me.lblFrequency = New System.Windows.Forms.Label
        Me.lblCD = New System.Windows.Forms.Label
        Me.Metric = New System.Windows.Forms.RadioButton
        Me.English = New System.Windows.Forms.RadioButton
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Wmat = New System.Windows.Forms.RadioButton
        Me.Jmat = New System.Windows.Forms.RadioButton
        Me.Fmat = New System.Windows.Forms.RadioButton
        Me.InputFrame = New System.Windows.Forms.GroupBox
        Me.InductanceInput = New System.Windows.Forms.RadioButton
        Me.ImpedanceInput = New System.Windows.Forms.RadioButton
        Me.VoltageInput = New System.Windows.Forms.RadioButton
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.FileMnu = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadMnu = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveDesignMnu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintMnu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSep2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitMnu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMnu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuContents = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIndex = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSep3 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutMnu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuContact = New System.Windows.Forms.ToolStripMenuItem
        Me.lstCores = New System.Windows.Forms.ListBox
        Me.frmInput = New System.Windows.Forms.GroupBox
        Me.MainInput = New System.Windows.Forms.TextBox
        Me.Current = New System.Windows.Forms.TextBox
        Me.SecondInput = New System.Windows.Forms.TextBox
        Me.txtCD = New System.Windows.Forms.TextBox
        Me.frmCore = New System.Windows.Forms.GroupBox
        Me.OD = New System.Windows.Forms.TextBox
        Me.ID = New System.Windows.Forms.TextBox
        Me.HT = New System.Windows.Forms.TextBox
        Me.AL = New System.Windows.Forms.TextBox
        Me.FAP = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmdSelCore = New System.Windows.Forms.Button
        Me.frmOutputs = New System.Windows.Forms.GroupBox
        Me.txtDiffL = New System.Windows.Forms.TextBox
        Me.txtTrise = New System.Windows.Forms.TextBox
        Me.txtWoundHt = New System.Windows.Forms.TextBox
        Me.txtWoundID = New System.Windows.Forms.TextBox
        Me.txtWoundOD = New System.Windows.Forms.TextBox
        Me.txtHeader = New System.Windows.Forms.TextBox
        Me.FrequencyOutput = New System.Windows.Forms.TextBox
        Me.DCres = New System.Windows.Forms.TextBox
        Me.WireLength = New System.Windows.Forms.TextBox
        Me.WireSize = New System.Windows.Forms.TextBox
        Me.Turns = New System.Windows.Forms.TextBox
        Me.AreaProduct = New System.Windows.Forms.TextBox
        Me.Inductance = New System.Windows.Forms.TextBox
        Me.txtPN = New System.Windows.Forms.TextBox
        Me.lblWoundHt = New System.Windows.Forms.Label
        Me.lblWoundID = New System.Windows.Forms.Label
        Me.lblWoundOD = New System.Windows.Forms.Label
        Me.lblWoundDim = New System.Windows.Forms.Label
        Me.lblDiffL = New System.Windows.Forms.Label
        Me.lblTrise = New System.Windows.Forms.Label
        Me.lblHeader = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.lblPN = New System.Windows.Forms.Label
        Me.lblAP = New System.Windows.Forms.Label
        Me.IndLabel = New System.Windows.Forms.Label
        Me.cmnDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.cmnDialog1Save = New System.Windows.Forms.SaveFileDialog
        Me.ExitButton = New System.Windows.Forms.Button
        Me.PrintButton = New System.Windows.Forms.Button
        Me.CalculateButton = New System.Windows.Forms.Button
        Me.imgMagIcon = New System.Windows.Forms.PictureBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.imgcmf = New System.Windows.Forms.PictureBox
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.Frame1.SuspendLayout()
        Me.InputFrame.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        Me.frmInput.SuspendLayout()
        Me.frmCore.SuspendLayout()
        Me.frmOutputs.SuspendLayout()
        CType(Me.imgMagIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcmf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMainInput
        '
        Me.lblMainInput.BackColor = System.Drawing.SystemColors.Control
        Me.lblMainInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMainInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMainInput.Location = New System.Drawing.Point(8, 24)
        Me.lblMainInput.Name = "lblMainInput"
        Me.lblMainInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMainInput.Size = New System.Drawing.Size(97, 25)
        Me.lblMainInput.TabIndex = 55
        Me.lblMainInput.Text = "Inductance (mH)"
        Me.ToolTip1.SetToolTip(Me.lblMainInput, "Desired inductance of each winding on core")
        '
        'lblCurrent
        '
        Me.lblCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.lblCurrent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCurrent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrent.Location = New System.Drawing.Point(8, 64)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCurrent.Size = New System.Drawing.Size(65, 17)
        Me.lblCurrent.TabIndex = 54
        Me.lblCurrent.Text = "Current (A)"
        Me.ToolTip1.SetToolTip(Me.lblCurrent, "Line current flowing through each winding")
        '
        'lblFrequency
        '
        Me.lblFrequency.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequency.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrequency.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequency.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrequency.Location = New System.Drawing.Point(8, 144)
        Me.lblFrequency.Name = "lblFrequency"
        Me.lblFrequency.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrequency.Size = New System.Drawing.Size(97, 17)
        Me.lblFrequency.TabIndex = 53
        Me.lblFrequency.Text = "Cutoff Freq. (Hz)"
        Me.ToolTip1.SetToolTip(Me.lblFrequency, "Target 'Cut-Off' frequency of CMN filter")
        '
        'lblCD
        '
        Me.lblCD.BackColor = System.Drawing.SystemColors.Control
        Me.lblCD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCD.Location = New System.Drawing.Point(8, 96)
        Me.lblCD.Name = "lblCD"
        Me.lblCD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCD.Size = New System.Drawing.Size(97, 33)
        Me.lblCD.TabIndex = 52
        Me.lblCD.Text = "Current Density (A/sq cm)"
        Me.ToolTip1.SetToolTip(Me.lblCD, "Current density used to choose wire size")
        '
        'Metric
        '
        Me.Metric.BackColor = System.Drawing.SystemColors.Control
        Me.Metric.Cursor = System.Windows.Forms.Cursors.Default
        Me.Metric.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Metric.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Metric.Location = New System.Drawing.Point(24, 32)
        Me.Metric.Name = "Metric"
        Me.Metric.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Metric.Size = New System.Drawing.Size(65, 13)
        Me.Metric.TabIndex = 45
        Me.Metric.TabStop = True
        Me.Metric.Text = "Metric"
        Me.ToolTip1.SetToolTip(Me.Metric, "Click to change to Metric dimensions")
        Me.Metric.UseVisualStyleBackColor = False
        '
        'English
        '
        Me.English.BackColor = System.Drawing.SystemColors.Control
        Me.English.Checked = True
        Me.English.Cursor = System.Windows.Forms.Cursors.Default
        Me.English.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.English.ForeColor = System.Drawing.SystemColors.ControlText
        Me.English.Location = New System.Drawing.Point(24, 16)
        Me.English.Name = "English"
        Me.English.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.English.Size = New System.Drawing.Size(65, 17)
        Me.English.TabIndex = 44
        Me.English.TabStop = True
        Me.English.Text = "English"
        Me.ToolTip1.SetToolTip(Me.English, "Click to change to English dimensions")
        Me.English.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Wmat)
        Me.Frame1.Controls.Add(Me.Jmat)
        Me.Frame1.Controls.Add(Me.Fmat)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 136)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(137, 105)
        Me.Frame1.TabIndex = 7
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Ferrite Material"
        Me.ToolTip1.SetToolTip(Me.Frame1, "Select the Ferrite Material to be used")
        '
        'Wmat
        '
        Me.Wmat.BackColor = System.Drawing.SystemColors.Control
        Me.Wmat.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Wmat.Cursor = System.Windows.Forms.Cursors.Default
        Me.Wmat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wmat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Wmat.Location = New System.Drawing.Point(16, 71)
        Me.Wmat.Name = "Wmat"
        Me.Wmat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Wmat.Size = New System.Drawing.Size(89, 17)
        Me.Wmat.TabIndex = 11
        Me.Wmat.TabStop = True
        Me.Wmat.Text = "W  10000µ"
        Me.Wmat.UseVisualStyleBackColor = False
        '
        'Jmat
        '
        Me.Jmat.BackColor = System.Drawing.SystemColors.Control
        Me.Jmat.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Jmat.Checked = True
        Me.Jmat.Cursor = System.Windows.Forms.Cursors.Default
        Me.Jmat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jmat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Jmat.Location = New System.Drawing.Point(16, 47)
        Me.Jmat.Name = "Jmat"
        Me.Jmat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Jmat.Size = New System.Drawing.Size(89, 17)
        Me.Jmat.TabIndex = 10
        Me.Jmat.TabStop = True
        Me.Jmat.Text = "J    5000µ"
        Me.Jmat.UseVisualStyleBackColor = False
        '
        'Fmat
        '
        Me.Fmat.BackColor = System.Drawing.SystemColors.Control
        Me.Fmat.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Fmat.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fmat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fmat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fmat.Location = New System.Drawing.Point(16, 23)
        Me.Fmat.Name = "Fmat"
        Me.Fmat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fmat.Size = New System.Drawing.Size(89, 17)
        Me.Fmat.TabIndex = 9
        Me.Fmat.TabStop = True
        Me.Fmat.Text = "F   3000µ"
        Me.Fmat.UseVisualStyleBackColor = False
        '
        'InputFrame
        '
        Me.InputFrame.BackColor = System.Drawing.SystemColors.Control
        Me.InputFrame.Controls.Add(Me.InductanceInput)
        Me.InputFrame.Controls.Add(Me.ImpedanceInput)
        Me.InputFrame.Controls.Add(Me.VoltageInput)
        Me.InputFrame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InputFrame.Location = New System.Drawing.Point(8, 280)
        Me.InputFrame.Name = "InputFrame"
        Me.InputFrame.Padding = New System.Windows.Forms.Padding(0)
        Me.InputFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputFrame.Size = New System.Drawing.Size(137, 121)
        Me.InputFrame.TabIndex = 3
        Me.InputFrame.TabStop = False
        Me.InputFrame.Text = "Select Design Mode"
        Me.ToolTip1.SetToolTip(Me.InputFrame, "Select the Design Mode")
        '
        'InductanceInput
        '
        Me.InductanceInput.BackColor = System.Drawing.SystemColors.Control
        Me.InductanceInput.Checked = True
        Me.InductanceInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.InductanceInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InductanceInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InductanceInput.Location = New System.Drawing.Point(8, 80)
        Me.InductanceInput.Name = "InductanceInput"
        Me.InductanceInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InductanceInput.Size = New System.Drawing.Size(89, 25)
        Me.InductanceInput.TabIndex = 6
        Me.InductanceInput.TabStop = True
        Me.InductanceInput.Text = "Inductance Mode"
        Me.InductanceInput.UseVisualStyleBackColor = False
        '
        'ImpedanceInput
        '
        Me.ImpedanceInput.BackColor = System.Drawing.SystemColors.Control
        Me.ImpedanceInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImpedanceInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpedanceInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ImpedanceInput.Location = New System.Drawing.Point(8, 48)
        Me.ImpedanceInput.Name = "ImpedanceInput"
        Me.ImpedanceInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ImpedanceInput.Size = New System.Drawing.Size(97, 25)
        Me.ImpedanceInput.TabIndex = 5
        Me.ImpedanceInput.TabStop = True
        Me.ImpedanceInput.Text = "Impedance Mode"
        Me.ImpedanceInput.UseVisualStyleBackColor = False
        '
        'VoltageInput
        '
        Me.VoltageInput.BackColor = System.Drawing.SystemColors.Control
        Me.VoltageInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.VoltageInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoltageInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VoltageInput.Location = New System.Drawing.Point(8, 16)
        Me.VoltageInput.Name = "VoltageInput"
        Me.VoltageInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VoltageInput.Size = New System.Drawing.Size(65, 25)
        Me.VoltageInput.TabIndex = 4
        Me.VoltageInput.TabStop = True
        Me.VoltageInput.Text = "Voltage Mode"
        Me.VoltageInput.UseVisualStyleBackColor = False
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMnu, Me.HelpMnu})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(697, 24)
        Me.MainMenu1.TabIndex = 70
        '
        'FileMnu
        '
        Me.FileMnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadMnu, Me.SaveDesignMnu, Me.mnuSep1, Me.PrintMnu, Me.mnuSep2, Me.ExitMnu})
        Me.FileMnu.Name = "FileMnu"
        Me.FileMnu.Size = New System.Drawing.Size(37, 20)
        Me.FileMnu.Text = "&File"
        '
        'LoadMnu
        '
        Me.LoadMnu.Name = "LoadMnu"
        Me.LoadMnu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.LoadMnu.Size = New System.Drawing.Size(194, 22)
        Me.LoadMnu.Text = "Open Design..."
        '
        'SaveDesignMnu
        '
        Me.SaveDesignMnu.Name = "SaveDesignMnu"
        Me.SaveDesignMnu.Size = New System.Drawing.Size(194, 22)
        Me.SaveDesignMnu.Text = "Save &Design..."
        '
        'mnuSep1
        '
        Me.mnuSep1.Name = "mnuSep1"
        Me.mnuSep1.Size = New System.Drawing.Size(191, 6)
        '
        'PrintMnu
        '
        Me.PrintMnu.Name = "PrintMnu"
        Me.PrintMnu.Size = New System.Drawing.Size(194, 22)
        Me.PrintMnu.Text = "&Print"
        '
        'mnuSep2
        '
        Me.mnuSep2.Name = "mnuSep2"
        Me.mnuSep2.Size = New System.Drawing.Size(191, 6)
        '
        'ExitMnu
        '
        Me.ExitMnu.Name = "ExitMnu"
        Me.ExitMnu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.ExitMnu.Size = New System.Drawing.Size(194, 22)
        Me.ExitMnu.Text = "E&xit"
        '
        'HelpMnu
        '
        Me.HelpMnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContents, Me.mnuIndex, Me.mnuSep3, Me.AboutMnu, Me.mnuContact})
        Me.HelpMnu.Name = "HelpMnu"
        Me.HelpMnu.Size = New System.Drawing.Size(44, 20)
        Me.HelpMnu.Text = "&Help"
        '
        'mnuContents
        '
        Me.mnuContents.Name = "mnuContents"
        Me.mnuContents.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.mnuContents.Size = New System.Drawing.Size(173, 22)
        Me.mnuContents.Text = "Contents"
        '
        'mnuIndex
        '
        Me.mnuIndex.Name = "mnuIndex"
        Me.mnuIndex.Size = New System.Drawing.Size(173, 22)
        Me.mnuIndex.Text = "&Index"
        '
        'mnuSep3
        '
        Me.mnuSep3.Name = "mnuSep3"
        Me.mnuSep3.Size = New System.Drawing.Size(170, 6)
        '
        'AboutMnu
        '
        Me.AboutMnu.Name = "AboutMnu"
        Me.AboutMnu.Size = New System.Drawing.Size(173, 22)
        Me.AboutMnu.Text = "&About"
        '
        'mnuContact
        '
        Me.mnuContact.Name = "mnuContact"
        Me.mnuContact.Size = New System.Drawing.Size(173, 22)
        Me.mnuContact.Text = "Contact &Us"
        '
        'lstCores
        '
        Me.lstCores.BackColor = System.Drawing.SystemColors.Window
        Me.lstCores.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstCores.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCores.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstCores.ItemHeight = 14
        Me.lstCores.Location = New System.Drawing.Point(424, 392)
        Me.lstCores.Name = "lstCores"
        Me.lstCores.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstCores.Size = New System.Drawing.Size(189, 88)
        Me.lstCores.TabIndex = 67
        Me.lstCores.Visible = False
        '
        'frmInput
        '
        Me.frmInput.BackColor = System.Drawing.SystemColors.Control
        Me.frmInput.Controls.Add(Me.MainInput)
        Me.frmInput.Controls.Add(Me.Current)
        Me.frmInput.Controls.Add(Me.SecondInput)
        Me.frmInput.Controls.Add(Me.txtCD)
        Me.frmInput.Controls.Add(Me.lblMainInput)
        Me.frmInput.Controls.Add(Me.lblCurrent)
        Me.frmInput.Controls.Add(Me.lblFrequency)
        Me.frmInput.Controls.Add(Me.lblCD)
        Me.frmInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmInput.Location = New System.Drawing.Point(152, 136)
        Me.frmInput.Name = "frmInput"
        Me.frmInput.Padding = New System.Windows.Forms.Padding(0)
        Me.frmInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmInput.Size = New System.Drawing.Size(185, 169)
        Me.frmInput.TabIndex = 51
        Me.frmInput.TabStop = False
        Me.frmInput.Text = "Design Inputs"
        '
        'MainInput
        '
        Me.MainInput.AcceptsReturn = True
        Me.MainInput.BackColor = System.Drawing.SystemColors.Window
        Me.MainInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainInput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MainInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MainInput.Location = New System.Drawing.Point(112, 24)
        Me.MainInput.MaxLength = 0
        Me.MainInput.Name = "MainInput"
        Me.MainInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainInput.Size = New System.Drawing.Size(57, 20)
        Me.MainInput.TabIndex = 13
        Me.MainInput.Text = "1"
        Me.MainInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Current
        '
        Me.Current.AcceptsReturn = True
        Me.Current.BackColor = System.Drawing.Color.White
        Me.Current.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Current.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Current.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current.ForeColor = System.Drawing.Color.Black
        Me.Current.Location = New System.Drawing.Point(112, 64)
        Me.Current.MaxLength = 0
        Me.Current.Name = "Current"
        Me.Current.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Current.Size = New System.Drawing.Size(57, 20)
        Me.Current.TabIndex = 14
        Me.Current.Text = "5"
        Me.Current.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SecondInput
        '
        Me.SecondInput.AcceptsReturn = True
        Me.SecondInput.BackColor = System.Drawing.Color.White
        Me.SecondInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondInput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SecondInput.Enabled = False
        Me.SecondInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondInput.ForeColor = System.Drawing.Color.Black
        Me.SecondInput.Location = New System.Drawing.Point(112, 144)
        Me.SecondInput.MaxLength = 0
        Me.SecondInput.Name = "SecondInput"
        Me.SecondInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondInput.Size = New System.Drawing.Size(57, 20)
        Me.SecondInput.TabIndex = 16
        Me.SecondInput.Text = "10000"
        Me.SecondInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCD
        '
        Me.txtCD.AcceptsReturn = True
        Me.txtCD.BackColor = System.Drawing.Color.White
        Me.txtCD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCD.ForeColor = System.Drawing.Color.Black
        Me.txtCD.Location = New System.Drawing.Point(112, 104)
        Me.txtCD.MaxLength = 0
        Me.txtCD.Name = "txtCD"
        Me.txtCD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCD.Size = New System.Drawing.Size(57, 20)
        Me.txtCD.TabIndex = 15
        Me.txtCD.Text = "400"
        Me.txtCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmCore
        '
        Me.frmCore.BackColor = System.Drawing.SystemColors.Control
        Me.frmCore.Controls.Add(Me.Metric)
        Me.frmCore.Controls.Add(Me.English)
        Me.frmCore.Controls.Add(Me.OD)
        Me.frmCore.Controls.Add(Me.ID)
        Me.frmCore.Controls.Add(Me.HT)
        Me.frmCore.Controls.Add(Me.AL)
        Me.frmCore.Controls.Add(Me.FAP)
        Me.frmCore.Controls.Add(Me.Label31)
        Me.frmCore.Controls.Add(Me.Label32)
        Me.frmCore.Controls.Add(Me.Label33)
        Me.frmCore.Controls.Add(Me.Label34)
        Me.frmCore.Controls.Add(Me.Label26)
        Me.frmCore.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCore.Location = New System.Drawing.Point(8, 424)
        Me.frmCore.Name = "frmCore"
        Me.frmCore.Padding = New System.Windows.Forms.Padding(0)
        Me.frmCore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCore.Size = New System.Drawing.Size(681, 57)
        Me.frmCore.TabIndex = 38
        Me.frmCore.TabStop = False
        Me.frmCore.Text = "Core Data"
        '
        'OD
        '
        Me.OD.AcceptsReturn = True
        Me.OD.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OD.ForeColor = System.Drawing.Color.Black
        Me.OD.Location = New System.Drawing.Point(120, 24)
        Me.OD.MaxLength = 0
        Me.OD.Name = "OD"
        Me.OD.ReadOnly = True
        Me.OD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OD.Size = New System.Drawing.Size(65, 20)
        Me.OD.TabIndex = 43
        Me.OD.TabStop = False
        Me.OD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ID
        '
        Me.ID.AcceptsReturn = True
        Me.ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID.ForeColor = System.Drawing.Color.Black
        Me.ID.Location = New System.Drawing.Point(216, 24)
        Me.ID.MaxLength = 0
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ID.Size = New System.Drawing.Size(65, 20)
        Me.ID.TabIndex = 42
        Me.ID.TabStop = False
        Me.ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HT
        '
        Me.HT.AcceptsReturn = True
        Me.HT.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT.ForeColor = System.Drawing.Color.Black
        Me.HT.Location = New System.Drawing.Point(312, 24)
        Me.HT.MaxLength = 0
        Me.HT.Name = "HT"
        Me.HT.ReadOnly = True
        Me.HT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HT.Size = New System.Drawing.Size(65, 20)
        Me.HT.TabIndex = 41
        Me.HT.TabStop = False
        Me.HT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AL
        '
        Me.AL.AcceptsReturn = True
        Me.AL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL.ForeColor = System.Drawing.Color.Black
        Me.AL.Location = New System.Drawing.Point(472, 24)
        Me.AL.MaxLength = 0
        Me.AL.Name = "AL"
        Me.AL.ReadOnly = True
        Me.AL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AL.Size = New System.Drawing.Size(57, 20)
        Me.AL.TabIndex = 40
        Me.AL.TabStop = False
        Me.AL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FAP
        '
        Me.FAP.AcceptsReturn = True
        Me.FAP.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FAP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FAP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FAP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAP.ForeColor = System.Drawing.Color.Black
        Me.FAP.Location = New System.Drawing.Point(616, 24)
        Me.FAP.MaxLength = 0
        Me.FAP.Name = "FAP"
        Me.FAP.ReadOnly = True
        Me.FAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FAP.Size = New System.Drawing.Size(57, 20)
        Me.FAP.TabIndex = 39
        Me.FAP.TabStop = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(96, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(25, 17)
        Me.Label31.TabIndex = 50
        Me.Label31.Text = "OD"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(192, 24)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(25, 17)
        Me.Label32.TabIndex = 49
        Me.Label32.Text = "ID"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(288, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(25, 17)
        Me.Label33.TabIndex = 48
        Me.Label33.Text = "HT"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(392, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(73, 33)
        Me.Label34.TabIndex = 47
        Me.Label34.Text = "AL value (mH/1000T)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(536, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(81, 33)
        Me.Label26.TabIndex = 46
        Me.Label26.Text = "Area Product (cm4)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdSelCore
        '
        Me.cmdSelCore.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSelCore.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelCore.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelCore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelCore.Location = New System.Drawing.Point(448, 392)
        Me.cmdSelCore.Name = "cmdSelCore"
        Me.cmdSelCore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelCore.Size = New System.Drawing.Size(137, 25)
        Me.cmdSelCore.TabIndex = 37
        Me.cmdSelCore.Text = "&Select Core from List"
        Me.cmdSelCore.UseVisualStyleBackColor = False
        '
        'frmOutputs
        '
        Me.frmOutputs.BackColor = System.Drawing.SystemColors.Control
        Me.frmOutputs.Controls.Add(Me.txtDiffL)
        Me.frmOutputs.Controls.Add(Me.txtTrise)
        Me.frmOutputs.Controls.Add(Me.txtWoundHt)
        Me.frmOutputs.Controls.Add(Me.txtWoundID)
        Me.frmOutputs.Controls.Add(Me.txtWoundOD)
        Me.frmOutputs.Controls.Add(Me.txtHeader)
        Me.frmOutputs.Controls.Add(Me.FrequencyOutput)
        Me.frmOutputs.Controls.Add(Me.DCres)
        Me.frmOutputs.Controls.Add(Me.WireLength)
        Me.frmOutputs.Controls.Add(Me.WireSize)
        Me.frmOutputs.Controls.Add(Me.Turns)
        Me.frmOutputs.Controls.Add(Me.AreaProduct)
        Me.frmOutputs.Controls.Add(Me.Inductance)
        Me.frmOutputs.Controls.Add(Me.txtPN)
        Me.frmOutputs.Controls.Add(Me.lblWoundHt)
        Me.frmOutputs.Controls.Add(Me.lblWoundID)
        Me.frmOutputs.Controls.Add(Me.lblWoundOD)
        Me.frmOutputs.Controls.Add(Me.lblWoundDim)
        Me.frmOutputs.Controls.Add(Me.lblDiffL)
        Me.frmOutputs.Controls.Add(Me.lblTrise)
        Me.frmOutputs.Controls.Add(Me.lblHeader)
        Me.frmOutputs.Controls.Add(Me.Label13)
        Me.frmOutputs.Controls.Add(Me.Label14)
        Me.frmOutputs.Controls.Add(Me.Label36)
        Me.frmOutputs.Controls.Add(Me.Label30)
        Me.frmOutputs.Controls.Add(Me.Label29)
        Me.frmOutputs.Controls.Add(Me.lblPN)
        Me.frmOutputs.Controls.Add(Me.lblAP)
        Me.frmOutputs.Controls.Add(Me.IndLabel)
        Me.frmOutputs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmOutputs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmOutputs.Location = New System.Drawing.Point(344, 136)
        Me.frmOutputs.Name = "frmOutputs"
        Me.frmOutputs.Padding = New System.Windows.Forms.Padding(0)
        Me.frmOutputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmOutputs.Size = New System.Drawing.Size(345, 249)
        Me.frmOutputs.TabIndex = 17
        Me.frmOutputs.TabStop = False
        Me.frmOutputs.Text = "Design Outputs"
        '
        'txtDiffL
        '
        Me.txtDiffL.AcceptsReturn = True
        Me.txtDiffL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDiffL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDiffL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDiffL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiffL.ForeColor = System.Drawing.Color.Black
        Me.txtDiffL.Location = New System.Drawing.Point(168, 216)
        Me.txtDiffL.MaxLength = 0
        Me.txtDiffL.Name = "txtDiffL"
        Me.txtDiffL.ReadOnly = True
        Me.txtDiffL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDiffL.Size = New System.Drawing.Size(49, 20)
        Me.txtDiffL.TabIndex = 66
        Me.txtDiffL.TabStop = False
        Me.txtDiffL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTrise
        '
        Me.txtTrise.AcceptsReturn = True
        Me.txtTrise.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTrise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTrise.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTrise.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrise.ForeColor = System.Drawing.Color.Black
        Me.txtTrise.Location = New System.Drawing.Point(80, 216)
        Me.txtTrise.MaxLength = 0
        Me.txtTrise.Name = "txtTrise"
        Me.txtTrise.ReadOnly = True
        Me.txtTrise.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTrise.Size = New System.Drawing.Size(41, 20)
        Me.txtTrise.TabIndex = 65
        Me.txtTrise.TabStop = False
        Me.txtTrise.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWoundHt
        '
        Me.txtWoundHt.AcceptsReturn = True
        Me.txtWoundHt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtWoundHt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWoundHt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWoundHt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWoundHt.ForeColor = System.Drawing.Color.Black
        Me.txtWoundHt.Location = New System.Drawing.Point(264, 216)
        Me.txtWoundHt.MaxLength = 0
        Me.txtWoundHt.Name = "txtWoundHt"
        Me.txtWoundHt.ReadOnly = True
        Me.txtWoundHt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWoundHt.Size = New System.Drawing.Size(73, 20)
        Me.txtWoundHt.TabIndex = 64
        Me.txtWoundHt.TabStop = False
        Me.txtWoundHt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWoundID
        '
        Me.txtWoundID.AcceptsReturn = True
        Me.txtWoundID.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtWoundID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWoundID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWoundID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWoundID.ForeColor = System.Drawing.Color.Black
        Me.txtWoundID.Location = New System.Drawing.Point(264, 184)
        Me.txtWoundID.MaxLength = 0
        Me.txtWoundID.Name = "txtWoundID"
        Me.txtWoundID.ReadOnly = True
        Me.txtWoundID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWoundID.Size = New System.Drawing.Size(73, 20)
        Me.txtWoundID.TabIndex = 63
        Me.txtWoundID.TabStop = False
        Me.txtWoundID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWoundOD
        '
        Me.txtWoundOD.AcceptsReturn = True
        Me.txtWoundOD.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtWoundOD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWoundOD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWoundOD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWoundOD.ForeColor = System.Drawing.Color.Black
        Me.txtWoundOD.Location = New System.Drawing.Point(264, 152)
        Me.txtWoundOD.MaxLength = 0
        Me.txtWoundOD.Name = "txtWoundOD"
        Me.txtWoundOD.ReadOnly = True
        Me.txtWoundOD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWoundOD.Size = New System.Drawing.Size(73, 20)
        Me.txtWoundOD.TabIndex = 62
        Me.txtWoundOD.TabStop = False
        Me.txtWoundOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHeader
        '
        Me.txtHeader.AcceptsReturn = True
        Me.txtHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHeader.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeader.Location = New System.Drawing.Point(120, 56)
        Me.txtHeader.MaxLength = 0
        Me.txtHeader.Name = "txtHeader"
        Me.txtHeader.ReadOnly = True
        Me.txtHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeader.Size = New System.Drawing.Size(97, 20)
        Me.txtHeader.TabIndex = 35
        Me.txtHeader.TabStop = False
        Me.txtHeader.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrequencyOutput
        '
        Me.FrequencyOutput.AcceptsReturn = True
        Me.FrequencyOutput.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FrequencyOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FrequencyOutput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FrequencyOutput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyOutput.ForeColor = System.Drawing.Color.Black
        Me.FrequencyOutput.Location = New System.Drawing.Point(120, 120)
        Me.FrequencyOutput.MaxLength = 0
        Me.FrequencyOutput.Name = "FrequencyOutput"
        Me.FrequencyOutput.ReadOnly = True
        Me.FrequencyOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrequencyOutput.Size = New System.Drawing.Size(97, 20)
        Me.FrequencyOutput.TabIndex = 25
        Me.FrequencyOutput.TabStop = False
        Me.FrequencyOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DCres
        '
        Me.DCres.AcceptsReturn = True
        Me.DCres.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DCres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DCres.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DCres.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DCres.ForeColor = System.Drawing.Color.Black
        Me.DCres.Location = New System.Drawing.Point(120, 152)
        Me.DCres.MaxLength = 0
        Me.DCres.Name = "DCres"
        Me.DCres.ReadOnly = True
        Me.DCres.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DCres.Size = New System.Drawing.Size(97, 20)
        Me.DCres.TabIndex = 24
        Me.DCres.TabStop = False
        Me.DCres.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WireLength
        '
        Me.WireLength.AcceptsReturn = True
        Me.WireLength.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WireLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WireLength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WireLength.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WireLength.ForeColor = System.Drawing.Color.Black
        Me.WireLength.Location = New System.Drawing.Point(280, 88)
        Me.WireLength.MaxLength = 0
        Me.WireLength.Name = "WireLength"
        Me.WireLength.ReadOnly = True
        Me.WireLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WireLength.Size = New System.Drawing.Size(57, 20)
        Me.WireLength.TabIndex = 23
        Me.WireLength.TabStop = False
        Me.WireLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WireSize
        '
        Me.WireSize.AcceptsReturn = True
        Me.WireSize.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WireSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WireSize.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WireSize.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WireSize.ForeColor = System.Drawing.Color.Black
        Me.WireSize.Location = New System.Drawing.Point(280, 56)
        Me.WireSize.MaxLength = 0
        Me.WireSize.Name = "WireSize"
        Me.WireSize.ReadOnly = True
        Me.WireSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WireSize.Size = New System.Drawing.Size(57, 20)
        Me.WireSize.TabIndex = 22
        Me.WireSize.TabStop = False
        Me.WireSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Turns
        '
        Me.Turns.AcceptsReturn = True
        Me.Turns.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Turns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Turns.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Turns.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Turns.ForeColor = System.Drawing.Color.Black
        Me.Turns.Location = New System.Drawing.Point(280, 24)
        Me.Turns.MaxLength = 0
        Me.Turns.Name = "Turns"
        Me.Turns.ReadOnly = True
        Me.Turns.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Turns.Size = New System.Drawing.Size(57, 20)
        Me.Turns.TabIndex = 21
        Me.Turns.TabStop = False
        Me.Turns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AreaProduct
        '
        Me.AreaProduct.AcceptsReturn = True
        Me.AreaProduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AreaProduct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AreaProduct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AreaProduct.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AreaProduct.ForeColor = System.Drawing.Color.Black
        Me.AreaProduct.Location = New System.Drawing.Point(120, 184)
        Me.AreaProduct.MaxLength = 0
        Me.AreaProduct.Name = "AreaProduct"
        Me.AreaProduct.ReadOnly = True
        Me.AreaProduct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AreaProduct.Size = New System.Drawing.Size(97, 20)
        Me.AreaProduct.TabIndex = 20
        Me.AreaProduct.TabStop = False
        Me.AreaProduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Inductance
        '
        Me.Inductance.AcceptsReturn = True
        Me.Inductance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Inductance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Inductance.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Inductance.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inductance.ForeColor = System.Drawing.Color.Black
        Me.Inductance.Location = New System.Drawing.Point(120, 88)
        Me.Inductance.MaxLength = 0
        Me.Inductance.Name = "Inductance"
        Me.Inductance.ReadOnly = True
        Me.Inductance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Inductance.Size = New System.Drawing.Size(97, 20)
        Me.Inductance.TabIndex = 19
        Me.Inductance.TabStop = False
        Me.Inductance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPN
        '
        Me.txtPN.AcceptsReturn = True
        Me.txtPN.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPN.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPN.Location = New System.Drawing.Point(120, 24)
        Me.txtPN.MaxLength = 0
        Me.txtPN.Name = "txtPN"
        Me.txtPN.ReadOnly = True
        Me.txtPN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPN.Size = New System.Drawing.Size(97, 20)
        Me.txtPN.TabIndex = 18
        Me.txtPN.TabStop = False
        Me.txtPN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblWoundHt
        '
        Me.lblWoundHt.BackColor = System.Drawing.SystemColors.Control
        Me.lblWoundHt.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWoundHt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWoundHt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWoundHt.Location = New System.Drawing.Point(232, 216)
        Me.lblWoundHt.Name = "lblWoundHt"
        Me.lblWoundHt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWoundHt.Size = New System.Drawing.Size(33, 17)
        Me.lblWoundHt.TabIndex = 61
        Me.lblWoundHt.Text = "HT"
        '
        'lblWoundID
        '
        Me.lblWoundID.BackColor = System.Drawing.SystemColors.Control
        Me.lblWoundID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWoundID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWoundID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWoundID.Location = New System.Drawing.Point(232, 184)
        Me.lblWoundID.Name = "lblWoundID"
        Me.lblWoundID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWoundID.Size = New System.Drawing.Size(33, 17)
        Me.lblWoundID.TabIndex = 60
        Me.lblWoundID.Text = "ID"
        '
        'lblWoundOD
        '
        Me.lblWoundOD.BackColor = System.Drawing.SystemColors.Control
        Me.lblWoundOD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWoundOD.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWoundOD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWoundOD.Location = New System.Drawing.Point(232, 152)
        Me.lblWoundOD.Name = "lblWoundOD"
        Me.lblWoundOD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWoundOD.Size = New System.Drawing.Size(33, 17)
        Me.lblWoundOD.TabIndex = 59
        Me.lblWoundOD.Text = "OD"
        '
        'lblWoundDim
        '
        Me.lblWoundDim.BackColor = System.Drawing.SystemColors.Control
        Me.lblWoundDim.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWoundDim.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWoundDim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWoundDim.Location = New System.Drawing.Point(224, 120)
        Me.lblWoundDim.Name = "lblWoundDim"
        Me.lblWoundDim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWoundDim.Size = New System.Drawing.Size(113, 17)
        Me.lblWoundDim.TabIndex = 58
        Me.lblWoundDim.Text = "Wound Dimensions:"
        '
        'lblDiffL
        '
        Me.lblDiffL.BackColor = System.Drawing.SystemColors.Control
        Me.lblDiffL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDiffL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiffL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDiffL.Location = New System.Drawing.Point(128, 208)
        Me.lblDiffL.Name = "lblDiffL"
        Me.lblDiffL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDiffL.Size = New System.Drawing.Size(41, 25)
        Me.lblDiffL.TabIndex = 57
        Me.lblDiffL.Text = "Diff. L (uH)"
        '
        'lblTrise
        '
        Me.lblTrise.BackColor = System.Drawing.SystemColors.Control
        Me.lblTrise.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTrise.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrise.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTrise.Location = New System.Drawing.Point(8, 208)
        Me.lblTrise.Name = "lblTrise"
        Me.lblTrise.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTrise.Size = New System.Drawing.Size(73, 33)
        Me.lblTrise.TabIndex = 56
        Me.lblTrise.Text = "Trise (degrees C)"
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.Black
        Me.lblHeader.Location = New System.Drawing.Point(8, 56)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(113, 17)
        Me.lblHeader.TabIndex = 36
        Me.lblHeader.Text = "Header Number"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(8, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(105, 17)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Cutoff Frequency"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(8, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(97, 17)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "DC Resistance"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(224, 80)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(57, 33)
        Me.Label36.TabIndex = 31
        Me.Label36.Text = "Length of Wire"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(224, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(65, 25)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "Wire Size (AWG#)"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(224, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(57, 25)
        Me.Label29.TabIndex = 29
        Me.Label29.Text = "Turns per Side"
        '
        'lblPN
        '
        Me.lblPN.BackColor = System.Drawing.Color.Transparent
        Me.lblPN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPN.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPN.ForeColor = System.Drawing.Color.Black
        Me.lblPN.Location = New System.Drawing.Point(8, 24)
        Me.lblPN.Name = "lblPN"
        Me.lblPN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPN.Size = New System.Drawing.Size(89, 17)
        Me.lblPN.TabIndex = 28
        Me.lblPN.Text = "Core Number"
        '
        'lblAP
        '
        Me.lblAP.BackColor = System.Drawing.Color.Transparent
        Me.lblAP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAP.ForeColor = System.Drawing.Color.Black
        Me.lblAP.Location = New System.Drawing.Point(8, 176)
        Me.lblAP.Name = "lblAP"
        Me.lblAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAP.Size = New System.Drawing.Size(97, 25)
        Me.lblAP.TabIndex = 27
        Me.lblAP.Text = "Required Area Product (cm4)"
        '
        'IndLabel
        '
        Me.IndLabel.BackColor = System.Drawing.Color.Transparent
        Me.IndLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.IndLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IndLabel.Location = New System.Drawing.Point(8, 88)
        Me.IndLabel.Name = "IndLabel"
        Me.IndLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IndLabel.Size = New System.Drawing.Size(97, 17)
        Me.IndLabel.TabIndex = 26
        Me.IndLabel.Text = "Inductance (mH)"
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.SystemColors.Control
        Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitButton.Location = New System.Drawing.Point(200, 352)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExitButton.Size = New System.Drawing.Size(89, 25)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "E&xit"
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'PrintButton
        '
        Me.PrintButton.BackColor = System.Drawing.SystemColors.Control
        Me.PrintButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintButton.Location = New System.Drawing.Point(200, 384)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrintButton.Size = New System.Drawing.Size(89, 25)
        Me.PrintButton.TabIndex = 2
        Me.PrintButton.Text = "&Print"
        Me.PrintButton.UseVisualStyleBackColor = False
        '
        'CalculateButton
        '
        Me.CalculateButton.BackColor = System.Drawing.SystemColors.Control
        Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CalculateButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CalculateButton.Location = New System.Drawing.Point(200, 320)
        Me.CalculateButton.Name = "CalculateButton"
        Me.CalculateButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CalculateButton.Size = New System.Drawing.Size(89, 25)
        Me.CalculateButton.TabIndex = 0
        Me.CalculateButton.Text = "&Calculate"
        Me.CalculateButton.UseVisualStyleBackColor = False
        '
        'imgMagIcon
        '
        Me.imgMagIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMagIcon.Image = CType(resources.GetObject("imgMagIcon.Image"), System.Drawing.Image)
        Me.imgMagIcon.Location = New System.Drawing.Point(549, 65)
        Me.imgMagIcon.Name = "imgMagIcon"
        Me.imgMagIcon.Size = New System.Drawing.Size(32, 32)
        Me.imgMagIcon.TabIndex = 68
        Me.imgMagIcon.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Location = New System.Drawing.Point(16, 40)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(401, 97)
        Me.lblTitle.TabIndex = 34
        Me.lblTitle.Text = "Northwind Common Mode Inductor Design"
        '
        'imgcmf
        '
        Me.imgcmf.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgcmf.Image = CType(resources.GetObject("imgcmf.Image"), System.Drawing.Image)
        Me.imgcmf.Location = New System.Drawing.Point(488, 24)
        Me.imgcmf.Name = "imgcmf"
        Me.imgcmf.Size = New System.Drawing.Size(153, 113)
        Me.imgcmf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgcmf.TabIndex = 69
        Me.imgcmf.TabStop = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'CMFform
        '
        Me.AcceptButton = Me.CalculateButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(697, 486)
        Me.Controls.Add(Me.lstCores)
        Me.Controls.Add(Me.frmInput)
        Me.Controls.Add(Me.frmCore)
        Me.Controls.Add(Me.cmdSelCore)
        Me.Controls.Add(Me.frmOutputs)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.InputFrame)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.imgMagIcon)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.imgcmf)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(75, 126)
        Me.MaximizeBox = False
        Me.Name = "CMFform"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "NORTHWIND Common Mode Filter Inductor Design"
        Me.Frame1.ResumeLayout(False)
        Me.InputFrame.ResumeLayout(False)
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.frmInput.ResumeLayout(False)
        Me.frmInput.PerformLayout()
        Me.frmCore.ResumeLayout(False)
        Me.frmCore.PerformLayout()
        Me.frmOutputs.ResumeLayout(False)
        Me.frmOutputs.PerformLayout()
        CType(Me.imgMagIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcmf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
