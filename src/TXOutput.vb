''' <summary>
''' Computes the capacitor and inductor values, reactances, loaded Q, bandwidth, efficiency and lost
''' power of a matching network from six entered values, and writes them to the form's output boxes.
''' If any input is out of range, the calculation stops silently and the outputs keep their previous
''' text.
''' </summary>
Public Class TXOutput

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim Voltage As Double
        Voltage = Val(txtVoltage.Text)

        ' Val returns 0 for blank or non-numeric text, so such entries end the calculation here
        ' without any message.
        If Voltage <= 0 Then
            Exit Sub
        End If

        Dim Power As Double
        Power = Val(txtPower.Text)
        If Power <= 0 Then
            Exit Sub
        End If

        Dim Rl As Double
        Rl = Val(txtImpedance.Text)
        If Rl <= 0 Then
            Exit Sub
        End If

        Dim Freq As Double
        Freq = Val(txtFrequency.Text)
        If Freq < 0.1 Or Freq > 2500 Then
            Exit Sub
        End If

        Dim Qcoil As Double
        Qcoil = Val(txtQCoil.Text)
        If Qcoil < 0.1 Then
            Exit Sub
        End If

        Dim PhaseAngle As Double
        PhaseAngle = Val(txtPhaseAngle.Text)
        ' Keeping the angle between 90 and just under 180 degrees makes Sin(Phi) positive and
        ' Cos(Phi) zero or negative. Both X1 and X2 denominators are then strictly negative, so
        ' neither is ever zero.
        If PhaseAngle < 90 Or PhaseAngle >= 180 Then
            Exit Sub
        End If

        txtRl.Text = Format(Rl, "###0.00")

        Dim ToRads As Double = 2 * Math.PI / 360
        Dim Rs As Double
        Dim Phi As Double
        ' For example, 100 V and 50 W give Rs = 10000 / 100 = 100.
        Rs = (Voltage ^ 2) / (2 * Power)
        Phi = PhaseAngle * ToRads

        Dim X1 As Double
        X1 = (Rs * Rl * Math.Sin(Phi)) / ((Rl * Math.Cos(Phi)) - Math.Sqrt(Rs * Rl))
        Dim C1 As Double
        ' X1 and X2 come out negative, so Abs gives positive capacitances here, in C2 and in
        ' NetworkQ.
        C1 = Math.Abs(1000000 / (2 * Math.PI * Freq * X1))

        Dim C2 As Double
        Dim X2 As Double
        X2 = (Rs * Rl * Math.Sin(Phi)) / ((Rs * Math.Cos(Phi)) - Math.Sqrt(Rs * Rl))
        C2 = Math.Abs(1000000 / (2 * Math.PI * Freq * X2))

        Dim XL As Double
        XL = Math.Sqrt(Rs * Rl) * Math.Sin(Phi)

        Dim L1 As Double
        L1 = XL / (2 * Math.PI * Freq)

        Dim NetworkQ As Double
        Dim QL As Double
        NetworkQ = Math.Abs(Rs / X1 + Rl / X2)
        ' Network Q and coil Q combine like resistors in parallel, so QL is always below both.
        QL = (NetworkQ * Qcoil) / (NetworkQ + Qcoil)

        Dim Bandwidth As Double
        Bandwidth = Freq / QL

        Dim Eff As Double
        ' This reduces to QL / NetworkQ; NetworkQ = 10 and Qcoil = 100 give QL 9.09 and Eff 90.9%.
        Eff = (XL / NetworkQ) / (XL / QL) * 100

        Dim Pl As Double
        ' Pl is the share of Power that the efficiency percentage does not account for.
        Pl = Power - (Power * (Eff / 100))

        txtC1.Text = Format(C1, "###0.00")
        txtC2.Text = Format(C2, "###0.00")
        txtL1.Text = Format(L1, "###0.000")
        txtBW.Text = Format(Bandwidth, "###0.000")
        txtEff.Text = Format(Eff, "###0.0")
        txtC1R.Text = Format(X1, "###0.00")
        txtC2R.Text = Format(X2, "###0.00")
        txtL1R.Text = Format(XL, "###0.00")
        txtPd.Text = Format(Pl, "###0.00")
        txtRs.Text = Format(Rs, "###0.00")
        txtQ.Text = Format(QL, "###0.0")

    End Sub
End Class
