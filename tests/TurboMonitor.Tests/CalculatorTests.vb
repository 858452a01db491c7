' The Turbine tab's bearing and blade-pass frequency calculator, driven by typing into its boxes.
Public Class CalculatorTests

    <Fact>
    Sub TypedValuesGiveTheBearingAndBladePassFrequencies()
        Using form = OpenForm()
            ' With RPM 60000 the shaft turns at 1000 Hz. Rotor balance, mechanical looseness and
            ' the two blade passes are 1×, 2×, 7× and 19× that. With ball/pitch 1/4 at 0°, the
            ' cage is 0.5·1000·(1−0.25) = 375 and the outer race is 8·375 = 3000. The inner race
            ' is 0.5·8·1000·1.25 = 5000, and ball spin is 4·1000·(1−1/16) = 3750.
            form.NumBalls.Text = "8"
            form.BallDia.Text = "1"
            form.PitchDia.Text = "4"
            form.ContAng.Text = "0"
            form.CompBlades.Text = "7"
            form.TurbineBlades.Text = "19"
            form.RPM.Text = "60000"

            Assert.Equal("1000.00", form.TestFreq.Text)
            Assert.Equal("1000.00", form.RotorBalance.Text)
            Assert.Equal("2000.00", form.MechLoose.Text)
            Assert.Equal("7000.00", form.CompBladepass.Text)
            Assert.Equal("19000.00", form.TurbineBladepass.Text)
            Assert.Equal("3000.00", form.Ford.Text)
            Assert.Equal("5000.00", form.Fird.Text)
            Assert.Equal("3750.00", form.Fbd.Text)
            Assert.Equal("375.00", form.Fc.Text)
        End Using
    End Sub

    <Fact>
    Sub AnEmptyDiameterGivesDoubleArithmeticTextNotAnException()
        Using form = OpenForm()
            form.RPM.Text = "60000"
            form.PitchDia.Text = ""
            ' The expected values rebuild the same double arithmetic, with the untouched boxes at
            ' 8 balls, 3.968 ball diameter and 20°. Dividing by the zero pitch gives −∞ for the
            ' outer race, and 0 × −∞ gives NaN for ball spin; both are formatted as text rather
            ' than thrown.
            Assert.Equal((0.5 * 8 * 1000 * (1 - 3.968 / 0.0 * Math.Cos(20 * Math.PI / 180))).ToString("#0.#0"), form.Ford.Text)
            Assert.Equal((0.0 / 3.968 * 1000 * (1 - 3.968 / 0.0 * 3.968 / 0.0 * Math.Cos(20 * Math.PI / 180) ^ 2)).ToString("#0.#0"), form.Fbd.Text)
        End Using
    End Sub

End Class
