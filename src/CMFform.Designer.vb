Partial Class CMFform
    Inherits System.Windows.Forms.Form

    Friend WithEvents frmCore As System.Windows.Forms.GroupBox
    Friend WithEvents lblWoundHt As System.Windows.Forms.Label
    Friend WithEvents lblWoundID As System.Windows.Forms.Label
    Friend WithEvents lblWoundOD As System.Windows.Forms.Label
    Friend WithEvents lblWoundDim As System.Windows.Forms.Label
    Friend WithEvents lblDiffL As System.Windows.Forms.Label
    Friend WithEvents lblTrise As System.Windows.Forms.Label
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblPN As System.Windows.Forms.Label
    Friend WithEvents lblAP As System.Windows.Forms.Label
    Friend WithEvents frmOutputs As System.Windows.Forms.GroupBox
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents ImpedanceInput As System.Windows.Forms.RadioButton
    Friend WithEvents InputFrame As System.Windows.Forms.GroupBox
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents imgMagIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents imgcmf As System.Windows.Forms.PictureBox
End Class
