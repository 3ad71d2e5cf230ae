''' <summary>
''' Lists air-core coil inductance for every turn count from 1 to the entered total. It converts the
''' millimetre diameter to inches and takes coil length as turns times wire width, so each row also
''' shows that length.
''' </summary>
Public Class TurnsInductanceAircore

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click
        Dim Diameter As Double = Val(txtCoilDiameter.Text)
        Dim Turns As Integer = Val(txtTurns.Text)
        Dim WireWidth As Double = Val(txtWireWidth.Text)
        Dim i As Integer
        Dim Inductance As Double
        Dim textOut As String

        ' Val turns unreadable text into 0, so blank or non-numeric turns exit silently.
        If Diameter < 0 Or Turns < 1 Or WireWidth < 0 Then
            Exit Sub
        End If

        textOut = ""
        For i = 1 To Turns
            ' Example: 25.4 mm diameter, 1 mm wire, one turn gives
            ' 0.2/(3+9*0.0394)=0.2/3.354=0.0596, shown as 0.060.
            Inductance = 0.2 * (Diameter / 25.4) ^ 2 * i ^ 2 / _
                (3 * (Diameter / 25.4) + 9 * (i * WireWidth / 25.4))
            textOut = textOut & Str(i) & " -> " & _
                            Format(Inductance, "####0.000") & _
                            " uH   Coil Length=" & _
                            Format(i * WireWidth, "####0.0") & _
                            " mm" & vbCrLf
        Next i
        txtOutput.Text = textOut
    End Sub
End Class
