''' <summary>
''' Lists inductance for each turn count from 1 to the entered total, scaling the entered AL value
''' by turns squared over 10000 and writing one line per count to the output box.
''' </summary>
Public Class TurnsInductanceTorroid

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click
        Dim ALValue As Double = Val(txtALValue.Text)
        Dim Turns As Integer = Val(txtTurns.Text)
        Dim i As Integer
        Dim Inductance As Double
        Dim textOut As String

        If ALValue < 0 Or Turns < 1 Then
            Exit Sub
        End If

        textOut = ""
        For i = 1 To Turns
            ' Example: AL 100 at 10 turns gives 100*100/10000 = 1.000 uH.
            Inductance = ALValue * i ^ 2 / 10000.0
            textOut = textOut & Str(i) & " -> " & _
                            Format(Inductance, "####0.000") & _
                            " uH" & vbCrLf
        Next i
        txtOutput.Text = textOut

    End Sub
End Class
