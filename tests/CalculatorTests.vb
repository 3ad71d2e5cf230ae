Imports RF_Circuit_Assistant

' Each test types into a window as a user would, clicks its buttons and reads its result boxes.
' The expected values are worked out by hand from each window's formula.
Public Class CalculatorTests

    ''' <summary>
    ''' Tab 1 adds in series and takes reciprocals in parallel: 100 + 50 = 150, then 1/(1/150 +
    ''' 1/150) = 75.
    ''' </summary>
    <Fact>
    Public Sub SeriesAndParallelKeepARunningTotalOnEachTab()
        Using f As New CapacitorsInductorsResistors()
            f.Show()
            f.txtInput1.Text = "100"
            f.btnSeries1.PerformClick()
            f.txtInput1.Text = "50"
            f.btnSeries1.PerformClick()
            Assert.Equal("150.000", f.txtOutput1.Text)
            f.txtInput1.Text = "150"
            f.btnParallel1.PerformClick()
            Assert.Equal("75.000", f.txtOutput1.Text)

            ' Tab 2 has the opposite rules and its own total: the first press takes 10 as the
            ' total, the second gives 1/(1/10 + 1/10) = 5, and parallel adds 5 + 5 = 10.
            f.TabControl1.SelectedTab = f.TabPage2
            f.txtInput2.Text = "10"
            f.btnSeries2.PerformClick()
            f.btnSeries2.PerformClick()
            Assert.Equal("5.000", f.txtOutput2.Text)
            f.txtInput2.Text = "5"
            f.btnParallel2.PerformClick()
            Assert.Equal("10.000", f.txtOutput2.Text)

            ' Tab 3 takes reciprocals in parallel: 2 becomes the total, then 1/(1/2 + 1/2) = 1.
            f.TabControl1.SelectedTab = f.TabPage3
            f.txtInput3.Text = "2"
            f.btnSeries3.PerformClick()
            f.btnParallel3.PerformClick()
            Assert.Equal("1.000", f.txtOutput3.Text)

            ' Clear empties both the output and the total, so 4.7 starts a new sum instead of
            ' joining 75.
            f.TabControl1.SelectedTab = f.TabPage1
            f.btnClear1.PerformClick()
            Assert.Equal("", f.txtOutput1.Text)
            f.txtInput1.Text = "4.7"
            f.btnSeries1.PerformClick()
            Assert.Equal("4.700", f.txtOutput1.Text)
        End Using
    End Sub

    ''' <summary>
    ''' 100 MHz has a 300 cm wavelength; a quarter of it is 75 cm, and 75 × 0.66 = 49.5 cm.
    ''' </summary>
    <Fact>
    Public Sub CoaxGivesTheQuarterWaveStubLength()
        Using f As New Coax()
            f.Show()
            f.txtFrequency.Text = "100"
            f.txtVelocityFactor.Text = "0.66"
            f.btnCalculate.PerformClick()
            Assert.Equal("49.5", f.txtStubLength.Text)
        End Using
    End Sub

    ''' <summary>
    ''' For voltage 20·log10(10/1) = 20 dB, and for power 10·log10(1/2) = −3.010 dB, with the second
    ''' input over the first; tab 7 gives 10 × 10^(−3/10) = 5.012 and tab 8 gives 1 × 10^(6/20) =
    ''' 1.995.
    ''' </summary>
    <Fact>
    Public Sub DecibelRatiosOfVoltageAndPower()
        Using f As New Decibel()
            f.Show()
            f.txtInput1.Text = "1"
            f.txtInput2.Text = "10"
            f.btnCalculate1.PerformClick()
            Assert.Equal("20.000", f.txtOutput1.Text)
            f.TabControl1.SelectedTab = f.TabPage2
            f.txtInput3.Text = "2"
            f.txtInput4.Text = "1"
            f.btnCalculate2.PerformClick()
            Assert.Equal("-3.010", f.txtOutput2.Text)
            f.TabControl1.SelectedTab = f.TabPage7
            f.txtInput11.Text = "10"
            f.txtInput12.Text = "-3"
            f.btnCalculate7.PerformClick()
            Assert.Equal("5.012", f.txtOutput7.Text)
            f.TabControl1.SelectedTab = f.TabPage8
            f.txtInput13.Text = "1"
            f.txtInput14.Text = "6"
            f.btnCalculate8.PerformClick()
            Assert.Equal("1.995", f.txtOutput8.Text)
        End Using
    End Sub

    ''' <summary>
    ''' 10 dBm is 10 mW and 100 mW is 20 dBm; 0 dBm across 50 Ω is √(0.001 × 50) V = 223606.798 µV,
    ''' and 1 V into 50 Ω is 20 mW = 13.010 dBm.
    ''' </summary>
    <Fact>
    Public Sub DecibelConvertsBetweenDbmPowerAndMicrovolts()
        Using f As New Decibel()
            f.Show()
            f.TabControl1.SelectedTab = f.TabPage3
            f.txtInput5.Text = "10"
            f.btnCalculate3.PerformClick()
            Assert.Equal("10.000", f.txtOutput3.Text)
            f.TabControl1.SelectedTab = f.TabPage4
            f.txtInput6.Text = "100"
            f.btnCalculate4.PerformClick()
            Assert.Equal("20.000", f.txtOutput4.Text)
            f.TabControl1.SelectedTab = f.TabPage5
            f.txtInput7.Text = "0"
            f.btnCalculate5.PerformClick()
            Assert.Equal("223606.798", f.txtOutput5.Text)
            f.TabControl1.SelectedTab = f.TabPage6
            f.txtInput9.Text = "1000000"
            f.btnCalculate6.PerformClick()
            Assert.Equal("13.010", f.txtOutput6.Text)
        End Using
    End Sub

    ''' <summary>
    ''' With β = 120°, X1 = R1·sinβ/(cosβ − √(R1/R2)) = 43.30/(−1) = −43.30 Ω, X2 follows with R1
    ''' and R2 swapped, giving 173.2/(−2.5) = −69.28 Ω, and XL = √(R1·R2)·sinβ = 86.60 Ω; at 10 MHz
    ''' these are 367.55 pF, 229.72 pF and 1.378 µH.
    ''' </summary>
    <Fact>
    Public Sub ImpedanceMatchingGivesThePiNetwork()
        Using f As New ImpMatch()
            f.Show()
            f.txtR1.Text = "50"
            f.txtR2.Text = "200"
            f.txtFrequency.Text = "10"
            f.txtQCoil.Text = "100"
            f.txtPhaseAngle.Text = "120"
            f.btnCalculate.PerformClick()
            ' Q is shown rounded to 3.9 but is about 3.885: bandwidth is 10/3.885 = 2.574 MHz and
            ' efficiency is 1 − 3.885/100 = 96.1 %.
            Assert.Equal({"367.55", "229.72", "1.378", "-43.30", "-69.28", "86.60", "3.9", "2.574", "96.1", "50.00", "200.00"},
                         {f.txtC1.Text, f.txtC2.Text, f.txtL1.Text, f.txtC1R.Text, f.txtC2R.Text, f.txtL1R.Text,
                          f.txtQ.Text, f.txtBW.Text, f.txtEff.Text, f.txtRs.Text, f.txtRl.Text})
        End Using
    End Sub

    ''' <summary>
    ''' Rs = V²/(2P) = 1600/20 = 80 Ω, matched to 50 Ω by the same pi formulas; Q ≈ 3.408 gives
    ''' 14/3.408 = 4.108 MHz, 96.6 %, and a coil loss of 10 W × 3.408/100 = 0.34 W.
    ''' </summary>
    <Fact>
    Public Sub TransmitterOutputMatchingGivesThePiNetworkAndCoilLoss()
        Using f As New TXOutput()
            f.Show()
            f.txtVoltage.Text = "40"
            f.txtPower.Text = "10"
            f.txtImpedance.Text = "50"
            f.txtFrequency.Text = "14"
            f.txtQCoil.Text = "100"
            f.txtPhaseAngle.Text = "120"
            f.btnCalculate.PerformClick()
            Assert.Equal({"289.60", "338.82", "0.623", "-39.26", "-33.55", "54.77", "3.4", "4.108", "96.6", "0.34", "80.00", "50.00"},
                         {f.txtC1.Text, f.txtC2.Text, f.txtL1.Text, f.txtC1R.Text, f.txtC2R.Text, f.txtL1R.Text,
                          f.txtQ.Text, f.txtBW.Text, f.txtEff.Text, f.txtPd.Text, f.txtRs.Text, f.txtRl.Text})
        End Using
    End Sub

    ''' <summary>
    ''' 2π × 100 MHz × 1 µH = 628.32 Ω; rows run from start to end inclusive, each ending in vbCrLf.
    ''' </summary>
    <Fact>
    Public Sub InductiveReactanceListsOneRowPerStep()
        Using f As New InductiveReactance()
            f.Show()
            f.txtFrequency.Text = "100"
            f.txtStartInductance.Text = "1"
            f.txtEndInductance.Text = "3"
            f.txtInductanceStep.Text = "1"
            f.btnCalculate.PerformClick()
            Assert.Equal("1.000 uH -> 628.32 Ohms" & vbCrLf & "2.000 uH -> 1256.64 Ohms" & vbCrLf & "3.000 uH -> 1884.96 Ohms" & vbCrLf,
                         f.txtOutput.Text)
        End Using
    End Sub

    ''' <summary>
    ''' 1/(2π × 100 MHz × 10 pF) = 159.15 Ω, which halves as the capacitance doubles.
    ''' </summary>
    <Fact>
    Public Sub CapacitiveReactanceListsOneRowPerStep()
        Using f As New ReactanceCapacitance()
            f.Show()
            f.txtFrequency.Text = "100"
            f.txtStartCapacitance.Text = "10"
            f.txtEndCapacitance.Text = "20"
            f.txtCapacitanceStep.Text = "10"
            f.btnCalculate.PerformClick()
            Assert.Equal("10.00 pF -> 159.15 Ohms" & vbCrLf & "20.00 pF -> 79.58 Ohms" & vbCrLf, f.txtOutput.Text)
        End Using
    End Sub

    ''' <summary>
    ''' 1/(2π√(10 µH × 100 pF)) = 5.033 MHz, and doubling either part divides it by √2, giving 3.559
    ''' MHz.
    ''' </summary>
    <Fact>
    Public Sub ResonanceSweepsOverCapacitanceAndInductance()
        Using f As New TankCapacitance()
            f.Show()
            f.txtInductance.Text = "10"
            f.txtStartCapacitance.Text = "100"
            f.txtEndCapacitance.Text = "200"
            f.txtCapacitanceStep.Text = "100"
            f.btnCalculate.PerformClick()
            Assert.Equal("100.00 pF -> 5.033 MHz" & vbCrLf & "200.00 pF -> 3.559 MHz" & vbCrLf, f.txtOutput.Text)
        End Using
        Using f As New TankInductance()
            f.Show()
            f.txtCapacitance.Text = "100"
            f.txtStartInductance.Text = "10"
            f.txtEndInductance.Text = "20"
            f.txtInductanceStep.Text = "10"
            f.btnCalculate.PerformClick()
            Assert.Equal("10.000 uH -> 5.033 MHz" & vbCrLf & "20.000 uH -> 3.559 MHz" & vbCrLf, f.txtOutput.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Row n gives a coil length of n wire widths: 1.0 mm at one turn and 10.0 mm at ten.
    ''' </summary>
    <Fact>
    Public Sub AirCoreCoilListsInductanceAndLengthPerTurn()
        Using f As New TurnsInductanceAircore()
            f.Show()
            f.txtCoilDiameter.Text = "25.4"
            f.txtWireWidth.Text = "1"
            f.txtTurns.Text = "10"
            f.btnCalculate.PerformClick()
            Dim rows As String() = f.txtOutput.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal(10, rows.Length)
            Assert.Equal(" 1 -> 0.060 uH   Coil Length=1.0 mm", rows(0))
            Assert.Equal(" 10 -> 3.057 uH   Coil Length=10.0 mm", rows(9))
        End Using
    End Sub

    ''' <summary>
    ''' The rows match AL × N²/10000 µH: 0.010 µH at one turn and 1.000 µH at ten.
    ''' </summary>
    <Fact>
    Public Sub ToroidListsInductancePerTurnFromTheAlValue()
        Using f As New TurnsInductanceTorroid()
            f.Show()
            f.txtALValue.Text = "100"
            f.txtTurns.Text = "10"
            f.btnCalculate.PerformClick()
            Dim rows As String() = f.txtOutput.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal(10, rows.Length)
            Assert.Equal(" 1 -> 0.010 uH", rows(0))
            Assert.Equal(" 10 -> 1.000 uH", rows(9))
        End Using
    End Sub

    ''' <summary>
    ''' A 19.40 pF capacitor in series with the variable, with 6.02 pF across both, maps 5 to 50 pF
    ''' onto 10 to 20 pF: 6.02 + 19.40·5/24.40 ≈ 10 and 6.02 + 19.40·50/69.40 ≈ 20.
    ''' </summary>
    <Fact>
    Public Sub VariableCapacitorScalingGivesSeriesAndParallelCapacitors()
        Using f As New Varcap()
            f.Show()
            f.txtA.Text = "10"
            f.txtB.Text = "20"
            f.txtX.Text = "5"
            f.txtY.Text = "50"
            f.btnCalculate.PerformClick()
            Assert.Equal("19.40", f.txtSeries.Text)
            Assert.Equal("6.02", f.txtParallel.Text)
        End Using
    End Sub
End Class
