Imports RF_Circuit_Assistant

' The rules and error paths that the calculator windows rest on, driven through each window.
Public Class InputRuleTests

    ''' <summary>
    ''' A press whose input is blank or not a number leaves the result of the earlier press in
    ''' place; each block below first gets a good result, then breaks one input.
    ''' </summary>
    <Fact>
    Public Sub BlankOrNonNumericInputLeavesTheEarlierResult()
        Using f As New Coax()
            f.Show()
            f.txtFrequency.Text = "100"
            f.txtVelocityFactor.Text = "0.66"
            f.btnCalculate.PerformClick()
            f.txtFrequency.Text = ""
            f.btnCalculate.PerformClick()
            Assert.Equal("49.5", f.txtStubLength.Text)
        End Using
        ' The voltage ratio stays 20.000 after "ten" replaces 10.
        Using f As New Decibel()
            f.Show()
            f.txtInput1.Text = "1"
            f.txtInput2.Text = "10"
            f.btnCalculate1.PerformClick()
            f.txtInput2.Text = "ten"
            f.btnCalculate1.PerformClick()
            Assert.Equal("20.000", f.txtOutput1.Text)
        End Using
        ' With only R1 and frequency set, C1 is 318.31 pF, which is 50 Ω of reactance at 10 MHz,
        ' and it survives the rejected "fifty".
        Using f As New ImpMatch()
            f.Show()
            f.txtR1.Text = "50"
            f.txtFrequency.Text = "10"
            f.btnCalculate.PerformClick()
            f.txtR1.Text = "fifty"
            f.btnCalculate.PerformClick()
            Assert.Equal("318.31", f.txtC1.Text)
        End Using
        ' Rs = 12²/(2 × 1) = 72 Ω survives the blanked power.
        Using f As New TXOutput()
            f.Show()
            f.txtVoltage.Text = "12"
            f.txtPower.Text = "1"
            f.txtFrequency.Text = "10"
            f.btnCalculate.PerformClick()
            f.txtPower.Text = ""
            f.btnCalculate.PerformClick()
            Assert.Equal("72.00", f.txtRs.Text)
        End Using
        ' With end and step left blank, the list holds just the start row.
        Using f As New InductiveReactance()
            f.Show()
            f.txtFrequency.Text = "100"
            f.txtStartInductance.Text = "1"
            f.btnCalculate.PerformClick()
            f.txtFrequency.Text = "x"
            f.btnCalculate.PerformClick()
            Assert.Equal("1.000 uH -> 628.32 Ohms" & vbCrLf, f.txtOutput.Text)
        End Using
        ' The one-turn row stays as it was, so the rejected turn count neither appends rows nor
        ' clears them.
        Using f As New TurnsInductanceAircore()
            f.Show()
            f.txtCoilDiameter.Text = "25.4"
            f.txtWireWidth.Text = "1"
            f.txtTurns.Text = "1"
            f.btnCalculate.PerformClick()
            f.txtTurns.Text = "ten"
            f.btnCalculate.PerformClick()
            Assert.Equal(" 1 -> 0.060 uH   Coil Length=1.0 mm" & vbCrLf, f.txtOutput.Text)
        End Using
        Using f As New TurnsInductanceTorroid()
            f.Show()
            f.txtALValue.Text = "100"
            f.txtTurns.Text = "1"
            f.btnCalculate.PerformClick()
            f.txtTurns.Text = ""
            f.btnCalculate.PerformClick()
            Assert.Equal(" 1 -> 0.010 uH" & vbCrLf, f.txtOutput.Text)
        End Using
    End Sub

    ''' <summary>
    ''' A zero or blank step, or an end below the start, yields a single row at the start value
    ''' rather than an empty list.
    ''' </summary>
    <Fact>
    Public Sub ZeroStepOrReversedRangeGivesOneRowAtTheStartValue()
        Using f As New InductiveReactance()
            f.Show()
            f.txtFrequency.Text = "100"
            f.txtStartInductance.Text = "2"
            f.txtEndInductance.Text = "5"
            f.txtInductanceStep.Text = "0"
            f.btnCalculate.PerformClick()
            Assert.Equal("2.000 uH -> 1256.64 Ohms" & vbCrLf, f.txtOutput.Text)
        End Using
        Using f As New ReactanceCapacitance()
            f.Show()
            f.txtFrequency.Text = "100"
            f.txtStartCapacitance.Text = "10"
            f.txtEndCapacitance.Text = "5"
            f.txtCapacitanceStep.Text = "1"
            f.btnCalculate.PerformClick()
            Assert.Equal("10.00 pF -> 159.15 Ohms" & vbCrLf, f.txtOutput.Text)
        End Using
        ' A blank step is handled like a zero step.
        Using f As New TankCapacitance()
            f.Show()
            f.txtInductance.Text = "10"
            f.txtStartCapacitance.Text = "100"
            f.txtEndCapacitance.Text = "300"
            f.txtCapacitanceStep.Text = ""
            f.btnCalculate.PerformClick()
            Assert.Equal("100.00 pF -> 5.033 MHz" & vbCrLf, f.txtOutput.Text)
        End Using
        ' An end of 1 below a start of 10 stops after the first row.
        Using f As New TankInductance()
            f.Show()
            f.txtCapacitance.Text = "100"
            f.txtStartInductance.Text = "10"
            f.txtEndInductance.Text = "1"
            f.txtInductanceStep.Text = "1"
            f.btnCalculate.PerformClick()
            Assert.Equal("10.000 uH -> 5.033 MHz" & vbCrLf, f.txtOutput.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReciprocalButtonsTakeTheFirstValueAsTotalAndSkipZeroOrNegative()
        ' The first value on any button becomes the total as it stands, even on a reciprocal
        ' button; later values are combined only when above zero, so −5, 0 and blank change
        ' nothing.
        Using f As New CapacitorsInductorsResistors()
            f.Show()
            f.txtInput1.Text = "100"
            f.btnParallel1.PerformClick()
            Assert.Equal("100.000", f.txtOutput1.Text)
            f.txtInput1.Text = "-5"
            f.btnParallel1.PerformClick()
            Assert.Equal("100.000", f.txtOutput1.Text)

            f.TabControl1.SelectedTab = f.TabPage2
            f.txtInput2.Text = "10"
            f.btnSeries2.PerformClick()
            f.txtInput2.Text = "0"
            f.btnSeries2.PerformClick()
            Assert.Equal("10.000", f.txtOutput2.Text)

            f.TabControl1.SelectedTab = f.TabPage3
            f.txtInput3.Text = "3"
            f.btnSeries3.PerformClick()
            ' Clear resets tab 3, so 8 becomes the first value instead of being combined with 3.
            f.btnClear3.PerformClick()
            f.txtInput3.Text = "8"
            f.btnParallel3.PerformClick()
            Assert.Equal("8.000", f.txtOutput3.Text)
            f.txtInput3.Text = ""
            f.btnParallel3.PerformClick()
            Assert.Equal("8.000", f.txtOutput3.Text)
        End Using
    End Sub

    ''' <summary>
    ''' −30 dBm is 0.001 mW, which three fixed decimals would show as 0.000, so it appears as
    ''' 1.000E-03.
    ''' </summary>
    <Fact>
    Public Sub DecibelShowsSmallPowersInExponentForm()
        Using f As New Decibel()
            f.Show()
            f.TabControl1.SelectedTab = f.TabPage3
            f.txtInput5.Text = "-30"
            f.btnCalculate3.PerformClick()
            Assert.Equal("1.000E-03", f.txtOutput3.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Varcap, unlike the other windows, blanks both answers when it rejects input instead of
    ''' keeping the last ones.
    ''' </summary>
    <Fact>
    Public Sub VarcapBlanksItsAnswersWhenTheInputIsRejected()
        Using f As New Varcap()
            f.Show()
            f.txtA.Text = "10"
            f.txtB.Text = "20"
            f.txtX.Text = "5"
            f.txtY.Text = "50"
            f.btnCalculate.PerformClick()
            ' 5 to 12 pF spans 7 pF, less than the 10 pF span of 10 to 20 pF, and a series
            ' capacitor can only narrow a span.
            f.txtY.Text = "12"
            f.btnCalculate.PerformClick()
            Assert.Equal("", f.txtSeries.Text)
            Assert.Equal("", f.txtParallel.Text)
            f.txtY.Text = "50"
            ' A blank X is rejected in the same way.
            f.txtX.Text = ""
            f.btnCalculate.PerformClick()
            Assert.Equal("", f.txtSeries.Text)
            Assert.Equal("", f.txtParallel.Text)
            ' 1 to 5 pF against 5 to 50 pF needs a negative parallel capacitor.
            f.txtA.Text = "1"
            f.txtB.Text = "5"
            f.txtX.Text = "5"
            f.btnCalculate.PerformClick()
            Assert.Equal("", f.txtSeries.Text)
            Assert.Equal("", f.txtParallel.Text)
        End Using
    End Sub
End Class
