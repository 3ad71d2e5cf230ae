''' <summary>
''' Converts between voltage ratios, power ratios, dBm, milliwatts and microvolts across a load.
''' Each conversion has its own Calculate button that reads one or two input boxes and writes one
''' output box. Inputs are parsed with Val, so non-numeric text reads as zero. Most handlers return
''' early on non-positive input, which leaves the previous output unchanged. Load clears every box
''' and presets both resistance inputs to 50, and the handlers share no state, so they can be
''' clicked in any order.
''' </summary>
Public Class Decibel

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub
    Private Sub Decibel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtInput1.Text = ""
        txtInput2.Text = ""
        txtInput3.Text = ""
        txtInput4.Text = ""
        txtInput5.Text = ""
        txtInput6.Text = ""
        txtInput7.Text = ""
        ' 50 is the default load resistance that btnCalculate5 reads as Ohms; txtInput10 gives the
        ' same default to btnCalculate6.
        txtInput8.Text = "50"
        txtInput9.Text = ""
        txtInput10.Text = "50"
        txtInput11.Text = ""
        txtInput12.Text = ""
        txtInput13.Text = ""
        txtInput14.Text = ""
        txtOutput1.Text = ""
        txtOutput2.Text = ""
        txtOutput3.Text = ""
        txtOutput4.Text = ""
        txtOutput5.Text = ""
        txtOutput6.Text = ""
        txtOutput7.Text = ""
        txtOutput8.Text = ""

    End Sub

    Private Sub btnCalculate1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate1.Click

        Dim Volt1 As Double
        Dim Volt2 As Double

        Volt1 = Val(txtInput1.Text)
        Volt2 = Val(txtInput2.Text)
        If ((Volt1 <= 0) Or (Volt2 <= 0)) Then
            Exit Sub
        End If

        ' Voltage is an amplitude, so the ratio uses 20·log10: Volt1 = 1 and Volt2 = 10 give
        ' 20.000 dB.
        txtOutput1.Text = Format((20 * Math.Log10(Volt2 / Volt1)), "###0.000")

    End Sub

    Private Sub btnCalculate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate2.Click

        Dim Power1 As Double
        Dim Power2 As Double

        Power1 = Val(txtInput3.Text)
        Power2 = Val(txtInput4.Text)
        If ((Power1 <= 0) Or (Power2 <= 0)) Then
            Exit Sub
        End If

        ' Power ratios use 10·log10: Power1 = 1 and Power2 = 10 give 10.000 dB.
        txtOutput2.Text = Format((10 * Math.Log10(Power2 / Power1)), "###0.000")

    End Sub

    Private Sub btnCalculate3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate3.Click

        Dim dBm As Double
        Dim Pmw As Double

        dBm = Val(txtInput5.Text)
        Pmw = 10 ^ (dBm / 10)

        ' Values under 0.01 mW would round to 0.000 in fixed format, so scientific notation keeps
        ' them visible: -30 dBm gives 1.000E-03.
        If (Pmw < 0.01) Then
            txtOutput3.Text = Format(Pmw, "0.000E+00")
        Else
            txtOutput3.Text = Format(Pmw, "###0.000")
        End If

    End Sub

    Private Sub btnCalculate4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate4.Click

        Dim dBm As Double
        Dim Pmw As Double

        Pmw = Val(txtInput6.Text)
        If (Pmw <= 0) Then
            Exit Sub
        End If

        dBm = 10 * Math.Log10(Pmw)

        ' Nonzero results this small would also show as 0.000; an exact 0 (Pmw = 1) still prints
        ' in fixed format.
        If (dBm <> 0 And Math.Abs(dBm) < 0.01) Then
            txtOutput4.Text = Format(dBm, "0.000E+00")
        Else
            txtOutput4.Text = Format(dBm, "###0.000")
        End If

    End Sub

    Private Sub btnCalculate5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate5.Click

        Dim dBm As Double
        Dim Ohms As Double
        Dim uVeff As Double

        dBm = Val(txtInput7.Text)
        Ohms = Val(txtInput8.Text)
        If (Ohms <= 0) Then
            Exit Sub
        End If

        ' Computes V = sqrt(P·R) in microvolts; adding 30 to dBm and multiplying by 1e6 together
        ' supply the 1e12 scale. For example, 0 dBm at 50 Ω gives 223606.798.
        uVeff = Math.Sqrt((10 ^ ((dBm + 30) / 10)) * 1000000 * Ohms)

        txtOutput5.Text = Format(uVeff, "###0.000")

    End Sub

    Private Sub btnCalculate6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate6.Click

        Dim dBm As Double
        Dim Ohms As Double
        Dim uVeff As Double
        Dim Pw As Double

        uVeff = Val(txtInput9.Text)
        Ohms = Val(txtInput10.Text)
        If ((uVeff <= 0) Or (Ohms <= 0)) Then
            Exit Sub
        End If

        ' Microvolts are converted to volts, and P = V²/R gives watts; adding 30 turns dBW into
        ' dBm. So 223606.798 µV at 50 Ω gives 0.000 dBm.
        Pw = (uVeff * 0.000001) ^ 2 / Ohms
        dBm = (10 * Math.Log10(Pw)) + 30

        txtOutput6.Text = Format(dBm, "###0.000")

    End Sub

    Private Sub btnCalculate7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate7.Click

        Dim Power1 As Double
        Dim dB As Double
        Dim Power2 As Double

        Power1 = Val(txtInput11.Text)
        dB = Val(txtInput12.Text)
        If (Power1 <= 0) Then
            Exit Sub
        End If

        ' Applies a dB gain, which may be negative, to a power: 10 with 3 dB gives 19.953.
        Power2 = Power1 * (10 ^ (dB / 10))

        txtOutput7.Text = Format(Power2, "###0.000")

    End Sub

    Private Sub btnCalculate8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate8.Click

        Dim Volt1 As Double
        Dim dB As Double
        Dim Volt2 As Double

        Volt1 = Val(txtInput13.Text)
        dB = Val(txtInput14.Text)
        If (Volt1 <= 0) Then
            Exit Sub
        End If

        ' Voltage gain uses dB/20: 1 with 20 dB gives 10.000.
        Volt2 = Volt1 * (10 ^ (dB / 20))

        txtOutput8.Text = Format(Volt2, "###0.000")

    End Sub

End Class
