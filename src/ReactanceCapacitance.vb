' Tabulates capacitive reactance X = 1/(2πfC) over a range of capacitances when Calculate is
' clicked, one line per value in the output box; Back closes the form.
Option Explicit On
Option Strict On

Public Class ReactanceCapacitance
    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click
        Dim frequency As Double
        Dim startCapacitance As Double
        Dim endCapacitance As Double
        Dim capacitanceStep As Double
        Dim reactance As Double
        Dim capacitance As Double
        Dim strOutput As String

        frequency = Val(txtFrequency.Text)
        startCapacitance = Val(txtStartCapacitance.Text)
        endCapacitance = Val(txtEndCapacitance.Text)
        capacitanceStep = Val(txtCapacitanceStep.Text)

        ' A zero step or an end below the start reduces the sweep to the start capacitance only.
        If capacitanceStep = 0 Or endCapacitance < startCapacitance Then
            capacitanceStep = 1.0
            endCapacitance = startCapacitance
        End If

        ' Requiring a positive start capacitance keeps the first division away from zero, and on
        ' failure the old output stays.
        If frequency <= 0 Or startCapacitance <= 0 Or endCapacitance < 0 Then
            Exit Sub
        End If

        strOutput = ""
        ' The 0.0001 margin lets the end value still be printed despite floating-point drift in
        ' the accumulated counter.
        For capacitance = startCapacitance To endCapacitance + 0.0001 Step capacitanceStep
            ' Frequency is scaled as MHz and capacitance as pF, so 1 MHz and 100 pF give
            ' 1/(6.283e-4), about 1591.55 Ohms.
            reactance = 1.0 / (2 * Math.PI * (frequency * 1000000) * (capacitance * 0.000000000001))
            strOutput = strOutput & Format(capacitance, "####0.00") & " pF -> " & Format(reactance, "####0.00") & " Ohms" & vbCrLf
        Next

        txtOutput.Text = strOutput

    End Sub
    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        Close()
    End Sub
End Class
