''' <summary>
''' Sets Form1's inputs directly and reads back what it recalculates on each change, each test on
''' its own form from NewForm or FormAtCCFM160, disposed at the end. The figures trace the chain
''' from curtain area and corrected flow, through CCFM divided by eight, to each reading's CFM and
''' velocity and then the averages.
''' </summary>
Public Class CalculationTests

    <Fact>
    Public Sub DiameterAndLiftGiveTheCurtainArea()
        Using form As PDValve.Form1 = NewForm()
            form.txtValveDia.Text = "1.5"
            form.txtLift.Text = "0.4"
            ' Curtain area is π × diameter × lift: π × 1.5 × 0.4 = 1.885.
            Assert.Equal(1.885, Val(form.txtValveArea.Text))
            Assert.True(form.unsavedChanges)
        End Using
    End Sub

    <Fact>
    Public Sub RangePercentageAndCorrectionGiveTheCorrectedFlow()
        Using form As PDValve.Form1 = NewForm()
            form.txtRange.Text = "200"
            form.txtPortPercent.Text = "75"
            form.txtCorrection.Text = "10"
            Assert.Equal(160.0, Val(form.txtCCFM.Text))
            ' Each location's share is CCFM over eight: 160 / 8 = 20.
            Assert.Equal(20.0, Val(form.txtCCFMDiv8.Text))
        End Using
    End Sub

    <Fact>
    Public Sub TickingManualCCFMLocksTheFormulaAndATypedCCFMDrivesTheTable()
        Using form As PDValve.Form1 = NewForm()
            form.txtRange.Text = "200"
            form.txtPortPercent.Text = "80"
            form.txtPressure1.Text = "7"
            form.chkManualCCFM.Checked = True
            Assert.False(form.txtFlowPressure.Enabled Or form.txtPortPercent.Enabled Or form.txtRange.Enabled Or form.txtCorrection.Enabled)
            Assert.True(form.txtCCFM.Enabled)

            form.txtCCFM.Text = "240"
            Assert.Equal(30.0, Val(form.txtCCFMDiv8.Text))
            ' A reading of 7 against the flow pressure of 28 doubles the share: 30 × √(28 / 7) =
            ' 60.
            Assert.Equal(60.0, Val(form.txtCFM1.Text))

            form.chkManualCCFM.Checked = False
            Assert.True(form.txtRange.Enabled And form.txtCorrection.Enabled And Not form.txtCCFM.Enabled)
            ' Unticking returns to the formula value, so the table follows 160 again.
            Assert.Equal(160.0, Val(form.txtCCFM.Text))
            Assert.Equal(40.0, Val(form.txtCFM1.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ReadingsGiveFlowVelocityAndAverages()
        Using form As PDValve.Form1 = FormAtCCFM160()
            Assert.Equal("28", form.txtFlowPressure.Text)
            For Each reading As TextBox In {form.txtPressure1, form.txtPressure2, form.txtPressure3, form.txtPressure4, form.txtPressure5, form.txtPressure6, form.txtPressure7}
                reading.Text = "7"
            Next
            form.txtPressure8.Text = "28"
            Assert.Equal(40.0, Val(form.txtCFM1.Text))
            Assert.Equal(50.93, Val(form.txtVelocity1.Text))
            Assert.Equal(20.0, Val(form.txtCFM8.Text))
            ' (7 × 7 + 28) / 8 = 9.625, shown as 9.63; the CFMs average (7 × 40 + 20) / 8 = 37.5.
            Assert.Equal(9.63, Val(form.txtPressureAvg.Text))
            Assert.Equal(37.5, Val(form.txtCFMAvg.Text))
            Assert.Equal(37.5, Val(form.txtValidAvgCFM.Text))
            ' Share minus valid average: 20 − 37.5 = −17.5.
            Assert.Equal(-17.5, Val(form.txtValidDiff.Text))
            ' Velocity scales with CFM: 50.93 × 37.5 / 40 = 47.75.
            Assert.Equal(47.75, Val(form.txtVelocityAvg.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ABlankOrZeroReadingLeavesItsRowAlone()
        Using form As PDValve.Form1 = FormAtCCFM160()
            form.txtPressure1.Text = "7"
            ' Neither 0 nor a blank counts as a reading, so row 1 keeps the values it got from 7.
            form.txtPressure1.Text = "0"
            Assert.Equal(40.0, Val(form.txtCFM1.Text))
            form.txtPressure1.Text = ""
            Assert.Equal(50.93, Val(form.txtVelocity1.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ADualTypeShowsTheRightPortWithItsOwnAverages()
        Using form As PDValve.Form1 = FormAtCCFM160()
            ' Index 2 is Dual Intake, which relabels the locations as left-side ones and narrows
            ' the picture.
            form.cmbIntExt.SelectedIndex = 2
            Assert.Equal("Left 1", form.loclabel1.Text)
            Assert.Equal(213, form.PictureBox1.Width)
            form.txtPressure1.Text = "7"
            For Each reading As TextBox In {form.txtPressureR1, form.txtPressureR2, form.txtPressureR3, form.txtPressureR4, form.txtPressureR5, form.txtPressureR6, form.txtPressureR7, form.txtPressureR8}
                reading.Text = "28"
            Next
            Assert.Equal(28.0, Val(form.txtPressureAvgR.Text))
            Assert.Equal(20.0, Val(form.txtCFMAvgR.Text))
            Assert.Equal(0.0, Val(form.txtValidDiffR.Text))
            ' The valid average still divides by eight with only one reading: 40 / 8 = 5, and 20 −
            ' 5 = 15.
            Assert.Equal(5.0, Val(form.txtValidAvgCFM.Text))
            Assert.Equal(15.0, Val(form.txtValidDiff.Text))

            form.cmbIntExt.SelectedIndex = 1
            Assert.Equal("Location 1", form.loclabel1.Text)
        End Using
    End Sub

End Class
