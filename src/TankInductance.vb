''' <summary>
''' Lists tank resonance over an inductance sweep at fixed capacitance.
''' </summary>
Public Class TankInductance

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        ' Val gives 0 for blank or non-numeric text, so bad entries fall into the checks below.
        Dim Capacitance As Double = Val(txtCapacitance.Text)
        Dim StartInductance As Double = Val(txtStartInductance.Text)
        Dim EndInductance As Double = Val(txtEndInductance.Text)
        Dim InductanceStep As Double = Val(txtInductanceStep.Text)
        Dim Inductance As Double
        Dim Frequency As Double
        Dim Output As String

        ' In case user misenters info
        If InductanceStep = 0 Or EndInductance < StartInductance Then
            ' One row at the start inductance.
            InductanceStep = 1
            EndInductance = StartInductance
        End If

        ' No calculation unless valid inputs are entered
        If Capacitance <= 0 Or StartInductance <= 0 Or EndInductance < 0 Then Exit Sub

        ' Output string variable
        Output = ""

        ' Loop to perform calculations
        For Inductance = StartInductance To EndInductance + 0.0001 Step InductanceStep ' Add 0.0001 in to loop the loop for last iteration
            ' Same formula as TankCapacitance; 100 pF with 10 uH gives about 5.033 MHz.
            Frequency = 1 / (2 * Math.PI * ((Inductance * 10 ^ -6 * Capacitance * 10 ^ -12) ^ 0.5))
            Frequency = Frequency / 10 ^ 6
            Output = Output & Format(Inductance, "####0.000") & " uH -> " & Format(Frequency, "####0.000") & " MHz" & vbCrLf
        Next

        ' Write to output window
        txtOutput.Text = Output

    End Sub
End Class
