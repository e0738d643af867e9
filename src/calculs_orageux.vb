''' <summary>
''' ZENRETIX StormCalc: la distance d'un orage d'après les secondes écoulées entre l'éclair et le
''' tonnerre.
''' </summary>
Public Class calculs_orageux

    ' Vitesse du son dans l'air, en kilomètres par seconde
    Private Const VITESSE_SON As Double = 0.34

    Private Sub Calculer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculer.Click
        Dim durée As Double
        If Double.TryParse(secondes.Text, durée) Then
            resultat_distance.Text = "L'orage se trouve à environ " & Format(durée * VITESSE_SON, "0.0") & " km."
        Else
            MsgBox("Veuillez saisir un nombre de secondes.", MsgBoxStyle.Exclamation, Me.Text)
        End If
    End Sub

End Class
