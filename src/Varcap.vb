Public Class Varcap

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Close()
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'find series and parallel capacitance to get a varying capacitance over a given range
        '(cs x cvar)/(cs+cvar) + cp  
        'PDF  http://www.valpey-fisher.com/wp-content/uploads/2014/08/Attenuators-capacitor-scaling-for-low-loss.pdf

        Dim A As Double = Val(txtA.Text)    ' initial capacitance (need this value to be less than b)
        Dim B As Double = Val(txtB.Text)    ' final capacitance
        Dim Cs As Double                    ' series capacitance
        Dim X As Double = Val(txtX.Text)    ' initial varicap cap
        Dim Y As Double = Val(txtY.Text)    ' final varicap cap

        ' Cleared first so rejected input leaves no stale answers.
        txtSeries.Text = ""                 ' Blank the answers
        txtParallel.Text = ""

        If A >= B Then Exit Sub
        ' Val gives 0 for blank or non-numeric text, which is rejected here.
        If A <= 0 Or B <= 0 Or X <= 0 Or Y <= 0 Then Exit Sub
        If X >= Y Then Exit Sub
        ' A series capacitor only narrows the swing; this also keeps the divisor below nonzero.
        If Y - X <= B - A Then Exit Sub

        ' Example: A=10, B=20, X=5, Y=50 gives Cs 19.40 and Cp 6.02.
        Cs = -1 / 2 * ((-B * Y - B * X + A * Y + A * X - Math.Sqrt((-Y + X) * (X * B ^ 2 + X * A ^ 2 - 2 * X * A * B - 4 * B * Y * X + 4 * A * Y * X - B ^ 2 * Y + 2 * B * Y * A - A ^ 2 * Y))) / (-B + A + Y - X))

        ' A negative parallel capacitance means no circuit gives this range, so it is rejected.
        If A - (X * Cs / (X + Cs)) < 0 Then Exit Sub
        txtSeries.Text = Format(Cs, "0.00")
        txtParallel.Text = Format(Math.Abs(A - (X * Cs / (X + Cs))), "0.00")

    End Sub
End Class
