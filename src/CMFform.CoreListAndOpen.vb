' Designs an inductor around one row of the Ferrite table and wires up the form around that
' calculation. Option handlers set the shared state: material (Perm, PermCount, PermLet), input
' mode and units (Conv). They then trigger a recalculation. The core list lets the user pick a
' table row, and PickedfromList turns the inputs and that row into turns, wire gauge, resistance,
' wound size, header, temperature rise and differential inductance. LoadMnu_Click reads a saved
' design field by field with intLoaded set to 1, so the handlers stay quiet until one final
' calculation.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class CMFform
	Inherits System.Windows.Forms.Form
	Private Sub PickedfromList(ByRef j As Object)
		
		intPicked = j
		' Multer scales AL, wound height, wire length and differential area; with it fixed at 1
		' those factors drop out.
		Multer = 1
		ErrorCatch()
		' From here a failing conversion or division is skipped, and later lines run with whatever
		' values the variables already hold.
		On Error Resume Next
		CD = CSng(txtCD.Text)


		' Material picks the permeability used for the differential estimate and PermCount, which
		' selects Ferrite row PermCount + 4 (5, 6 or 7) for the AL value.
		If Fmat.Checked = True Then
			Perm = 3000
			PermCount = 1
			PermLet = "F"
		End If
		
		If Jmat.Checked = True Then
			Perm = 5000
			PermCount = 2
			PermLet = "J"
		End If
		
		If Wmat.Checked = True Then
			Perm = 10000
			PermCount = 3
			PermLet = "W"
		End If
		V = CSng(MainInput.Text)
		
		I = CSng(Current.Text)
		
		F = CSng(SecondInput.Text)
		FreqIn = F
		
		If InductanceInput.Checked = True Then
			L = CSng(MainInput.Text)
			LI = L * I
			Z = 50
			V = Z * I
			F = CSng("")
		Else
			If VoltageInput.Checked = True Then
				Z = V / I
				If Z < 50 Then
					Z = 50
				End If
				LI = Z * I * 1000 / (6.28 * F)
			Else
				Z = Val(MainInput.Text)
				V = Z * I
				LI = (V * 1000) / (6.28 * F)
			End If
		End If
		
		
		
		L = LI / I
		
		CoreSize = j
		
		txtPN.Left = VB6.TwipsToPixelsX(1800)
		txtPN.Width = VB6.TwipsToPixelsX(1455)
		' Row 1 of the Ferrite table holds the core code; rows 2 to 4 are OD, ID and height in
		' inches, which Conv turns into millimetres.
		txtPN.Text = "Z" & PermLet & "-" + Ferrite(1, CoreSize) & "-TC"
		
		If English.Checked = True Then
			Conv = 1
		Else
			Conv = 25.4
		End If
		
		OD.Text = VB6.Format((Ferrite(2, CoreSize) * Conv), "#0.000")
		
		ID.Text = VB6.Format((Ferrite(3, CoreSize) * Conv), "#0.000")
		
		HT.Text = VB6.Format((Ferrite(4, CoreSize) * Conv), "#0.000")
		
		AL.Text = CStr(Ferrite(PermCount + 4, CoreSize))

        Dim ALValue As Object = (Val(AL.Text) * Multer)  ' AL
		
		FAP.Text = CStr(Ferrite(10, CoreSize))

        ' With L in mH and AL per turn squared, N = sqrt(L / AL * 1e6). For example, L = 0.796 and
        ' AL = 3000 give sqrt(265.3) ≈ 16.3, rounded to 16 turns.
        Dim TurnCount As Object = Math.Sqrt(L / ALValue * 1000000) ' Base Turns

        TurnCount = VB.Int(TurnCount + 0.5)

        ' Starting gauge from current and current density. I = 1 and CD = 400 give -4.31 *
        ' ln(0.004723) ≈ 23.08, so AWG 23.
        AWG = -4.31 * Math.Log(1.889 * I / CD)

        AWG = VB.Int(AWG + 0.5)

        WireDia = 0.3326

        ' Each gauge step multiplies the diameter by 0.8927 from 0.3326, so AWG 2 gives 0.3326 *
        ' 0.8927^2 ≈ 0.265.
        For n As Object = 1 To AWG

            WireDia = WireDia * 0.8927

        Next n   ' Initial Wire Gauge

        CoreIDmin = Ferrite(3, CoreSize) - 0.015
        intWire = 0

        ' Moves to thinner wire one gauge at a time until the turns fit the reduced inner
        ' diameter; intWire records that the gauge was changed.
        Do While WireDia > 1.30938 * CoreIDmin / (TurnCount + 3.14)    ' Check AWG

            intWire = 1

            AWG = AWG + 1

            WireDia = WireDia * 0.8927

        Loop

		WireArea = 3.14 * WireDia ^ 2 / 4
		If intWire = 1 Then
			' Reports the current density the thinner wire really carries, with the area converted
			' from square inches to square centimetres.
			CDActual = I / (WireArea * 6.4516)
			intWire = MsgBox("Required wire size is too large for selected core." & Chr(13) & "Actual wire size will be AWG #" & AWG & Chr(13) & "Current Density is actually " & VB6.Format(CDActual, "######") & " A/sq cm", MsgBoxStyle.OkOnly, "Core ID Too Small")
		End If

        AreaProduct.Text = VB6.Format(AP, "##0.000")

        ' Recomputes the inductance from the rounded turn count, and then the frequency at which
        ' it reaches Z.
        L = Multer * Val(AL.Text) * (TurnCount * TurnCount) / 1000000

		F = VB.Int(Z * 1000 / (6.28 * L) + 0.5)
		
		' Below 1 mH the value is shown in µH; Hen records that L was scaled by 1000.
		If L < 1 Then
			L = L * 1000
			IndLabel.Text = "Inductance (µH)"
			Hen = " uH"
		Else
			IndLabel.Text = "Inductance (mH)"
			Hen = " mH"
		End If
		
		Inductance.Text = VB6.Format(L, "##0.00")

		
		Turns.Text = CStr(TurnCount)

        WireSize.Text = CStr(AWG)

		
		Dim wirelen As Object
        ' Ferrite row 11 times turns gives the winding length, plus 0.5 and times 12.
        wirelen = (Ferrite(11, CoreSize) * TurnCount * (1 + 1 / 2 * (Multer - 1)) + 0.5) * 12

        ' Resistance grows exponentially with gauge number and uses the length before the metric
        ' conversion below.
        DCr = wirelen * (8.196 * (10 ^ -6) * Math.Exp(0.2319 * AWG))
		
		If Metric.Checked = True Then
			wirelen = wirelen * 2.54
		End If
		
		WireLength.Text = Str(wirelen)

        DCres.Text = VB6.Format(DCr, "##0.0000") & " Ohm"

        FreqOut = 1000 * V / (6.28 * L * I)

        ' L was multiplied by 1000 for µH display, which makes the frequency 1000 times too small,
        ' so it is scaled back.
        If Hen = " uH" Then

            FreqOut = FreqOut * 1000

        End If

        FrequencyOutput.Text = VB6.Format(FreqOut, "#######") & " Hz"

		' Wound sizes add two wire diameters plus 0.03 to OD and height and subtract the same from
		' ID, all in display units through Conv.
		WoundOD = Ferrite(2, CoreSize) * Conv + 2 * WireDia * Conv + (0.03 * Conv)
		
		WoundID = Ferrite(3, CoreSize) * Conv - 2 * WireDia * Conv - (0.03 * Conv)
		
		WoundHT = (Ferrite(4, CoreSize) * Conv) * Multer + 2 * WireDia * Conv + (0.03 * Conv)
		
		If English.Checked = True Then
			txtWoundOD.Text = VB6.Format(WoundOD, "###0.000") & " in."
			txtWoundID.Text = VB6.Format(WoundID, "###0.000") & " in."
			txtWoundHt.Text = VB6.Format(WoundHT, "###0.000") & " in."
		Else
			txtWoundOD.Text = VB6.Format(WoundOD, "###0.0") & " mm"
			txtWoundID.Text = VB6.Format(WoundID, "###0.0") & " mm"
			txtWoundHt.Text = VB6.Format(WoundHT, "###0.0") & " mm"
		End If
		
		' header selection
		
		
		If WoundOD / Conv < 0.38 Then
			' Tests run in inches and the first match wins. An OD between 0.38 and 0.5 skips the
			' second test and is judged by the third.
			txtHeader.Text = "SM-H0705-8A"
		Else
			If WoundOD / Conv > 0.5 And WoundOD / Conv < 0.9 And WoundHT / Conv < 0.385 Then
				txtHeader.Text = "TV-H2206-4A"
			Else
				If WoundOD / Conv < 1.1 And WoundHT / Conv < 0.51 Then
					txtHeader.Text = "TV-H2507-4A"
				Else
					If WoundOD / Conv < 1.6 And WoundHT / Conv < 0.71 Then
						txtHeader.Text = "TV-H3813-4A"
					Else
						If WoundOD / Conv < 2.5 And WoundHT / Conv < 0.81 Then
							txtHeader.Text = "TV-H4916-4A"
						Else
							txtHeader.Text = "None Available"
						End If
					End If
				End If
			End If
		End If
		
		' main pad
		
		PcuLoss = 2000 * I * I * DCr
		
		' Two flat end faces plus the outer cylinder, in square inches in either unit mode through
		' Conv, times 6.4516 for the square-inch to square-centimetre conversion.
		Surface = (6.28 * ((WoundOD / 2) ^ 2) + 3.14 * WoundOD * WoundHT) * 6.4516 / Conv ^ 2
		
		' Rise grows with loss per unit surface to the power 0.833; a ratio of 10 gives about 6.8.
		Trise = (PcuLoss / Surface) ^ 0.833
		
		txtTrise.Text = VB6.Format(Trise, "###0.0")
		
		' differential mode
		
		DiffPerm = 2 * Perm / (1 + Perm * 0.1)


        DiffArea = Ferrite(9, CoreSize) * Multer

        DiffLength = Ferrite(8, CoreSize)

        ' Uses 4 * 3.14 * permeability * N² * area / path length, with Ferrite rows 9 and 8
        ' supplying area and path length.
        DiffL = (1000 * TurnCount * TurnCount * 4 * 3.14 * DiffPerm * DiffArea * 0.000001 / DiffLength)

		
		txtDiffL.Text = VB6.Format(DiffL, "###0.00")
	End Sub
	
	Private Sub cmdSelCore_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelCore.Click
		Dim y As String
		
		Dim w As Short
        lstCores.Items.Clear()

        ' Lists all 26 table rows for the current material, leaving out cores whose AL entry for
        ' that material is zero or less.
        For w = 1 To 26
            y = "Z" & PermLet & "-" & Ferrite(1, w) & "-TC" & " (OD = " & VB6.Format(Ferrite(2, w), "0.000") & ")"
            If Ferrite(PermCount + 4, w) > 0 Then
                lstCores.Items.Add(y)
            End If

        Next w
        lstCores.Visible = True

    End Sub
	
	Public Sub DesignMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		' Delegates to the print button handler.
		PrintButton_Click(PrintButton, New System.EventArgs())
		
	End Sub
	
	Private Sub English_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles English.CheckedChanged
		If IsInitializing Then Return
		Dim eventSenderChecked As Boolean = eventSender.Checked
		If eventSenderChecked Then
			
			' Recalculates before Conv is set to 1, and only when no saved design is being
			' applied.
			If intLoaded = 0 Then CalculateButton_Click(CalculateButton, New System.EventArgs())
			
			Conv = 1
			
		End If
	End Sub
	
	Private Sub ExitButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExitButton.Click
		
		Close()
		
	End Sub
	
	Public Sub ExitMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExitMnu.Click
		
		Close()
		
	End Sub
	
	Private Sub Fmat_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Fmat.CheckedChanged
		
		If IsInitializing Then Return
		Dim eventSenderChecked As Boolean = eventSender.Checked
		If eventSenderChecked Then
			
			PermCount = 1
			
			' The recalculation runs only when not loading and the core list is hidden; an open
			' list is rebuilt instead so its part codes show the new material letter.
			If intLoaded = 0 And lstCores.Visible = False Then CalculateButton_Click(CalculateButton, New System.EventArgs())
			
			PermLet = "F"
			
			If lstCores.Visible = True Then cmdSelCore_Click(cmdSelCore, New System.EventArgs())
			
		End If
	End Sub
	
	Private Sub CMFform_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Centres the form on the primary screen by converting pixels to twips and back.
		Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2)
		Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2)
		Me.Show()
		
		' Runs before the first CalculateButton_Click at the end of loading; the disclaimer box
		' sits between them.
		ArrayLoad()
		
		Beep()
		
		MsgBox("The design  generated  by  this software is  believed" & Chr(13) & "to  be  accurate.   However,   CORELINE  will  not  be" & Chr(13) & "held  liable  for  any  errors in  judgement  made  by" & Chr(13) & "the operator or for the design achieved.  The design" & Chr(13) & "parameters, core size calculations, wire calculations" & Chr(13) & "and all other information are a function of the circuity" & Chr(13) & "under  consideration.  Any  further  design  questions" & Chr(13) & "should be directed to:" & Chr(13) & Chr(13) & "   The CORELINE Application Engineering Group at" & Chr(13) & "                               (555) 010-0142" & Chr(13) & "                         support@coreline.example", MsgBoxStyle.OkOnly, "***  CORELINE Disclaimer  ***")
		CalculateButton_Click(CalculateButton, New System.EventArgs())
	End Sub
	
	Private Sub HT_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HT.TextChanged
		If IsInitializing Then Return
		
		If English.Checked = True Then
			' Re-formats the displayed height with the unit suffix of the current mode.
			HT.Text = VB6.Format(HT.Text, "#0.000 in.")
		Else
			HT.Text = VB6.Format(HT.Text, "##0.0 mm")
		End If
	End Sub
	
	Private Sub ID_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ID.TextChanged
		If IsInitializing Then Return
		
		If English.Checked = True Then
			' Re-formats the displayed inner diameter with the unit suffix of the current mode.
			ID.Text = VB6.Format(ID.Text, "#0.000 in.")
		Else
			ID.Text = VB6.Format(ID.Text, "##0.0 mm")
		End If
	End Sub
	
	Private Sub ImpedanceInput_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ImpedanceInput.CheckedChanged
		If IsInitializing Then Return
		Dim eventSenderChecked As Boolean = eventSender.Checked
		If eventSenderChecked Then
			lblMainInput.Text = "Impendance (Ohms)"
			
			' Defaults of 50 ohms and 10000 Hz are written only on a user change, so values from a
			' loaded file are kept.
			If intLoaded = 0 Then MainInput.Text = CStr(50)
			
			ToolTip1.SetToolTip(lblMainInput, "Desired impedance of inductor at the specified Cut-Off frequency")
			SecondInput.Enabled = True
			
			If intLoaded = 0 Then SecondInput.Text = CStr(10000)
			
			PrintTopic = 2
			If intLoaded = 0 Then CalculateButton_Click(CalculateButton, New System.EventArgs())
		End If
	End Sub
	
	Private Sub Inductance_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Inductance.TextChanged
		If IsInitializing Then Return
		Inductance.Text = VB6.Format(Inductance.Text, "#######.##")
	End Sub
	
	Private Sub InductanceInput_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InductanceInput.CheckedChanged
		If IsInitializing Then Return
		Dim eventSenderChecked As Boolean = eventSender.Checked
		If eventSenderChecked Then
			lblMainInput.Text = "Inductance (mH)"
			ToolTip1.SetToolTip(lblMainInput, "Desired inductance of each winding on core")
			
			If intLoaded = 0 Then MainInput.Text = CStr(1)
			
			' Inductance mode needs no frequency, so the second input is disabled.
			SecondInput.Enabled = False
			PrintTopic = 3
			
			If intLoaded = 0 Then CalculateButton_Click(CalculateButton, New System.EventArgs())
		End If
	End Sub
	
	Private Sub Jmat_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Jmat.CheckedChanged
		
		If IsInitializing Then Return
		Dim eventSenderChecked As Boolean = eventSender.Checked
		If eventSenderChecked Then
			
			PermCount = 2
			
			If intLoaded = 0 And lstCores.Visible = False Then CalculateButton_Click(CalculateButton, New System.EventArgs())
			
			PermLet = "J"
			
			If lstCores.Visible = True Then cmdSelCore_Click(cmdSelCore, New System.EventArgs())
			
		End If
	End Sub
	
	Public Sub LoadMnu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadMnu.Click
		Dim MainValue As String = ""
		Dim CurrentValue As String = ""
		Dim SecondValue As String = ""
		
		' While intLoaded is 1, the option-button handlers do not recalculate or overwrite inputs
		' as the saved values are applied. It is cleared on success, on Cancel and on error.
		intLoaded = 1
		On Error GoTo lblerrOpen
		cmnDialog1Open.Filter = "All Files (*.*)|*.*|CMN Inductor Files (*.cmf)|*.cmf"
		cmnDialog1Save.Filter = "All Files (*.*)|*.*|CMN Inductor Files (*.cmf)|*.cmf"
		cmnDialog1Open.FilterIndex = 2
		cmnDialog1Save.FilterIndex = 2
		' Cancel leaves before any file is read, so the design on the form stays as it is.
		If cmnDialog1Open.ShowDialog() <> DialogResult.OK Then intLoaded = 0 : Exit Sub
		' The save dialog takes the opened name, so a later save defaults to the same file.
		cmnDialog1Save.FileName = cmnDialog1Open.FileName
		
		' Fields are read in a fixed order: basis, current density, material letter, main, current
		' and second inputs, Conv, core index. An unknown basis falls back to impedance and an
		' unknown letter to J.
		FileOpen(2, cmnDialog1Open.FileName, OpenMode.Input)
		Input(2, CalcBasis)
		Select Case CalcBasis
			Case "Voltage"
				VoltageInput.Checked = True
			Case "Inductance"
				InductanceInput.Checked = True
			Case Else
				ImpedanceInput.Checked = True
		End Select
		Input(2, CD)
		txtCD.Text = CStr(CD)
		Input(2, PermLet)
		Select Case PermLet
			Case "F"
				Fmat.Checked = True
			Case "W"
				Wmat.Checked = True
			Case Else
				Jmat.Checked = True
		End Select
		Input(2, MainValue)
		MainInput.Text = MainValue
		Input(2, CurrentValue)
		Current.Text = CurrentValue
		Input(2, SecondValue)
		SecondInput.Text = SecondValue
		Input(2, Conv)
		' Any Conv other than 1 selects metric.
		If Conv = 1 Then
			English.Checked = True
		Else
			Metric.Checked = True
		End If
		Input(2, intPicked)
		j = intPicked
		' Core index 0 means no core was picked, so the normal calculation runs; otherwise the
		' saved core is recalculated directly.
		If intPicked = 0 Then
			CalculateButton_Click(CalculateButton, New System.EventArgs())
		End If

        If intPicked > 0 Then
            Me.PickedfromList(j)
        End If
        FileClose(2)
        intLoaded = 0
        Exit Sub

lblerrOpen:
        intLoaded = 0
        MsgBox("The design could not be opened." & Chr(13) & Err.Description, MsgBoxStyle.OkOnly, "Warning")
        FileClose(2)

		
	End Sub
	
	Private Sub lstCores_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstCores.SelectedIndexChanged
		If IsInitializing Then Return
		
        ' List positions are zero-based while Ferrite columns start at 1.
        j = lstCores.SelectedIndex + 1
        PickedfromList(j)
		lstCores.Visible = False
	End Sub
	
	Private Sub Metric_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Metric.CheckedChanged
		If IsInitializing Then Return
		Dim eventSenderChecked As Boolean = eventSender.Checked
		If eventSenderChecked Then
			
			' Conv is set before recalculating so the new units are used.
			Conv = 25.4
			
			If intLoaded = 0 Then CalculateButton_Click(CalculateButton, New System.EventArgs())
		End If
	End Sub
	
	Public Sub mnuContact_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuContact.Click
		MsgBox("Contact CORELINE Applications Engineering and Sales at:" & Chr(13) & Chr(13) & "Phone: (555) 010-0142" & Chr(13) & "Fax:       (555) 010-0143" & Chr(13) & "Email:   support@coreline.example", MsgBoxStyle.OkOnly, "Contacting CoreLine")
	End Sub
	
	Public Sub mnuContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuContents.Click
		' Opens the help file in the application's startup folder.
		System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\CMF.chm")
	End Sub
End Class
