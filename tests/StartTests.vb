''' <summary>
''' Starts the program with no input and reads back the default design: inductance mode, core
''' ZJ-42915-TC, 12 turns of gauge 16, shown in inches. It also checks that the only dialog raised
''' at start is the disclaimer.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartsWithTheDefaultDesign()
        Dim ui As Ui = Ui.Run(
            Sub(form, u)
                Assert.True(form.InductanceInput.Checked)
                Assert.Equal("ZJ-42915-TC", form.txtPN.Text)
                Assert.Equal("12", form.Turns.Text)
                Assert.Equal("16", form.WireSize.Text)
                Assert.Equal("TV-H4916-4A", form.txtHeader.Text)
                Assert.Equal("928.37", form.Inductance.Text)
                Assert.Equal("Inductance (µH)", form.IndLabel.Text)
                Assert.Equal("1.142 in.", form.OD.Text)
            End Sub)
        Assert.StartsWith("***  CORELINE Disclaimer  ***" & vbLf, ui.Seen.Single())
    End Sub
End Class
