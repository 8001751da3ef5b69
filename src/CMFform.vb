' Defines the program's main window, a Windows Forms form with a Shared Main that runs it as the
' application. Its class-level fields hold numeric values, strings and counters. Because they are
' declared at class level, every member of this partial class reads and writes the same copies.
' The constructor raises IsInitializing only while InitializeComponent builds the menus, list box,
' text boxes, radio buttons and print dialogs. Dispose releases the designer's component container
' before handing off to the base form.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class CMFform
	Inherits System.Windows.Forms.Form
	'========================================================================
	' CMFmain.frm  for CMF Program
	'========================================================================
	'Program constants, variables and arrays

	Private Ferrite(11, 26) As Object

	Private CoreSize As Short
	Private AWG As Short
	Private AP As Single
	Private LI As Single
	Private L As Single
	Private I As Single
	Private V As Single
	Private F As Single
	Private Z As Single

	Private Hen As String
	Private FreqIn As Single
	Private FreqOut As String

	''' <summary>
	''' PrintTopic starts at 3. It is the only field here given an initial value other than its
	''' type's default.
	''' </summary>
	Private PrintTopic As Short = 3
	Private Perm As Short
	Private PermCount As Short
	Private CD As Single
	Private CDActual As Single
	Private CDval As Short
	Private PermLet As String
	''' <summary>
	''' What the design is calculated from, as a saved design names it: Voltage, Inductance or
	''' Impedance.
	''' </summary>
	Private CalcBasis As String
	Private intLoaded As Short

	Private Conv As Single
	Private WireDia As Single
	Private WoundHT As Single
	Private WoundOD As Single
	Private WoundID As Single

	Private intPicked As Short
	Private intWire As Short
	Private Multer As Short
	Private PcuLoss As Single

	Private WireArea As Single
	Private DCr As Single
	Private Trise As Single
	Private Surface As Single
	'variables for core loss calculations
	Private DiffArea As Single
	Private DiffLength As Single
	Private DiffL As Single
	Private DiffPerm As Single
	Private le As Single
	Private Ae As Single

	Private j As Short
	Private CoreIDmin As Single
	Private IsInitializing As Boolean
	''' <summary>
	''' These two dialogs are declared without New or WithEvents, so they stay Nothing until some
	''' code assigns them, and no Handles clause can bind to their events.
	''' </summary>
	Public cmnDialog1Open As System.Windows.Forms.OpenFileDialog
	Public cmnDialog1Save As System.Windows.Forms.SaveFileDialog

	''' <summary>
	''' The field initializer creates this PrintDocument before the constructor body runs.
	''' WithEvents lets Handles clauses attach to its print events.
	''' </summary>
	Private WithEvents DocToPrint As New System.Drawing.Printing.PrintDocument

	''' <summary>
	''' Windows Forms needs a single-threaded apartment for common dialogs and the clipboard.
	''' My.Forms.CMFform creates the default instance on first access, and Application.Run blocks
	''' until that form closes.
	''' </summary>
	<System.STAThread()> Public Shared Sub Main()
		Application.Run(My.Forms.CMFform)
	End Sub

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		' The flag is True only for the span of InitializeComponent. Code that runs while the
		' designer sets control values can test it to tell setup apart from user input.
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True on an explicit Dispose call and False from the finalizer. Only in the
		' first case is it valid to touch other managed objects such as the component container.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form's cleanup runs on both paths, whatever the value of Disposing.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents LoadMnu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents SaveDesignMnu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuSep1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents PrintMnu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuSep2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents ExitMnu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents FileMnu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuContents As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuIndex As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuSep3 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents AboutMnu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuContact As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents HelpMnu As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents lstCores As System.Windows.Forms.ListBox
	Public WithEvents MainInput As System.Windows.Forms.TextBox
	Public WithEvents Current As System.Windows.Forms.TextBox
	Public WithEvents SecondInput As System.Windows.Forms.TextBox
	Public WithEvents txtCD As System.Windows.Forms.TextBox
	Public WithEvents lblMainInput As System.Windows.Forms.Label
	Public WithEvents lblCurrent As System.Windows.Forms.Label
	Public WithEvents lblFrequency As System.Windows.Forms.Label
	Public WithEvents lblCD As System.Windows.Forms.Label
	Public WithEvents frmInput As System.Windows.Forms.GroupBox
	Public WithEvents Metric As System.Windows.Forms.RadioButton
	Public WithEvents English As System.Windows.Forms.RadioButton

	Public WithEvents OD As System.Windows.Forms.TextBox
	Public WithEvents ID As System.Windows.Forms.TextBox
	Public WithEvents HT As System.Windows.Forms.TextBox
	Public WithEvents AL As System.Windows.Forms.TextBox
	Public WithEvents FAP As System.Windows.Forms.TextBox
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	''' <summary>
	''' This is a second PrintDocument, separate from DocToPrint. Each carries its own events.
	''' </summary>
	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
	Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
	Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
#End Region
End Class
