''' <summary>
''' Opens the calculator and help windows from a menu. Each button's Click handler calls Show on the
''' matching form's default instance, so the menu keeps no state of its own. Show is modeless, so
''' the menu stays usable and several windows can be open at once. A click while a window is open
''' shows that same instance, and after it is closed and disposed the next click creates a new one.
''' </summary>
Public Class MainMenuForm
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        ' A new window needs a button here and a handler with its own Handles clause; the menu
        ' test also expects the button's text to equal the window's title and the window to hold a
        ' btnBack that disposes it.
        About.Show()
    End Sub

    Private Sub btnCapacitorsInductorsResistors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCapacitorsInductorsResistors.Click
        CapacitorsInductorsResistors.Show()
    End Sub

    Private Sub btnCoax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCoax.Click
        Coax.Show()
    End Sub

    Private Sub btnDecibel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecibel.Click
        Decibel.Show()
    End Sub

    Private Sub btnImpMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImpMatch.Click
        ImpMatch.Show()
    End Sub

    Private Sub btnInductiveReactance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInductiveReactance.Click
        InductiveReactance.Show()
    End Sub

    Private Sub btnReactanceCapacitance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReactanceCapacitance.Click
        ReactanceCapacitance.Show()
    End Sub

    Private Sub btnTXOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTXOutput.Click
        TXOutput.Show()
    End Sub

    Private Sub btnTankCapacitance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTankCapacitance.Click
        TankCapacitance.Show()
    End Sub

    Private Sub btnTankInductance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTankInductance.Click
        TankInductance.Show()
    End Sub

    Private Sub btnTurnsInductanceAircore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurnsInductanceAircore.Click
        TurnsInductanceAircore.Show()
    End Sub

    Private Sub btnTurnsInductanceTorroid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurnsInductanceTorroid.Click
        TurnsInductanceTorroid.Show()
    End Sub

    Private Sub btnVarcap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVarcap.Click
        Varcap.Show()
    End Sub
End Class
