Public Class Coax

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Val reads only a leading number and gives 0 for text that does not start with one.
        Dim Frequency As Double = Val(txtFrequency.Text)
        Dim VF As Double = Val(txtVelocityFactor.Text)
        ' A zero or negative entry leaves the stub length box showing its previous value.
        If Frequency > 0 And VF > 0 Then
            ' For example, frequency 100 and VF 0.66 give 74.9481*0.66/100*100 = 49.47, shown as
            ' "49.5".
            txtStubLength.Text = Format(74.9481 * VF / Frequency * 100, "####0.0")
        End If
    End Sub

End Class
