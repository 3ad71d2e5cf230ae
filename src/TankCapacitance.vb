''' <summary>
''' Lists tank resonance over a capacitance sweep at fixed inductance.
''' </summary>
Public Class TankCapacitance

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        ' Val gives 0 for blank or non-numeric text, so bad entries fall into the checks below.
        Dim Inductance As Double = Val(txtInductance.Text)
        Dim StartCapacitance As Double = Val(txtStartCapacitance.Text)
        Dim EndCapacitance As Double = Val(txtEndCapacitance.Text)
        Dim CapacitanceStep As Double = Val(txtCapacitanceStep.Text)
        Dim Capacitance As Double
        Dim Frequency As Double
        Dim Output As String

        ' In case user misenters info
        If CapacitanceStep = 0 Or EndCapacitance < StartCapacitance Then
            ' One row at the start capacitance.
            CapacitanceStep = 1
            EndCapacitance = StartCapacitance
        End If

        ' No calculation unless valid inputs are entered
        If Inductance <= 0 Or StartCapacitance <= 0 Or EndCapacitance < 0 Then Exit Sub

        ' Output string variable
        Output = ""

        ' Loop to perform calculations
        For Capacitance = StartCapacitance To EndCapacitance + 0.0001 Step CapacitanceStep ' Add 0.0001 in to loop the loop for last iteration
            ' Units scale to henries and farads; 10 uH with 100 pF gives about 5.033 MHz.
            Frequency = 1 / (2 * Math.PI * ((Inductance * 10 ^ -6 * Capacitance * 10 ^ -12) ^ 0.5))
            Frequency = Frequency / 10 ^ 6
            Output = Output & Format(Capacitance, "####0.00") & " pF -> " & Format(Frequency, "####0.000") & " MHz" & vbCrLf
        Next

        ' Write to output window
        txtOutput.Text = Output

    End Sub
End Class
