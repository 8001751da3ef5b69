' Sizes a ferrite-core inductor from the form's inputs. It turns the chosen material, current,
' current density and one of inductance, voltage or impedance into an energy term LI and an area
' product. It then scans the Ferrite table for the first core column whose area product meets
' that, stacking up to four cores for large values. From that column it fills in the part number,
' dimensions, AL, turns, wire gauge and length, resistance, frequency, wound size, header,
' temperature rise and differential inductance. Form-level variables carry each result into later
' steps, and the too-large case jumps to edbail, which blanks the outputs.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class CMFform
	Inherits System.Windows.Forms.Form

	Public WithEvents txtDiffL As System.Windows.Forms.TextBox
	Public WithEvents txtTrise As System.Windows.Forms.TextBox
	Public WithEvents txtWoundHt As System.Windows.Forms.TextBox
	Public WithEvents txtWoundID As System.Windows.Forms.TextBox
	Public WithEvents txtWoundOD As System.Windows.Forms.TextBox
	Public WithEvents txtHeader As System.Windows.Forms.TextBox
	Public WithEvents FrequencyOutput As System.Windows.Forms.TextBox
	Public WithEvents DCres As System.Windows.Forms.TextBox
	Public WithEvents WireLength As System.Windows.Forms.TextBox
	Public WithEvents WireSize As System.Windows.Forms.TextBox
	Public WithEvents Turns As System.Windows.Forms.TextBox
	Public WithEvents AreaProduct As System.Windows.Forms.TextBox
	Public WithEvents txtPN As System.Windows.Forms.TextBox
	Public WithEvents IndLabel As System.Windows.Forms.Label
	Public WithEvents Wmat As System.Windows.Forms.RadioButton
	Public WithEvents Jmat As System.Windows.Forms.RadioButton
	Public WithEvents Fmat As System.Windows.Forms.RadioButton

	Private Sub CalculateButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CalculateButton.Click
		Dim FG As Object
		Dim ALValue, TurnCount, wirelen As Object

		Dim WordErr As Short
		intPicked = 0
		ErrorCatch()
		' From here on a failing conversion, such as empty text, is skipped and its target keeps
		' its previous value.
		On Error Resume Next
		CD = CSng(txtCD.Text)

		' PermCount later selects AL row PermCount+4, so F, J and W read rows 5, 6 and 7; with no
		' button checked Perm keeps its last value.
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

		'InductanceInput,VoltageInput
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
		ElseIf VoltageInput.Checked = True Then
			' LI = Z·I·1000/(6.28·F); for example V=100, I=2, F=1000 gives Z=50 and LI ≈ 15.92.
			Z = V / I
			If Z < 50 Then Z = 50
			LI = CSng(Z * I * 1000 / (6.28 * F))
		Else
			Z = CSng(Val(MainInput.Text))
			V = Z * I
			LI = CSng(V * 1000 / (6.28 * F))
		End If

		' AP = 0.386·(LI·1e6/(CD·Perm))^1.299, compared below against row 10 of the table.
		AP = CSng(0.386 * (LI * 1000000 / (CD * Perm)) ^ 1.299)

		L = LI / I
		CoreSize = 1
		' Columns are tried in order until row 10 reaches AP; above 45.2 the last column is used
		' with one extra core per further 45.2, and above 181 the warning sets WordErr.
		Do While CoreSize < 27
			Multer = 1
			If AP > 45.2 Then
				CoreSize = 26
				Multer = 2
				If AP > 90.4 Then Multer = 3
				If AP > 135.6 Then Multer = 4
				If AP > 181 Then WordErr = MsgBox("Filter requirements too large to calculate." & Chr(13) & "Please redesign or calculate it manually.", MsgBoxStyle.OkOnly, "Warning")
				Exit Do
			End If
			If Ferrite(10, CoreSize) >= AP Then Exit Do 'Exit loop when area of inductor higher than required
			CoreSize = CoreSize + 1
		Loop 
		' MsgBox returns OK only when the too-large warning was shown. That value skips
		' straight to clearing the outputs.
		Select Case WordErr
			Case MsgBoxResult.Ok
				GoTo edbail
			Case Else
		End Select

		'AL Calcs
		'AL is used for initial inductor data calculations and
		'generally adjusted for final performance based on actual number
		'of turns. Divided by turns squared to get inductance.
		If Multer > 1 Then
			txtPN.Left = VB6.TwipsToPixelsX(1300)
			txtPN.Width = VB6.TwipsToPixelsX(1955)
			Select Case Multer
				Case 2
					txtPN.Text = "(2x) Z" & PermLet & "-" + Ferrite(1, CoreSize) & "-TC"
				Case 3
					txtPN.Text = "(3x) Z" & PermLet & "-" + Ferrite(1, CoreSize) & "-TC"
				Case 4
					txtPN.Text = "(4x) Z" & PermLet & "-" + Ferrite(1, CoreSize) & "-TC"
			End Select
		Else
			txtPN.Left = VB6.TwipsToPixelsX(1800)
			txtPN.Width = VB6.TwipsToPixelsX(1455)
			txtPN.Text = "Z" & PermLet & "-" + Ferrite(1, CoreSize) + "-TC"
		End If
		If English.Checked = True Then 'Conv = 1 for English and 25.4 for Metric
			Conv = 1
		Else
			Conv = 25.4
		End If
		OD.Text = VB6.Format(Ferrite(2, CoreSize) * Conv, "#0.000")
		ID.Text = VB6.Format(Ferrite(3, CoreSize) * Conv, "#0.000")
		HT.Text = VB6.Format(Ferrite(4, CoreSize) * Conv, "#0.000")

		' Stacked cores multiply AL by Multer, so turns fall as cores are added.
		AL.Text = CStr(Ferrite(PermCount + 4, CoreSize))
		ALValue = Val(AL.Text) * Multer
		FAP.Text = CStr(Ferrite(10, CoreSize))

		' N = sqrt(L/AL·1e6) rounded to nearest; L/AL = 0.0004 gives sqrt(400) = 20 turns.
		TurnCount = System.Math.Sqrt((L / ALValue) * 1000000)
		TurnCount = Int(TurnCount + 0.5)
		' AWG = -4.31·ln(1.889·I/CD); I/CD = 0.1 gives about 7.18, stored as 7.
		AWG = CShort((-4.31 * System.Math.Log(1.889 * I / CD)))
		AWG = CShort(Int(AWG + 0.5))
		If AWG < 1 Then
			AWG = 1
			MsgBox("Too much current is required," & Chr(13) & "you will need to increase the" & Chr(13) & "wire size with multiple strands" & Chr(13) & "of wire or choose litz wire.", MsgBoxStyle.OkOnly, "Warning")
		End If

		AreaProduct.Text = VB6.Format(AP, "##0.000")

		' Inductance is recomputed from the rounded turn count, so it reports what will actually
		' be wound.
		L = CSng(((Multer * Val(AL.Text)) * (TurnCount * TurnCount)) / 1000000)
		F = CSng(Int(Z * 1000 / (6.28 * L) + 0.5))

		' Values below 1 are shown scaled by 1000; Hen records this so the frequency below can
		' undo it.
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

		wirelen = ((Ferrite(11, CoreSize) * TurnCount * (1 + 0.5 * (Multer - 1))) + 0.5) * 12
		' Resistance per length grows by e^0.2319 ≈ 1.26 for each gauge step.
		DCr = CSng(wirelen * (0.000008196 * System.Math.Exp(0.2319 * (AWG))))

		If Metric.Checked = True Then wirelen = wirelen * 2.54
		WireLength.Text = Str(wirelen)
		DCres.Text = VB6.Format(DCr, "##0.0000") & " Ohm"
		' FreqOut = 1000·V/(6.28·L·I); the scaled L is compensated by the extra factor of 1000.
		FreqOut = CStr(1000 * V / (6.28 * L * I))
		If Hen = " uH" Then FreqOut = CStr(CDbl(FreqOut) * 1000)
		FrequencyOutput.Text = VB6.Format(FreqOut, "#######") & " Hz"
		' Diameter starts at 0.3326 and shrinks by 0.8927 per gauge, so AWG 2 gives about 0.265.
		WireDia = CSng(0.3326)
		For FG = 1 To AWG
			WireDia = CSng(WireDia * 0.8927)
		Next 
		' Outside and height grow and the hole shrinks by two wire thicknesses plus 0.03; height
		' also scales with the number of stacked cores.
		WoundOD = CSng((Ferrite(2, CoreSize) * Conv) + (2 * WireDia * Conv) + (0.03 * Conv))
		WoundID = CSng((Ferrite(3, CoreSize) * Conv) - (2 * WireDia * Conv) - (0.03 * Conv))
		WoundHT = CSng((Ferrite(4, CoreSize) * Conv * Multer) + (2 * WireDia * Conv) + (0.03 * Conv))

		If English.Checked = True Then
			txtWoundOD.Text = VB6.Format(WoundOD, "###0.000") & " in."
			txtWoundID.Text = VB6.Format(WoundID, "###0.000") & " in."
			txtWoundHt.Text = VB6.Format(WoundHT, "###0.000") & " in."
		Else
			txtWoundOD.Text = VB6.Format(WoundOD, "###0.0") & " mm"
			txtWoundID.Text = VB6.Format(WoundID, "###0.0") & " mm"
			txtWoundHt.Text = VB6.Format(WoundHT, "###0.0") & " mm"
		End If

		' Sizes are divided by Conv so each bracket is tested in inches; the first matching
		' bracket wins.
		If (WoundOD / Conv) < 0.38 Then
			txtHeader.Text = "SM-H0705-8A"
		Else
			If ((WoundOD / Conv) > 0.5 And (WoundOD / Conv) < 0.9 And (WoundHT / Conv) < 0.385) Then
				txtHeader.Text = "TV-H2206-4A"
			Else
				If ((WoundOD / Conv) < 1.1 And (WoundHT / Conv) < 0.51) Then
					txtHeader.Text = "TV-H2507-4A"
				Else
					If ((WoundOD / Conv) < 1.6 And (WoundHT / Conv) < 0.71) Then
						txtHeader.Text = "TV-H3813-4A"
					Else
						If ((WoundOD / Conv) < 2.5 And (WoundHT / Conv) < 0.81) Then
							txtHeader.Text = "TV-H4916-4A"
						Else
							txtHeader.Text = "None Available"
						End If
					End If
				End If
			End If
		End If

		PcuLoss = CSng(2000 * I * I * DCr)
		' Top and bottom area is 2πr², side area is π·OD·H. Dividing by Conv squared gives square
		' inches in either unit mode, and the factor 6.4516 converts them to square centimetres.
		Surface = CSng(((6.28 * (WoundOD / 2) ^ 2) + (3.14 * WoundOD * WoundHT)) * 6.4516 / Conv ^ 2)
		' Rise = (loss/surface)^0.833, using the copper loss over the wound area in square
		' centimetres.
		Trise = CSng(((PcuLoss / Surface) ^ 0.833))
		txtTrise.Text = VB6.Format(Trise, "###0.0")

		' 2μ/(1+0.1μ) gives about 19.96 for Perm 5000.
		DiffPerm = CSng((2 * Perm) / (1 + (Perm * 0.1)))
		DiffArea = CSng(Ferrite(9, CoreSize) * Multer)
		DiffLength = CSng(Ferrite(8, CoreSize))

		' L = N²·4π·μ·A·1e-6·1000/length, with A from row 9 times Multer and length from row 8.
		DiffL = CSng((1000 * TurnCount * TurnCount * 4 * 3.14 * DiffPerm * DiffArea * 0.000001) / DiffLength) '   in Millihenries
		txtDiffL.Text = VB6.Format(DiffL, "###0.00")

		'************************************************
		'* Error handling routine
		'************************************************
edbail:
		' Normal runs also fall through this label, so the blanking is limited to the too-large
		' case.
		If WordErr = MsgBoxResult.Ok Then
			txtPN.Text = "Too Large"
			OD.Text = ""
			ID.Text = ""
			HT.Text = ""
			DCres.Text = ""
			Inductance.Text = "N/A"
			Turns.Text = ""
			WireSize.Text = ""
			FrequencyOutput.Text = "N/A"
			txtWoundOD.Text = ""
			txtWoundID.Text = ""
			txtWoundHt.Text = ""
			txtHeader.Text = "N/A"
			AreaProduct.Text = ""
			txtTrise.Text = ""
			txtDiffL.Text = ""
			Turns.Text = ""
			WireLength.Text = ""
			AL.Text = ""
			FAP.Text = ""
		End If

	End Sub

End Class
