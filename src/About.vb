Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class About
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Current animation frame index for the Tor1 and Ind1 control arrays, advanced by Timer1_Tick
	''' and kept between 0 and 7.
	''' </summary>
	Dim FrameNum As Object
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
	
    Private Sub Delay()
        Dim I As Object

        For I = 1 To 100000
        Next I
    End Sub
	
	Private Sub About_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Object
		With Me
			' Centers the form on the primary screen by converting both widths to twips, halving
			' the difference and converting back; for example, a 1920-pixel screen and a 400-pixel
			' form give a left edge of about 760 pixels.
			.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Width)) / 2)
			.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Height)) / 2)
		End With
		' Stacks all eight frames of each array at one spot, with Tor1 at 400 twips from the left
		' and Ind1 at 4000 twips. Stacking them lets Timer1_Tick animate by toggling visibility
		' alone.
		For i = 0 To 7
			Tor1(i).Left = VB6.TwipsToPixelsX(400)
			Tor1(i).Top = VB6.TwipsToPixelsY(840)
			Ind1(i).Left = VB6.TwipsToPixelsX(4000)
			Ind1(i).Top = VB6.TwipsToPixelsY(840)
		Next 
		i = 0
	End Sub
	
	Private Sub Label1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label1.Click
		Dim i As Object
		Dim j As Object
		Timer1.Enabled = False
		i = VB6.PixelsToTwipsX(Label1.Left)
		j = VB6.PixelsToTwipsX(Label1.Left)
		Dim n As Object
		
		' The three loops move the label 200 twips right, 400 left and 200 right, so its net
		' movement is zero.
		For n = 1 To 200
			i = i + 1
			Label1.Left = VB6.TwipsToPixelsX(i)
		Next n
		
		For n = 1 To 400
			i = i - 1
			Label1.Left = VB6.TwipsToPixelsX(i)
		Next n
		
		For n = 1 To 200
			i = i + 1
			Label1.Left = VB6.TwipsToPixelsX(i)
		Next n
		' Restores the saved start position directly rather than relying on the loops to land back
		' on it.
		Label1.Left = VB6.TwipsToPixelsX(j)
		Timer1.Enabled = True
	End Sub
	
	Private Sub Label1_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label1.DoubleClick
		' The static counter survives between double-clicks, so clicks alternate: the first turns
		' the label magenta and swaps the two arrays' positions. The second turns it red, restores
		' the load-time layout and resets the counter.
		Static i As Integer
		Dim k As Integer
		i = i + 1
		If i = 1 Then
			Label1.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF00FF)
			For k = 0 To 7
				Ind1(k).Left = VB6.TwipsToPixelsX(400)
				Ind1(k).Top = VB6.TwipsToPixelsY(840)
				Tor1(k).Left = VB6.TwipsToPixelsX(4000)
				Tor1(k).Top = VB6.TwipsToPixelsY(840)
			Next 
		Else
			Label1.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			For k = 0 To 7
				Tor1(k).Left = VB6.TwipsToPixelsX(400)
				Tor1(k).Top = VB6.TwipsToPixelsY(840)
				Ind1(k).Left = VB6.TwipsToPixelsX(4000)
				Ind1(k).Top = VB6.TwipsToPixelsY(840)
			Next 
			i = 0
		End If
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		FrameNum = FrameNum + 1
		If FrameNum > 7 Then
			FrameNum = 0
		End If
		' Each frame case shows the current frame and hides the one before it, and frame 0 hides
		' frame 7 to close the cycle.
		If FrameNum = 0 Then
			Tor1(0).Visible = True
			Tor1(7).Visible = False
			Ind1(0).Visible = True
			Ind1(7).Visible = False
		End If
		If FrameNum = 1 Then
			Tor1(1).Visible = True
			Tor1(0).Visible = False
			Ind1(1).Visible = True
			Ind1(0).Visible = False
		End If
		If FrameNum = 2 Then
			Tor1(2).Visible = True
			Tor1(1).Visible = False
			Ind1(2).Visible = True
			Ind1(1).Visible = False
		End If
		If FrameNum = 3 Then
			Tor1(3).Visible = True
			Tor1(2).Visible = False
			Ind1(3).Visible = True
			Ind1(2).Visible = False
		End If
		
		If FrameNum = 4 Then
			Tor1(4).Visible = True
			Tor1(3).Visible = False
			Ind1(4).Visible = True
			Ind1(3).Visible = False
		End If
		If FrameNum = 5 Then
			Tor1(5).Visible = True
			Tor1(4).Visible = False
			Ind1(5).Visible = True
			Ind1(4).Visible = False
		End If
		
		If FrameNum = 6 Then
			Tor1(6).Visible = True
			Tor1(5).Visible = False
			Ind1(6).Visible = True
			Ind1(5).Visible = False
		End If
		
		If FrameNum = 7 Then
			Tor1(7).Visible = True
			Tor1(6).Visible = False
			Ind1(7).Visible = True
			Ind1(6).Visible = False
		End If
	End Sub
	
	Private Sub Timer2_Timer()
		Dim j As Integer
		j = j + 1
		If j = 18 Then
			j = 0
		End If
	End Sub
End Class
