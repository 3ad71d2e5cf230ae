Public Class CapacitorsInductorsResistors
    ''' <summary>
    ''' Each running total belongs to one tab. Load and that tab's Clear button set it back to 0.
    ''' </summary>
    Dim tinductance As Double
    Dim tresistance As Double
    Dim tcapacitance As Double
    'These are global's to the form.. Declared outside a function.. Avaialbe to use now.. and THROUGH your program an be manipulated...
    'These are set - at the start of the program. And remain until the closing of the Form. 

    Dim v As Double

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub CapacitorsInductorsResistors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtInput1.Text = ""                                  ' When the form loads, set txtInput1 and txtOutput1 .text blank.
        txtOutput1.Text = ""
        tresistance = 0                                      ' Lock up the tresistance as 0 - as the starting value.

        txtInput2.Text = ""
        txtOutput2.Text = ""
        tcapacitance = 0

        txtOutput3.Text = ""
        txtInput3.Text = ""
        tinductance = 0

    End Sub

    ''' <summary>
    ''' Once the total is back at 0, the next reciprocal entry on this tab becomes the new total.
    ''' </summary>
    Private Sub btnClear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear1.Click
        txtInput1.Text = ""
        txtOutput1.Text = ""
        tresistance = 0
    End Sub

    Private Sub btnClear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear2.Click
        txtInput2.Text = ""
        txtOutput2.Text = ""
        tcapacitance = 0

    End Sub

    Private Sub btnClear3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear3.Click
        txtOutput3.Text = ""
        txtInput3.Text = ""
        tinductance = 0

    End Sub

    Private Sub btnSeries1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeries1.Click
        ' Val reads only a leading number, so blank or non-numeric text gives 0, which adds
        ' nothing to the total.
        v = Val(txtInput1.Text)                                         'This takes in the next value for v.
        tresistance = tresistance + v                                     'When you hit the series button really.. it does this code.
        ' "###0.000" always shows three decimals, so 4.7 shows as 4.700.
        txtOutput1.Text = Format(tresistance, "###0.000")                'Puts the changed total resistance back into txtOutput1.text to show it.
    End Sub

    Private Sub btnParallel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParallel1.Click
        v = Val(txtInput1.Text)                                             'Still takes v, from the text input... then checks to see if the resistance is 'Zero'
        ' A zero total means nothing has been added since Load or Clear, so there is no reciprocal
        ' to take yet.
        If tresistance = 0 Then
            tresistance = v                                  'Tresistance was set as 0 at form load, so the first value becomes the total.
        Else
            If v <= 0 Then                                  'A value of zero or less is not usable and is skipped.
            Else
                ' For example, a total of 100 and v of 100 gives 1/(0.01 + 0.01) = 50.
                tresistance = (1 / (1 / tresistance + 1 / v))   'Otherwise the new total is the inverse of the sum of the inverses.
            End If
        End If
        txtOutput1.Text = Format(tresistance, "###0.000")
    End Sub

    ''' <summary>
    ''' Capacitors combine the other way round from resistors and inductors: reciprocals in series
    ''' and a plain sum in parallel.
    ''' </summary>
    Private Sub btnSeries2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeries2.Click
        v = Val(txtInput2.Text)
        If tcapacitance = 0 Then
            tcapacitance = v
        Else
            If v <= 0 Then                               'CHANGED THE MATHS IN THIS TO: 1/(1/ totalCapacitance + 1/v)
            Else
                tcapacitance = (1 / (1 / tcapacitance + 1 / v))
            End If
        End If
        txtOutput2.Text = Format(tcapacitance, "###0.000")
    End Sub

    Private Sub btnParallel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParallel2.Click
        v = Val(txtInput2.Text)
        tcapacitance = tcapacitance + v
        txtOutput2.Text = Format(tcapacitance, "###0.000")
    End Sub

    Private Sub btnSeries3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeries3.Click
        v = Val(txtInput3.Text)
        tinductance = tinductance + v
        txtOutput3.Text = Format(tinductance, "###0.000")
    End Sub

    Private Sub btnParallel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParallel3.Click
        v = Val(txtInput3.Text)
        ' Same first-value rule as the resistor parallel button.
        If tinductance = 0 Then
            tinductance = v
        Else
            If v <= 0 Then
            Else
                tinductance = (1 / (1 / tinductance + 1 / v))
            End If
        End If
        txtOutput3.Text = Format(tinductance, "###0.000")
    End Sub
End Class
