Public Class ImpMatch

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim Rs, Rl, Phi As Double                                       'Phi = phase shift
        Dim Phi_rad As Double                                           'Phi_rad = phase shift in radians
        Dim XC1, XC2, XL1, C1_PF, C2_PF, L1_UH As Double                'Component values
        Dim Q, loadQ, networkQ, Freq As Double
        Dim Conv As Double
        Const pi As Double = Math.PI

        'Input value validations
        Rs = Val(txtR1.Text)
        ' Val gives 0 for empty or non-numeric text, so bad input exits here and the earlier
        ' results stay shown.
        If Rs <= 0 Then Exit Sub

        Rl = Val(txtR2.Text)
        If Rl <= 0 Then Exit Sub

        Freq = Val(txtFrequency.Text)
        If Freq < 0.1 Or Freq > 2500 Then Exit Sub

        Q = Val(txtQCoil.Text)
        If Q < 0.1 Then Exit Sub

        Phi = Val(txtPhaseAngle.Text)
        If Phi < 90 Or Phi >= 180 Then Exit Sub

        'Convert Rl (R2) results to be shown
        txtRl.Text = Format(Rl, "###0.00")

        'Convert angle to radians, compute C1, C2, L1
        Conv = pi / 180                                                 '* [deg->rad conversion factor = pi/180]
        Phi_rad = Phi * Conv
        ' Phi is limited to 90..180, so Cos is zero or negative and the denominator stays below
        ' zero. For example, Rs=Rl=50 and Phi=90 give XC1=-50 and XL1=50.
        XC1 = (Rs * Rl * Math.Sin(Phi_rad)) / (Rl * Math.Cos(Phi_rad) - Math.Sqrt(Rs * Rl))
        ' Abs drops the negative sign. With Freq in MHz, 1000000/(2*pi*MHz*Ohms) gives pF, so 10
        ' MHz and -50 Ohms give 318.31 pF.
        C1_PF = Math.Abs(1000000 / ((2 * pi) * Freq * XC1))

        XC2 = (Rs * Rl * Math.Sin(Phi_rad)) / (Rs * Math.Cos(Phi_rad) - Math.Sqrt(Rs * Rl))
        C2_PF = Math.Abs(1000000 / ((2 * pi) * Freq * XC2))

        XL1 = Math.Sqrt(Rs * Rl) * Math.Sin(Phi_rad)
        L1_UH = XL1 / ((2 * pi) * Freq)

        'Used to compute the loaded Q
        networkQ = Math.Abs((Rs / XC1) + (Rl / XC2))
        ' With networkQ=2 and Q=100, loadQ = 200/102 = 1.96.
        loadQ = (networkQ * Q) / (networkQ + Q)

        'Compute the bandwidth
        Dim BW As Double
        ' Bandwidth is the frequency over the loaded Q, so 10 MHz / 1.96 gives 5.1 MHz.
        BW = Freq / loadQ

        'Compute the filter efficiency
        Dim CF As Double        'Conversion factor
        Dim eff As Double
        ' XL1 cancels, so CF = loadQ/networkQ = Q/(networkQ+Q); Q=100 and networkQ=2 give 98.0%.
        CF = (XL1 / networkQ) / (XL1 / loadQ)
        eff = CF * 100

        'Compute the output power
        Dim Pin, Pout As Double

        Pout = Pin - (Pin * (eff / 100))                                'Compute the output power

        'Display results
        txtC1.Text = Format(C1_PF, "###0.00")                           'Convert C1 results to be shown
        txtC2.Text = Format(C2_PF, "###0.00")                           'Convert C2 results to be shown
        txtL1.Text = Format(L1_UH, "###0.000")                          'Convert L1 results to be shown
        txtBW.Text = Format(BW, "###0.000")                             'Convert Bandwidth results to be shown
        txtEff.Text = Format(eff, "###0.0")                             'Convert Efficiency results to be shown
        txtC1R.Text = Format(XC1, "###0.00")                            'Convert C1 reactance results to be shown
        txtC2R.Text = Format(XC2, "###0.00")                            'Convert C2 reactance results to be shown
        txtL1R.Text = Format(XL1, "###0.00")                            'Convert L1 reactance results to be shown
        txtRs.Text = Format(Rs, "###0.00")                              'Convert Rs (R1) results to be shown
        txtQ.Text = Format(loadQ, "###0.0")                             'Convert Q results to be shown
    End Sub

End Class
