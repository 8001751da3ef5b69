''' <summary>Select Core from List: the list of cores, and the design on the one picked.</summary>
Public Class SelectCoreTests
    Private Shared Function Outputs(ByVal f As Global.Cmf.CMFform) As String()
        Return {f.txtPN.Text, f.Turns.Text, f.WireSize.Text, f.WireLength.Text, f.DCres.Text, f.txtWoundOD.Text, f.txtHeader.Text, f.txtTrise.Text, f.txtDiffL.Text, f.FrequencyOutput.Text}
    End Function

    <Fact>
    Public Sub PickingACoreDesignsOnItAsCalculateDoes()
        Ui.Run(
            Sub(f, u)
                Dim calculated As String() = Outputs(f)
                ' In Inductance mode the cutoff is where 50 ohms meets the inductance: 50000 / (6.28 * 0.92837).
                Assert.Equal({"ZJ-42915-TC", "12", "16", "8.3", "8576 Hz"}, {calculated(0), calculated(1), calculated(2), calculated(7), calculated(9)})
                f.cmdSelCore.PerformClick()
                Assert.Equal(26, f.lstCores.Items.Count)
                Assert.Equal("ZJ-41003-TC (OD = 0.375)", f.lstCores.Items(0))
                f.lstCores.SelectedIndex = 25
                Assert.False(f.lstCores.Visible)
                Assert.Equal({"ZJ-48613-TC", "3.375 in.", "2.187 in.", "5520"}, {f.txtPN.Text, f.OD.Text, f.ID.Text, f.AL.Text})
                ' Core 15 is the one Calculate chose: the same turns and wire give the same rise.
                f.cmdSelCore.PerformClick()
                f.lstCores.SelectedIndex = 14
                Assert.Equal(calculated, Outputs(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub ASmallCoreTakesThinnerWireThatFitsItsInside()
        Dim ui As Ui = Ui.Run(
            Sub(f, u)
                f.cmdSelCore.PerformClick()
                ' 21 turns of gauge 16 won't fit 150 degrees of the 0.187 in. inside: gauge 32 does.
                f.lstCores.SelectedIndex = 0
                Assert.Equal({"ZJ-41003-TC", "21", "32", "829.5"}, {f.txtPN.Text, f.Turns.Text, f.WireSize.Text, f.txtTrise.Text})
                Assert.Equal(2, u.Seen.Count)
                ' 12 turns of gauge 16 fit core 15: no warning.
                f.cmdSelCore.PerformClick()
                f.lstCores.SelectedIndex = 14
                Assert.Equal({"ZJ-42915-TC", "12", "16"}, {f.txtPN.Text, f.Turns.Text, f.WireSize.Text})
            End Sub)
        Assert.Equal(2, ui.Seen.Count)
        Assert.Equal("Core ID Too Small" & vbLf & "Required wire size is too large for selected core." & vbCr & "Actual wire size will be AWG #32" & vbCr & "Current Density is actually 12748 A/sq cm", ui.Seen(1))
    End Sub

    <Fact>
    Public Sub TheOpenListTakesTheNewMaterialLetter()
        Ui.Run(
            Sub(f, u)
                f.cmdSelCore.PerformClick()
                f.Fmat.Checked = True
                Assert.True(f.lstCores.Visible)
                Assert.Equal("ZF-41003-TC (OD = 0.375)", f.lstCores.Items(0))
                Assert.Equal("ZJ-42915-TC", f.txtPN.Text)
                f.lstCores.SelectedIndex = 14
                Assert.Equal({"ZF-42915-TC", "3868"}, {f.txtPN.Text, f.AL.Text})
            End Sub)
    End Sub
End Class
