' Tabulates inductive reactance X = 2πfL over a range of inductances when Calculate is clicked,
' writing one line per value to the output box; Back closes the form.
Option Explicit On
Option Strict On

Public Class InductiveReactance
    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        Close()
    End Sub

    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click
        Dim frequency As Double
        Dim startInductance As Double
        Dim endInductance As Double
        Dim inductanceStep As Double
        Dim reactance As Double
        Dim inductance As Double
        Dim strOutput As String

        frequency = Val(txtFrequency.Text)
        startInductance = Val(txtStartInductance.Text)
        endInductance = Val(txtEndInductance.Text)
        inductanceStep = Val(txtInductanceStep.Text)

        ' A zero step or an end below the start collapses the sweep to the start value alone.
        If inductanceStep = 0 Or endInductance < startInductance Then
            inductanceStep = 1.0
            endInductance = startInductance
        End If

        ' On invalid input the previous output is left as it was.
        If frequency <= 0 Or startInductance <= 0 Or endInductance < 0 Then
            Exit Sub
        End If

        strOutput = ""
        ' The small margin keeps the end value from being skipped when repeated floating-point
        ' steps land just above it.
        For inductance = startInductance To endInductance + 0.0001 Step inductanceStep
            ' Frequency is scaled as MHz and inductance as uH, so 1 MHz and 1 uH give 6.28 Ohms.
            reactance = 2 * Math.PI * (frequency * 1000000) * (inductance * 0.000001)
            strOutput = strOutput & Format(inductance, "####0.000") & " uH -> " & Format(reactance, "####0.00") & " Ohms" & vbCrLf
        Next

        txtOutput.Text = strOutput

    End Sub
End Class
