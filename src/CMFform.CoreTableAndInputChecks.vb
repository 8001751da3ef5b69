' Holds a fixed table of 26 ferrite cores and the input checks for a form that designs a common
' mode inductor. ArrayLoad writes eleven properties per core into the two-dimensional Ferrite
' array, one core per column, with the core code as text in row 1 and numbers in rows 2 through
' 11. ErrorCatch goes through the form's entry fields and keeps reopening a prompt until each
' holds numeric text that is not below zero. The two radio buttons decide what the main field
' stands for and whether the second field is checked at all.
Partial Public Class CMFform
    Inherits System.Windows.Forms.Form

    ''Next declare each control normally built into the form, 
    ''but with "WithEvents" added as shown below

    Public WithEvents Inductance As System.Windows.Forms.TextBox
    ''' <summary>
    ''' When checked, ErrorCatch treats MainInput as an inductance and skips the check on
    ''' SecondInput entirely.
    ''' </summary>
    Public WithEvents InductanceInput As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' When checked and InductanceInput is not, ErrorCatch treats MainInput as a voltage; with
    ''' neither button checked it falls through to the impedance branch.
    ''' </summary>
    Public WithEvents VoltageInput As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Each column index names one core across all eleven rows, so a core's values must share the
    ''' same column in every row when a core is added or moved. Only indices 1 to 11 and 1 to 26 are
    ''' written, never index 0 of either dimension. The array must already be at least that large,
    ''' or the first write past its bounds throws IndexOutOfRangeException. Entries written as
    ''' fractions are Double divisions, e.g. 5 / 8 stores 0.625 and 27 / 8 stores 3.375.
    ''' </summary>
    Private Sub ArrayLoad()
        'Ferrite Core Specifications

        'Core Type
        Ferrite(1, 1) = "41003" : Ferrite(1, 2) = "41005" : Ferrite(1, 3) = "41303" : Ferrite(1, 4) = "41506" : Ferrite(1, 5) = "41407" : Ferrite(1, 6) = "41305" : Ferrite(1, 7) = "41406" : Ferrite(1, 8) = "41306" : Ferrite(1, 9) = "41605" : Ferrite(1, 10) = "42206" : Ferrite(1, 11) = "42207" : Ferrite(1, 12) = "42507" : Ferrite(1, 13) = "42212" : Ferrite(1, 14) = "42908" : Ferrite(1, 15) = "42915" : Ferrite(1, 16) = "43610" : Ferrite(1, 17) = "43813" : Ferrite(1, 18) = "43615" : Ferrite(1, 19) = "43825" : Ferrite(1, 20) = "44920" : Ferrite(1, 21) = "44916" : Ferrite(1, 22) = "44925" : Ferrite(1, 23) = "46113" : Ferrite(1, 24) = "44932" : Ferrite(1, 25) = "47313" : Ferrite(1, 26) = "48613"
        'Diameter
        Ferrite(2, 1) = 0.375 : Ferrite(2, 2) = 0.375 : Ferrite(2, 3) = 0.5 : Ferrite(2, 4) = 0.52 : Ferrite(2, 5) = 0.5 : Ferrite(2, 6) = 0.5 : Ferrite(2, 7) = 0.5 : Ferrite(2, 8) = 0.5 : Ferrite(2, 9) = 5 / 8 : Ferrite(2, 10) = 0.87 : Ferrite(2, 11) = 0.87 : Ferrite(2, 12) = 1 : Ferrite(2, 13) = 0.87 : Ferrite(2, 14) = 1.142 : Ferrite(2, 15) = 1.142 : Ferrite(2, 16) = 1.417 : Ferrite(2, 17) = 1.5 : Ferrite(2, 18) = 1.417 : Ferrite(2, 19) = 1.5 : Ferrite(2, 20) = 1.932 : Ferrite(2, 21) = 1.932 : Ferrite(2, 22) = 1.932 : Ferrite(2, 23) = 2.4 : Ferrite(2, 24) = 1.932 : Ferrite(2, 25) = 29 / 10 : Ferrite(2, 26) = 27 / 8
        'Height
        Ferrite(3, 1) = 0.187 : Ferrite(3, 2) = 0.187 : Ferrite(3, 3) = 0.312 : Ferrite(3, 4) = 0.29 : Ferrite(3, 5) = 0.281 : Ferrite(3, 6) = 0.312 : Ferrite(3, 7) = 0.281 : Ferrite(3, 8) = 0.312 : Ferrite(3, 9) = 7 / 20 : Ferrite(3, 10) = 0.54 : Ferrite(3, 11) = 0.54 : Ferrite(3, 12) = 0.61 : Ferrite(3, 13) = 0.54 : Ferrite(3, 14) = 0.748 : Ferrite(3, 15) = 0.748 : Ferrite(3, 16) = 0.906 : Ferrite(3, 17) = 0.751 : Ferrite(3, 18) = 0.906 : Ferrite(3, 19) = 0.748 : Ferrite(3, 20) = 1.252 : Ferrite(3, 21) = 1.332 : Ferrite(3, 22) = 1.252 : Ferrite(3, 23) = 1.4 : Ferrite(3, 24) = 1.332 : Ferrite(3, 25) = 1.53 : Ferrite(3, 26) = 2.187
        'Length
        Ferrite(4, 1) = 0.125 : Ferrite(4, 2) = 0.188 : Ferrite(4, 3) = 0.125 : Ferrite(4, 4) = 0.156 : Ferrite(4, 5) = 0.188 : Ferrite(4, 6) = 0.2 : Ferrite(4, 7) = 0.25 : Ferrite(4, 8) = 0.25 : Ferrite(4, 9) = 0.185 : Ferrite(4, 10) = 0.25 : Ferrite(4, 11) = 0.312 : Ferrite(4, 12) = 0.312 : Ferrite(4, 13) = 0.5 : Ferrite(4, 14) = 0.295 : Ferrite(4, 15) = 0.6 : Ferrite(4, 16) = 0.394 : Ferrite(4, 17) = 0.5 : Ferrite(4, 18) = 0.59 : Ferrite(4, 19) = 1.0 : Ferrite(4, 20) = 0.625 : Ferrite(4, 21) = 0.625 : Ferrite(4, 22) = 0.75 : Ferrite(4, 23) = 0.5 : Ferrite(4, 24) = 1.25 : Ferrite(4, 25) = 0.5 : Ferrite(4, 26) = 0.5
        'Area
        Ferrite(5, 1) = 1314 : Ferrite(5, 2) = 1980 : Ferrite(5, 3) = 894 : Ferrite(5, 4) = 1334 : Ferrite(5, 5) = 1630 : Ferrite(5, 6) = 1430 : Ferrite(5, 7) = 2166 : Ferrite(5, 8) = 1782 : Ferrite(5, 9) = 1650 : Ferrite(5, 10) = 1812 : Ferrite(5, 11) = 2250 : Ferrite(5, 12) = 2348 : Ferrite(5, 13) = 3624 : Ferrite(5, 14) = 1902 : Ferrite(5, 15) = 3868 : Ferrite(5, 16) = 2726 : Ferrite(5, 17) = 5020 : Ferrite(5, 18) = 4040 : Ferrite(5, 19) = 10040 : Ferrite(5, 20) = 3640 : Ferrite(5, 21) = 3540 : Ferrite(5, 22) = 4460 : Ferrite(5, 23) = 4107 : Ferrite(5, 24) = 7080 : Ferrite(5, 25) = 4880 : Ferrite(5, 26) = 3310
        'MLT
        Ferrite(6, 1) = 2196 : Ferrite(6, 2) = 3308 : Ferrite(6, 3) = 1488 : Ferrite(6, 4) = 2295 : Ferrite(6, 5) = 2715 : Ferrite(6, 6) = 2380 : Ferrite(6, 7) = 3612 : Ferrite(6, 8) = 2968 : Ferrite(6, 9) = 2760 : Ferrite(6, 10) = 3020 : Ferrite(6, 11) = 3700 : Ferrite(6, 12) = 3913 : Ferrite(6, 13) = 6040 : Ferrite(6, 14) = 3170 : Ferrite(6, 15) = 6447 : Ferrite(6, 16) = 4543 : Ferrite(6, 17) = 8365 : Ferrite(6, 18) = 6736 : Ferrite(6, 19) = 16730 : Ferrite(6, 20) = 6065 : Ferrite(6, 21) = 5900 : Ferrite(6, 22) = 7435 : Ferrite(6, 23) = 6845 : Ferrite(6, 24) = 11800 : Ferrite(6, 25) = 8140 : Ferrite(6, 26) = 5520
        'MPPath
        Ferrite(7, 1) = 4392 : Ferrite(7, 2) = 6616 : Ferrite(7, 3) = 2976 : Ferrite(7, 4) = 4590 : Ferrite(7, 5) = 5430 : Ferrite(7, 6) = 4760 : Ferrite(7, 7) = 7224 : Ferrite(7, 8) = 5936 : Ferrite(7, 9) = 5520 : Ferrite(7, 10) = 6040 : Ferrite(7, 11) = 7400 : Ferrite(7, 12) = 7825 : Ferrite(7, 13) = 12080 : Ferrite(7, 14) = 6340 : Ferrite(7, 15) = 12894 : Ferrite(7, 16) = 9085 : Ferrite(7, 17) = 16700 : Ferrite(7, 18) = 13400 : Ferrite(7, 19) = 33400 : Ferrite(7, 20) = 12130 : Ferrite(7, 21) = 11800 : Ferrite(7, 22) = 14870 : Ferrite(7, 23) = 13690 : Ferrite(7, 24) = 23600 : Ferrite(7, 25) = 16280 : Ferrite(7, 26) = 11040
        'Cost
        Ferrite(8, 1) = 2.07 : Ferrite(8, 2) = 2.07 : Ferrite(8, 3) = 3.12 : Ferrite(8, 4) = 3.06 : Ferrite(8, 5) = 2.95 : Ferrite(8, 6) = 3.12 : Ferrite(8, 7) = 2.95 : Ferrite(8, 8) = 3.12 : Ferrite(8, 9) = 3.68 : Ferrite(8, 10) = 5.42 : Ferrite(8, 11) = 5.42 : Ferrite(8, 12) = 6.17 : Ferrite(8, 13) = 5.42 : Ferrite(8, 14) = 7.32 : Ferrite(8, 15) = 7.32 : Ferrite(8, 16) = 8.97 : Ferrite(8, 17) = 8.3 : Ferrite(8, 18) = 8.97 : Ferrite(8, 19) = 8.28 : Ferrite(8, 20) = 12.3 : Ferrite(8, 21) = 12.7 : Ferrite(8, 22) = 12.3 : Ferrite(8, 23) = 14.5 : Ferrite(8, 24) = 12.7 : Ferrite(8, 25) = 16.5 : Ferrite(8, 26) = 21.5
        'Ae
        Ferrite(9, 1) = 0.07 : Ferrite(9, 2) = 0.107 : Ferrite(9, 3) = 0.072 : Ferrite(9, 4) = 0.109 : Ferrite(9, 5) = 0.126 : Ferrite(9, 6) = 0.117 : Ferrite(9, 7) = 0.169 : Ferrite(9, 8) = 0.146 : Ferrite(9, 9) = 0.153 : Ferrite(9, 10) = 0.25 : Ferrite(9, 11) = 0.315 : Ferrite(9, 12) = 0.374 : Ferrite(9, 13) = 0.511 : Ferrite(9, 14) = 0.358 : Ferrite(9, 15) = 0.74 : Ferrite(9, 16) = 0.628 : Ferrite(9, 17) = 1.15 : Ferrite(9, 18) = 0.946 : Ferrite(9, 19) = 2.31 : Ferrite(9, 20) = 1.19 : Ferrite(9, 21) = 1.16 : Ferrite(9, 22) = 1.46 : Ferrite(9, 23) = 1.56 : Ferrite(9, 24) = 2.36 : Ferrite(9, 25) = 2.12 : Ferrite(9, 26) = 1.87
        'Window Area
        Ferrite(10, 1) = 0.012 : Ferrite(10, 2) = 0.019 : Ferrite(10, 3) = 0.035 : Ferrite(10, 4) = 0.046 : Ferrite(10, 5) = 0.05 : Ferrite(10, 6) = 0.058 : Ferrite(10, 7) = 0.064 : Ferrite(10, 8) = 0.072 : Ferrite(10, 9) = 0.094 : Ferrite(10, 10) = 0.37 : Ferrite(10, 11) = 0.466 : Ferrite(10, 12) = 0.707 : Ferrite(10, 13) = 0.756 : Ferrite(10, 14) = 1.02 : Ferrite(10, 15) = 2.1 : Ferrite(10, 16) = 2.61 : Ferrite(10, 17) = 3.27 : Ferrite(10, 18) = 3.93 : Ferrite(10, 19) = 6.58 : Ferrite(10, 20) = 9.45 : Ferrite(10, 21) = 10.4 : Ferrite(10, 22) = 11.6 : Ferrite(10, 23) = 15.5 : Ferrite(10, 24) = 21.2 : Ferrite(10, 25) = 25.2 : Ferrite(10, 26) = 45.2
        'Min Length MPPath
        Ferrite(11, 1) = 0.037 : Ferrite(11, 2) = 0.052 : Ferrite(11, 3) = 0.038 : Ferrite(11, 4) = 0.049 : Ferrite(11, 5) = 0.054 : Ferrite(11, 6) = 0.054 : Ferrite(11, 7) = 0.06 : Ferrite(11, 8) = 0.059 : Ferrite(11, 9) = 0.058 : Ferrite(11, 10) = 0.071 : Ferrite(11, 11) = 0.087 : Ferrite(11, 12) = 0.094 : Ferrite(11, 13) = 0.122 : Ferrite(11, 14) = 0.087 : Ferrite(11, 15) = 0.146 : Ferrite(11, 16) = 0.119 : Ferrite(11, 17) = 0.16 : Ferrite(11, 18) = 0.155 : Ferrite(11, 19) = 0.229 : Ferrite(11, 20) = 0.218 : Ferrite(11, 21) = 0.162 : Ferrite(11, 22) = 0.198 : Ferrite(11, 23) = 0.184 : Ferrite(11, 24) = 0.276 : Ferrite(11, 25) = 0.237 : Ferrite(11, 26) = 0.219

    End Sub

    ''' <summary>
    ''' Fields are checked in a fixed order: the main field, Current, then the second field, then
    ''' txtCD. Each field gets two loops: the first repeats until the text is numeric, the second
    ''' until it is numeric and not below zero. The only way out of any loop is a passing entry, so
    ''' the method returns only when every checked field passes.
    ''' </summary>
    Private Sub ErrorCatch()

        'Input Errors MainInput is Impedance or Inductance or Voltage
        If InductanceInput.Checked = True Then
            ' Comparing the Text to 0 converts it to a number, which throws InvalidCastException
            ' on non-numeric text, so each sign loop tests IsNumeric first: its prompt can return
            ' text, or an empty string on Cancel, too.
            Do While Not IsNumeric(MainInput.Text)
                ' The third InputBox argument pre-fills the prompt, so pressing OK without editing
                ' stores 1, which passes both loops.
                MainInput.Text = (InputBox("Inductance field requires a numeric entry." & vbCr & vbCr & "Please enter a value for Inductance.", "Invalid Entry", "1"))
            Loop
            ' OrElse stops at the first true test, so the comparison with 0 runs only on numeric
            ' text. IsNumeric is tested again because text typed into this prompt may itself be
            ' non-numeric. Trace: "-2" passes the first loop, -2 < 0 is true so this prompt opens;
            ' entering "0" ends it, since only values below zero repeat.
            Do While Not IsNumeric(MainInput.Text) OrElse MainInput.Text < 0
                MainInput.Text = (InputBox("Inductance field requires a numeric entry greater than zero." & vbCr & vbCr & "Please enter a value for Indcutance.", "Invalid Entry", "1"))
            Loop
        ElseIf VoltageInput.Checked = True Then
            ' Same two-loop pattern as the inductance branch, with 117 pre-filled as the default
            ' voltage.
            Do While Not IsNumeric(MainInput.Text)
                MainInput.Text = (InputBox("Voltage field requires a numeric entry." & vbCr & vbCr & "Please enter a value for Voltage.", "Invalid Entry", "117"))
            Loop
            ' A typed "abc" here is caught by IsNumeric before the comparison, so the loop repeats
            ' instead of throwing.
            Do While Not IsNumeric(MainInput.Text) OrElse MainInput.Text < 0
                MainInput.Text = (InputBox("Voltage field requires a numeric entry greater than zero." & vbCr & vbCr & "Please enter a value for Voltage.", "Invalid Entry", "117"))
            Loop
        Else
            ' Reached whenever neither radio button is checked, so MainInput is then validated as
            ' an impedance with 50 as the default.
            Do While Not IsNumeric(MainInput.Text)
                MainInput.Text = (InputBox("Impedance field requires a numeric entry." & vbCr & vbCr & "Please enter a value for Impedance.", "Invalid Entry", "50"))
            Loop
            Do While Not IsNumeric(MainInput.Text) OrElse MainInput.Text < 0
                MainInput.Text = (InputBox("Impedance field requires a numeric entry greater than zero." & vbCr & vbCr & "Please enter a value for Impedance.", "Invalid Entry", "50"))
            Loop
        End If
        'Input Errors Current
        Do While Not IsNumeric(Current.Text)
            ' Current is validated in every mode, after the main field and before the second
            ' field.
            Current.Text = (InputBox("Current field requires a numeric entry." & vbCr & vbCr & "Please enter a value for Current.", "Invalid Entry", "10"))
        Loop
        ' Trace: "-0.5" is numeric but below zero, so this prompt opens until a value of zero or
        ' more is entered.
        Do While Not IsNumeric(Current.Text) OrElse Current.Text < 0
            Current.Text = (InputBox("Current field requires a numeric entry greater than zero." & vbCr & vbCr & "Please enter a value for Current.", "Invalid Entry", "10"))
        Loop
        'Input Errors Second Input is Cutoff Frequency
        If InductanceInput.Checked = False Then
            ' Runs only when InductanceInput is unchecked; in the inductance mode whatever
            ' SecondInput holds, even non-numeric text, is left as it is.
            Do While Not IsNumeric(SecondInput.Text)
                SecondInput.Text = (InputBox("Cutoff Frequency field requires a numeric entry." & vbCr & vbCr & "Please enter a value for Cutoff Frequency.", "Invalid Entry", "100000"))
            Loop
            ' Pre-fills 100000 as the default cutoff frequency; the same short-circuit order keeps
            ' the comparison from seeing non-numeric text.
            Do While Not IsNumeric(SecondInput.Text) OrElse SecondInput.Text < 0
                SecondInput.Text = (InputBox("Cutoff Frequency field requires a numeric entry greater than zero." & vbCr & vbCr & "Please enter a value for Cutoff Frequency.", "Invalid Entry", "100000"))
            Loop
        End If
        'Input Errors Current Density
        Do While Not IsNumeric(txtCD.Text)
            ' txtCD is validated in every mode and last, so its prompts appear only after all
            ' earlier fields already pass.
            txtCD.Text = (InputBox("Current Density field requires a numeric entry." & vbCr & vbCr & "Please enter a value for Current Density.", "Invalid Entry", "400"))
        Loop
        ' Pressing OK on the pre-filled 400 ends this loop on the first pass, since 400 is numeric
        ' and not below zero.
        Do While Not IsNumeric(txtCD.Text) OrElse txtCD.Text < 0
            txtCD.Text = (InputBox("Current Density field requires a numeric entry greater than zero." & vbCr & vbCr & "Please enter a value for Current Density.", "Invalid Entry", "400"))
        Loop
    End Sub

    ''' <summary>
    ''' Runs through the Handles clause when AboutMnu is clicked. It shows a modal message box with
    ''' only an OK button and returns once that box is closed. eventSender and eventArgs are not
    ''' read.
    ''' </summary>
    Public Sub AboutMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AboutMnu.Click
        MsgBox("Northwind Common Mode Inductor Design Software." & vbCr & vbCr & "Version CMF-4.0, 2009, JQD", MsgBoxStyle.OkOnly, "About Common Mode Inductor Design")
    End Sub
End Class
