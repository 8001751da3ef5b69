''' <summary>
''' The Calculate button, also run by a change of mode, material or unit. Expected values are worked
''' from the code's formulas for the inputs given.
''' </summary>
Public Class CalculateTests
    ''' <summary>
    ''' Voltage mode enables the second input, which holds the cutoff frequency. The 62800 in the
    ''' trace below is 6.28 × 10000, that default cutoff.
    ''' </summary>
    <Fact>
    Public Sub VoltageModeHoldsImpedanceToAtLeast50Ohms()
        Ui.Run(
            Sub(f, u)
                ' Checking the radio runs Calculate by itself, so the assertions that follow need
                ' no click.
                f.VoltageInput.Checked = True
                Assert.Equal({"Voltage (Vrms)", "117", "10000"}, {f.lblMainInput.Text, f.MainInput.Text, f.SecondInput.Text})
                Assert.True(f.SecondInput.Enabled)
                ' 117 V / 5 A is 23.4 ohms, held to 50: LI = 50 * 5 * 1000 / 62800 = 3.98, AP = 0.944.
                Assert.Equal({"ZJ-42908-TC", "0.944", "16", "811.52", "4592 Hz", "TV-H3813-4A"},
                             {f.txtPN.Text, f.AreaProduct.Text, f.Turns.Text, f.Inductance.Text, f.FrequencyOutput.Text, f.txtHeader.Text})
                ' 1000 V / 5 A is 200 ohms: LI = 15.92, AP = 5.715.
                f.MainInput.Text = "1000"
                ' The new voltage is read only when Calculate runs, so the click is needed before
                ' the 1000 V outputs are checked.
                f.CalculateButton.PerformClick()
                ' Unlike the 811.52 read earlier, this 3.28 is in millihenries, so the label is
                ' asserted along with the value.
                Assert.Equal({"ZJ-43825-TC", "5.715", "14", "Inductance (mH)", "3.28", "9712 Hz"},
                             {f.txtPN.Text, f.AreaProduct.Text, f.Turns.Text, f.IndLabel.Text, f.Inductance.Text, f.FrequencyOutput.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub ImpedanceAndInductanceModesFillTheirDefaults()
        Ui.Run(
            Sub(f, u)
                ' The label text is matched exactly as the form spells it.
                f.ImpedanceInput.Checked = True
                Assert.Equal({"Impendance (Ohms)", "50", "10000"}, {f.lblMainInput.Text, f.MainInput.Text, f.SecondInput.Text})
                Assert.True(f.SecondInput.Enabled)
                ' V = Z * I = 250, so the cutoff is 1000 * 250 / (6.28 * 0.81152 * 5) = 9811 Hz.
                Assert.Equal({"ZJ-42908-TC", "16", "16", "811.52", "9811 Hz", "22.7 in.", "0.0076 Ohm", "8.8", "3.14"},
                             {f.txtPN.Text, f.Turns.Text, f.WireSize.Text, f.Inductance.Text, f.FrequencyOutput.Text, f.WireLength.Text, f.DCres.Text, f.txtTrise.Text, f.txtDiffL.Text})
                f.InductanceInput.Checked = True
                Assert.Equal({"Inductance (mH)", "1"}, {f.lblMainInput.Text, f.MainInput.Text})
                Assert.False(f.SecondInput.Enabled)
                Assert.Equal({"ZJ-42915-TC", "12"}, {f.txtPN.Text, f.Turns.Text})
            End Sub)
    End Sub

    ''' <summary>
    ''' The material radio sets three things: the letter after Z in the part number (J, F, W), the
    ''' permeability used for the area product, and the AL column read for the chosen core.
    ''' </summary>
    <Fact>
    Public Sub MaterialSetsPermeabilityAlColumnAndLetter()
        Ui.Run(
            Sub(f, u)
                f.ImpedanceInput.Checked = True
                f.Fmat.Checked = True
                ' Permeability 3000 gives AP 1.833; the F column (row 5) of core 15 holds 3868.
                Assert.Equal({"ZF-42915-TC", "1.833", "3868", "14", "758.13", "4.96"},
                             {f.txtPN.Text, f.AreaProduct.Text, f.AL.Text, f.Turns.Text, f.Inductance.Text, f.txtDiffL.Text})
                ' The higher permeability shrinks the area product from 1.833 to 0.384, so a
                ' smaller core, number 11, is picked.
                f.Wmat.Checked = True
                ' Permeability 10000 gives AP 0.384; the W column (row 7) of core 11 holds 7400.
                Assert.Equal({"ZW-42207-TC", "0.384", "7400", "10", "740", "1.46"},
                             {f.txtPN.Text, f.AreaProduct.Text, f.AL.Text, f.Turns.Text, f.Inductance.Text, f.txtDiffL.Text})
            End Sub)
    End Sub

    ''' <summary>
    ''' Lengths convert at 25.4 mm per inch: 1.142 in. × 25.4 = 29.0 mm. The wire length converts at
    ''' 2.54 cm per inch: 27 in. × 2.54 = 68.6 cm.
    ''' </summary>
    <Fact>
    Public Sub MetricShowsMillimetresAndCentimetres()
        Ui.Run(
            Sub(f, u)
                f.Metric.Checked = True
                ' The temperature rise is the same as in inches.
                Assert.Equal({"29.0 mm", "19.0 mm", "15.2 mm", "32.5 mm", "15.5 mm", "18.8 mm", "68.6 cm", "ZJ-42915-TC", "8.3"},
                             {f.OD.Text, f.ID.Text, f.HT.Text, f.txtWoundOD.Text, f.txtWoundID.Text, f.txtWoundHt.Text, f.WireLength.Text, f.txtPN.Text, f.txtTrise.Text})
                f.English.Checked = True
                Assert.Equal({"1.142 in.", "0.748 in.", "0.600 in.", "1.280 in.", "0.610 in.", "0.738 in.", "27 in."},
                             {f.OD.Text, f.ID.Text, f.HT.Text, f.txtWoundOD.Text, f.txtWoundID.Text, f.txtWoundHt.Text, f.WireLength.Text})
            End Sub)
    End Sub

    ''' <summary>
    ''' Raising the current to 10 A raises LI, and so the area product, past the largest single
    ''' core.
    ''' </summary>
    <Fact>
    Public Sub LargeRequirementsStackCoresThenAreRefused()
        Dim ui As Ui = Ui.Run(
            Sub(f, u)
                f.Current.Text = "10"
                ' AP 62.2, 109.9 and 160.0: two, three and four of the largest core.
                For Each c In {({"10", "(2x) ZJ-48613-TC", "30", "9.94"}), ({"15.5", "(3x) ZJ-48613-TC", "31", "15.91"}), ({"20.7", "(4x) ZJ-48613-TC", "31", "21.22"})}
                    f.MainInput.Text = c(0)
                    f.CalculateButton.PerformClick()
                    Assert.Equal({c(1), c(2), c(3)}, {f.txtPN.Text, f.Turns.Text, f.Inductance.Text})
                Next
                ' OD still reads one core's outside diameter while four are stacked.
                Assert.Equal("3.375 in.", f.OD.Text)
                ' 50 mH needs more than four cores, so the outputs are blanked or set to N/A.
                f.MainInput.Text = "50"
                f.CalculateButton.PerformClick()
                Assert.Equal({"Too Large", "", "N/A", "", "", "N/A", "N/A", ""},
                             {f.txtPN.Text, f.OD.Text, f.Inductance.Text, f.Turns.Text, f.WireSize.Text, f.FrequencyOutput.Text, f.txtHeader.Text, f.txtTrise.Text})
            End Sub)
        ' The warning is the last dialog answered during the run.
        Assert.StartsWith("Warning" & vbLf & "Filter requirements too large", ui.Seen.Last())
    End Sub

    <Fact>
    Public Sub TooMuchCurrentForOneWireWarnsAndTakesAwg1()
        Dim ui As Ui = Ui.Run(
            Sub(f, u)
                ' 1.889 * 5 / 10 = 0.94, so -4.31 * ln(0.94) = 0.25 rounds to gauge 0.
                f.MainInput.Text = "0.01"
                ' txtCD is the divisor in the gauge formula. Raising it to 10 makes the gauge
                ' computed from the formula round to 0, and 1 is shown instead.
                f.txtCD.Text = "10"
                f.CalculateButton.PerformClick()
                Assert.Equal({"ZJ-42207-TC", "1", "2"}, {f.txtPN.Text, f.WireSize.Text, f.Turns.Text})
            End Sub)
        Assert.StartsWith("Warning" & vbLf & "Too much current is required,", ui.Seen.Last())
    End Sub

    ''' <summary>
    ''' The empty inductance and the negative current are each prompted for in turn.
    ''' </summary>
    <Fact>
    Public Sub BadInputsArePromptedForUntilTheyAreNumbers()
        Dim ui As Ui = Ui.Run(
            Sub(f, u)
                f.MainInput.Text = ""
                f.Current.Text = "-3"
                ' The answers are used in the order the prompts open. "x" is refused, so 2 fills
                ' the inductance. Cancel on the current prompt asks again, and 4 is taken.
                u.Answer("x")
                u.Answer("2")
                u.Answer(Nothing, "Cancel")
                u.Answer("4")
                f.CalculateButton.PerformClick()
                Assert.Equal({"2", "4"}, {f.MainInput.Text, f.Current.Text})
                ' LI = 2 * 4 = 8 gives AP 2.337 and core 16; 2.003 mH from 21 turns.
                Assert.Equal({"ZJ-43610-TC", "2.337", "21", "2", "17"},
                             {f.txtPN.Text, f.AreaProduct.Text, f.Turns.Text, f.Inductance.Text, f.WireSize.Text})
            End Sub)
        ' Seen(0) is the disclaimer, so it is skipped. From each prompt, only the first line of
        ' the message after the title is kept.
        Assert.Equal({"Inductance field requires a numeric entry.", "Inductance field requires a numeric entry.", "Current field requires a numeric entry greater than zero.", "Current field requires a numeric entry greater than zero."},
                     ui.Seen.Skip(1).Select(Function(s) s.Split(vbLf(0))(1).Split(vbCr(0))(0)).ToArray())
    End Sub
End Class
