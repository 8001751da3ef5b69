' Prints a one-page design report, saves the design inputs to a file and keeps several result
' boxes in a fixed number format. Both print handlers show a PrintDialog, copy the chosen printer
' settings to DocToPrint and call Print, which raises PrintPage to draw the page from form fields
' and text boxes. Saving writes eight values in a fixed order to file number 2. Each TextChanged
' handler rewrites its own text and does nothing while IsInitializing is set. The option handlers
' set PrintTopic, PermLet and PermCount, and rerun a calculation only when intLoaded is 0.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class CMFform
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Its click handler is called directly from Wmat_CheckedChanged to redo the core selection
    ''' while lstCores is visible.
    ''' </summary>
    Public WithEvents cmdSelCore As System.Windows.Forms.Button
    ''' <summary>
    ''' Its click handler is called directly from VoltageInput_CheckedChanged and
    ''' Wmat_CheckedChanged to recalculate after an input mode or material change.
    ''' </summary>
    Public WithEvents CalculateButton As System.Windows.Forms.Button
    'Common to Common Mode and Filter Design Programs
    'Defined by the CM program
    'Defined by the PFC program

    Public Sub mnuIndex_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuIndex.Click
        ' The help file has to sit in the same folder as the executable. Mono's ShowHelpIndex does
        ' nothing, so the viewer is started on the file, whose index it shows on a tab of its own.
        System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\CMF.chm")
    End Sub

    ''' <summary>
    ''' Assigning OD.Text inside the handler raises TextChanged again whenever the formatted text
    ''' differs, so the handler then runs on its own output.
    ''' </summary>
    Private Sub OD_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OD.TextChanged
        If IsInitializing Then
            Exit Sub
        End If
        ' English units give three decimals with an inch suffix, so 1.5 shows as 1.500; metric
        ' gives one decimal with a mm suffix.
        If English.Checked = True Then
            OD.Text = VB6.Format(OD.Text, "#0.000 in.")
        Else
            OD.Text = VB6.Format(OD.Text, "##0.0 mm")
        End If
    End Sub


    ''' <summary>
    ''' Draws one page at fixed positions, with labels at x 120 and values at x 295. Rows are 20
    ''' units apart and sections 40 apart; HasMorePages is never set, so the report is always a
    ''' single page.
    ''' </summary>
    Private Sub DocToPrint_PrintPage(ByVal Sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles DocToPrint.PrintPage
        Dim BoldFont As New Font("Arial", 10, FontStyle.Bold)
        Dim PlainFont As New Font("Arial", 10)
        e.Graphics.DrawString("     Northwind Common Mode Filter Inductor Design   " & DateString, BoldFont, Brushes.Black, 120, 120)

        e.Graphics.DrawString("Input Parameters", BoldFont, Brushes.Black, 120, 160)
        e.Graphics.DrawString("   Current:", PlainFont, Brushes.Black, 120, 180)
        e.Graphics.DrawString(I & " Amps", PlainFont, Brushes.Black, 295, 180)
        ' PrintTopic chooses the second and third input rows. A value of 3 prints inductance in
        ' mH. Any other value prints the cutoff frequency, then voltage when it is 1 (set by
        ' VoltageInput) or impedance otherwise.
        If PrintTopic = 3 Then
            e.Graphics.DrawString("   Inductance:", PlainFont, Brushes.Black, 120, 200)
            e.Graphics.DrawString(MainInput.Text & " mH", PlainFont, Brushes.Black, 295, 200)
        Else
            e.Graphics.DrawString("   Cutoff Frequency:", PlainFont, Brushes.Black, 120, 200)
            e.Graphics.DrawString(FreqIn & " Hz", PlainFont, Brushes.Black, 295, 200)
            If PrintTopic = 1 Then
                e.Graphics.DrawString("   Voltage:", PlainFont, Brushes.Black, 120, 220)
                e.Graphics.DrawString(V & " Volts", PlainFont, Brushes.Black, 295, 220)
            Else
                e.Graphics.DrawString("   Impedance:", PlainFont, Brushes.Black, 120, 220)
                e.Graphics.DrawString(Z & " Ohms", PlainFont, Brushes.Black, 295, 220)
            End If
        End If
        e.Graphics.DrawString("   Permeability:", PlainFont, Brushes.Black, 120, 240)
        e.Graphics.DrawString(CStr(Perm), PlainFont, Brushes.Black, 295, 240)
        e.Graphics.DrawString("   Current Density:", PlainFont, Brushes.Black, 120, 260)
        e.Graphics.DrawString(CD & " A/sq cm", PlainFont, Brushes.Black, 295, 260)

        e.Graphics.DrawString("Program Output Parameters", BoldFont, Brushes.Black, 120, 300)
        e.Graphics.DrawString("   Core Number:", PlainFont, Brushes.Black, 120, 320)
        e.Graphics.DrawString(txtPN.Text, PlainFont, Brushes.Black, 295, 320)
        ' When no header is available the row at y 340 is left blank rather than closed up, so
        ' every row below keeps its position.
        If txtHeader.Text <> "None Available" Then
            e.Graphics.DrawString("   Header Number:", PlainFont, Brushes.Black, 120, 340)
            e.Graphics.DrawString(txtHeader.Text, PlainFont, Brushes.Black, 295, 340)
        End If
        e.Graphics.DrawString("   Filter Inductance:", PlainFont, Brushes.Black, 120, 360)
        ' The unit of L comes from the label text, which has to match this string exactly for mH
        ' to be printed; any other label text prints uH.
        If IndLabel.Text = "Inductance (mH)" Then
            e.Graphics.DrawString(L & " mH", PlainFont, Brushes.Black, 295, 360)
        Else
            e.Graphics.DrawString(L & " uH", PlainFont, Brushes.Black, 295, 360)
        End If
        e.Graphics.DrawString("   Cutoff Frequency:", PlainFont, Brushes.Black, 120, 380)
        ' The format has no decimal places, so the frequency is rounded to a whole number of
        ' hertz, for example 1234.6 prints as 1235.
        e.Graphics.DrawString(VB6.Format(FreqOut, "#######") & " Hz", PlainFont, Brushes.Black, 295, 380)
        e.Graphics.DrawString("   Req'd Area Product:", PlainFont, Brushes.Black, 120, 400)
        e.Graphics.DrawString(AreaProduct.Text & " cm4", PlainFont, Brushes.Black, 295, 400)
        e.Graphics.DrawString("   Turns per Side:", PlainFont, Brushes.Black, 120, 420)
        e.Graphics.DrawString(Turns.Text, PlainFont, Brushes.Black, 295, 420)
        e.Graphics.DrawString("   Wire Size (AWG):", PlainFont, Brushes.Black, 120, 440)
        e.Graphics.DrawString(WireSize.Text, PlainFont, Brushes.Black, 295, 440)
        e.Graphics.DrawString("   Wire Length:", PlainFont, Brushes.Black, 120, 460)
        e.Graphics.DrawString(WireLength.Text, PlainFont, Brushes.Black, 295, 460)
        e.Graphics.DrawString("   DC Resistance:", PlainFont, Brushes.Black, 120, 480)
        e.Graphics.DrawString(DCres.Text, PlainFont, Brushes.Black, 295, 480)
        e.Graphics.DrawString("   Temperature Rise:", PlainFont, Brushes.Black, 120, 500)
        e.Graphics.DrawString(txtTrise.Text & "degrees C", PlainFont, Brushes.Black, 295, 500)
        e.Graphics.DrawString("   Est. Differential Ind.:", PlainFont, Brushes.Black, 120, 520)
        e.Graphics.DrawString(txtDiffL.Text & "uH", PlainFont, Brushes.Black, 295, 520)
        e.Graphics.DrawString("   Wound OD:", PlainFont, Brushes.Black, 120, 540)
        e.Graphics.DrawString(txtWoundOD.Text, PlainFont, Brushes.Black, 295, 540)
        e.Graphics.DrawString("   Wound ID:", PlainFont, Brushes.Black, 120, 560)
        e.Graphics.DrawString(txtWoundID.Text, PlainFont, Brushes.Black, 295, 560)
        e.Graphics.DrawString("   Wound Ht:", PlainFont, Brushes.Black, 120, 580)
        e.Graphics.DrawString(txtWoundHt.Text, PlainFont, Brushes.Black, 295, 580)

        e.Graphics.DrawString("Selected Core Parameters", BoldFont, Brushes.Black, 120, 620)
        e.Graphics.DrawString("   Outside Diameter:", PlainFont, Brushes.Black, 120, 640)
        e.Graphics.DrawString(OD.Text, PlainFont, Brushes.Black, 295, 640)
        e.Graphics.DrawString("   Inside Diameter:", PlainFont, Brushes.Black, 120, 660)
        e.Graphics.DrawString(ID.Text, PlainFont, Brushes.Black, 295, 660)
        e.Graphics.DrawString("   Core Height:", PlainFont, Brushes.Black, 120, 680)
        e.Graphics.DrawString(HT.Text, PlainFont, Brushes.Black, 295, 680)
        e.Graphics.DrawString("   AL Value of Core:", PlainFont, Brushes.Black, 120, 700)
        e.Graphics.DrawString(AL.Text & " mh/1000 turns", PlainFont, Brushes.Black, 295, 700)
        e.Graphics.DrawString("   Core Area Product:", PlainFont, Brushes.Black, 120, 720)
        e.Graphics.DrawString(FAP.Text & " cm4", PlainFont, Brushes.Black, 295, 720)
        ' Both fonts are created anew on every PrintPage call, so they are disposed here once the
        ' page is drawn.
        BoldFont.Dispose()
        PlainFont.Dispose()
    End Sub
    ''' <summary>
    ''' If the dialog is cancelled, nothing is printed. On OK, its settings are copied before Print
    ''' so that the page goes to the printer the user picked.
    ''' </summary>
    Public Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Dim PrintDialogPrinter As New PrintDialog
        If PrintDialogPrinter.ShowDialog() = DialogResult.OK Then
            DocToPrint.PrinterSettings = PrintDialogPrinter.PrinterSettings
            DocToPrint.Print()
        End If
    End Sub
    ''' <summary>
    ''' Saves the design as eight lines in this order: calculation basis, current density,
    ''' permeability letter, main input, current, second input, Conv and intPicked. Anything reading
    ''' the file back has to read them in the same order.
    ''' </summary>
    Public Sub SaveDesignMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SaveDesignMnu.Click
        'Use the Microsoft Common Dialog to set the default name and location of the created file.
        'Open this common dialog standard dialog.
        On Error GoTo ErrHandler
        ' Both dialogs get the same filter. FilterIndex counts from 1, so 2 selects the .cmf
        ' entry.
        cmnDialog1Open.Filter = "All Files (*.*)|*.*|CMN Inductor Files (*.cmf)|*.cmf"
        cmnDialog1Save.Filter = "All Files (*.*)|*.*|CMN Inductor Files (*.cmf)|*.cmf"
        cmnDialog1Open.DefaultExt = ".cmf"
        cmnDialog1Save.DefaultExt = ".cmf"
        cmnDialog1Open.FilterIndex = 2
        cmnDialog1Save.FilterIndex = 2
        ' A cancelled save dialog leaves before any file is opened, so no empty file is created.
        If cmnDialog1Save.ShowDialog() <> DialogResult.OK Then Exit Sub
        cmnDialog1Open.FileName = cmnDialog1Save.FileName
        'provides only one name for the common dialog.
        FileOpen(2, cmnDialog1Open.FileName, OpenMode.Output)
        'allows the program to open a file for WRITING.
        If InductanceInput.Checked = True Then CalcBasis = "Inductance"
        ' This check runs after the inductance check, so if both boxes were checked, Voltage would
        ' win. Impedance is written only when neither box is checked.
        If VoltageInput.Checked = True Then CalcBasis = "Voltage"
        If VoltageInput.Checked = False And InductanceInput.Checked = False Then CalcBasis = "Impedance"
        ' WriteLine puts each value on its own line and writes strings in quotes, so text box
        ' contents are stored as quoted strings.
        WriteLine(2, CalcBasis)
        WriteLine(2, CD)
        WriteLine(2, PermLet)
        WriteLine(2, MainInput.Text)
        WriteLine(2, Current.Text)
        WriteLine(2, SecondInput.Text)
        WriteLine(2, Conv)
        WriteLine(2, intPicked)
        FileClose(2)
        Exit Sub
' Any error from opening or writing the file ends up here. File number 2 is closed so that the
' handle is not left open for the next save.
ErrHandler:
        MsgBox("The design could not be saved." & Chr(13) & Err.Description, MsgBoxStyle.OkOnly, "Warning")
        FileClose(2)
    End Sub
    Private Sub Turns_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Turns.TextChanged
        If IsInitializing Then
            Exit Sub
        End If
        ' The format has no decimal places, so the turns count is shown as a rounded whole number.
        Turns.Text = VB6.Format(Turns.Text, "#######")
    End Sub

    ''' <summary>
    ''' Acts only when this option becomes checked; eventSender.Checked is resolved late-bound,
    ''' which Option Strict Off allows. Defaults of 117 and 10000 are written, and a recalculation
    ''' is run, only when intLoaded is 0. While it is nonzero, the existing values are kept.
    ''' </summary>
    Private Sub VoltageInput_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VoltageInput.CheckedChanged
        If IsInitializing Then
            Exit Sub
        End If
        ' The second input is enabled for voltage mode, and PrintTopic 1 makes the printed report
        ' show a voltage row.
        If eventSender.Checked Then
            lblMainInput.Text = "Voltage (Vrms)"
            ToolTip1.SetToolTip(lblMainInput, "Line Input Voltage")
            If intLoaded = 0 Then MainInput.Text = 117
            SecondInput.Enabled = True
            If intLoaded = 0 Then SecondInput.Text = 10000
            PrintTopic = 1
            If intLoaded = 0 Then
                CalculateButton_Click(CalculateButton, New System.EventArgs())
            End If
        End If
    End Sub
    Private Sub WireLength_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WireLength.TextChanged
        If IsInitializing Then
            Exit Sub
        End If
        If English.Checked = True Then
            ' One decimal place is kept, with an inch or centimetre suffix chosen by the English
            ' option.
            WireLength.Text = VB6.Format(WireLength.Text, "#####.# in.")
        Else
            WireLength.Text = VB6.Format(WireLength.Text, "#####.# cm")
        End If
    End Sub
    Private Sub WireSize_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WireSize.TextChanged
        If IsInitializing Then
            Exit Sub
        End If
        ' Wire gauge is shown as a whole number with no decimals.
        WireSize.Text = VB6.Format(WireSize.Text, "###")
    End Sub
    Private Sub Wmat_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Wmat.CheckedChanged
        If IsInitializing Then
            Exit Sub
        End If
        ' Acts only when this material becomes checked. It sets PermCount to 3 and PermLet to "W";
        ' PermLet is what SaveDesignMnu writes as the permeability letter.
        If eventSender.Checked Then
            PermCount = 3
            ' A full recalculation runs only when nothing is loading (intLoaded 0) and the core
            ' list is hidden. When the list is visible, the core selection is rerun instead, after
            ' PermLet has been updated.
            If intLoaded = 0 And lstCores.Visible = False Then
                CalculateButton_Click(CalculateButton, New System.EventArgs())
            End If
            PermLet = "W"
            If lstCores.Visible = True Then
                cmdSelCore_Click(cmdSelCore, New System.EventArgs())
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same path as PrintButton_Click: the chosen printer's settings are applied, then
    ''' PrintPage draws the report.
    ''' </summary>
    Private Sub PrintMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintMnu.Click
        Dim PrintDialogPrinter As New PrintDialog
        If PrintDialogPrinter.ShowDialog() = DialogResult.OK Then
            DocToPrint.PrinterSettings = PrintDialogPrinter.PrinterSettings
            DocToPrint.Print()
        End If
    End Sub
End Class
