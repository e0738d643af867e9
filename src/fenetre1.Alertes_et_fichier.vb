Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

#Region "Infos-bulles et alertes"
    Private Sub AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Click
        ' Same action as clicking the bubbles.
        infobulles_clic()
    End Sub

    Private Sub AfficherLeDernierAvisDalertePubliéToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Click, ToolStripButton_alerte.Click
        ' The balloon text is whatever GetHTMLPage returns for the alerts page, fetched at click
        ' time. 3000 is the requested display time in milliseconds.
        NotifyIcon1.ShowBalloonTip(3000, "Alerte météorologique:", GetHTMLPage("http://www.meteo-infos.example/commons_allversions/infos_bulles/alertes_meteo.htm"), ToolTipIcon.Warning)
    End Sub

    Private Sub ÀQuoiSertCeMenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÀQuoiSertCeMenuToolStripMenuItem.Click
        NotifyIcon1.ShowBalloonTip(3000, "À quoi sert ce menu?", vbNewLine & "Ce menu affiche les informations publiées par nos serveurs: les alertes météorologiques, les messages d'information et les mises à jour de ZENRETIX Surveillance météorologique." & vbNewLine & "Vous pouvez aussi nous signaler un phénomène dangereux.", ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' An alert becomes current when the status checks set the alert text on the alert button: the
    ''' siren sounds and the button blinks for one minute.
    ''' </summary>
    Private Sub ToolStripButton_alerte_TextChanged(sender As Object, e As EventArgs) Handles ToolStripButton_alerte.TextChanged
        ' Only this exact text starts the alert. TextChanged fires only on a change, so setting
        ' the same text again does not replay the siren.
        If ToolStripButton_alerte.Text = "Alerte en cours..." Then
            ' The siren is played in the background, so the blinking starts straight away.
            My.Computer.Audio.Play(My.Resources.Alerte_sirène, AudioPlayMode.Background)
            Timer1_alerte.Start()
            Timer3_alerte_global.Start()
        End If
    End Sub

    ''' <summary>
    ''' Timer1 and Timer2 hand over to each other. Timer1 turns the button red and starts Timer2,
    ''' which clears the colour and restarts Timer1, so only one of them runs at a time and one
    ''' blink lasts both intervals.
    ''' </summary>
    Private Sub Timer1_alerte_Tick(sender As Object, e As EventArgs) Handles Timer1_alerte.Tick
        ToolStripButton_alerte.BackColor = Color.Red
        Timer1_alerte.Stop()
        Timer2_alerte.Start()
    End Sub

    Private Sub Timer2_alerte_Tick(sender As Object, e As EventArgs) Handles Timer2_alerte.Tick
        ToolStripButton_alerte.BackColor = Color.Empty
        Timer2_alerte.Stop()
        Timer1_alerte.Start()
    End Sub

    ''' <summary>
    ''' Started together with Timer1, this timer bounds the blinking. It stops both blink timers and
    ''' itself, and clears the colour in case blinking ended on red.
    ''' </summary>
    Private Sub Timer3_alerte_global_Tick(sender As Object, e As EventArgs) Handles Timer3_alerte_global.Tick
        Timer1_alerte.Stop()
        Timer2_alerte.Stop()
        Timer3_alerte_global.Stop()
        ToolStripButton_alerte.BackColor = Color.Empty
    End Sub
#End Region

#Region "Réactualisation et mode hors-ligne"
    Private Sub RéactualiserLesDonnéesTéléchargéesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Click, ToolStripButton_Réactualiserlesdonnéestéléchargées.Click
        ' Réactualisation manuelle: la notification s'efface avec temps_fin_actualisation
        texte_reactualisation_manuel.Text = "Les données ont été mises à jour..."
        miseajour_manuel.Visible = True
        ' The sound depends on the notification setting. The maps are reloaded before the timer
        ' that ends the notice is started.
        If My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation Then
            My.Computer.Audio.Play(My.Resources.Notify, AudioPlayMode.Background)
        End If
        Réactualiser_cartes()
        temps_fin_actualisation.Start()
    End Sub

    Private Sub PasserEnModeEnLigneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasserEnModeEnLigneToolStripMenuItem.Click, bouton_passage_en_ligne.Click
        ' Menu item and button share the return to online mode.
        Retour_en_ligne()
    End Sub
#End Region

    Private Sub QuitterToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem1.Click, QuitterLapplicationToolStripMenuItem.Click
        ' Arrêt correct: le prochain démarrage ne signalera pas d'arrêt incorrect
        My.Settings.ZENRETIX_SM_Arrêt_incorrect = False
        ' The cleared flag is saved before the window closes.
        My.Settings.Save()
        Me.Close()
    End Sub

End Class
