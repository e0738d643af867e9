''' <summary>
''' Recherche des mises à jour: demande au serveur de l'éditeur si une nouvelle version existe
''' (les pages que compare Infobulles_mode_complet) et propose alors sa page de téléchargement.
''' </summary>
Public Class Updateform

    ''' <summary>
    ''' Base address shared by the version check page and the update description page.
    ''' </summary>
    Private Const ADRESSE_SYNCHRONISATION As String = "http://www.meteo-bulles.example/synchronisation_versions5/"

    Public Sub Lancement_recherche_direct()
        Me.Cursor = Cursors.WaitCursor
        Try
            Using client As New System.Net.WebClient()
                client.Encoding = System.Text.Encoding.UTF8
                ' The whole downloaded text must equal the stored setting exactly. Any difference,
                ' even in whitespace, is reported as an available update.
                If client.DownloadString(ADRESSE_SYNCHRONISATION & "verification_maj.htm") = My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour Then
                    etat_recherche.Text = "Aucune mise à jour disponible: votre logiciel est à jour."
                    description_maj.Text = ""
                    lien_telechargement.Visible = False
                Else
                    etat_recherche.Text = "Une nouvelle mise à jour est disponible!"
                    ' The description is fetched with a second request, only when an update is
                    ' found.
                    description_maj.Text = client.DownloadString(ADRESSE_SYNCHRONISATION & "MAJ_OUI.htm")
                    lien_telechargement.Visible = True
                End If
            End Using
            ' Set only when every request succeeded, since a WebException jumps past it.
            My.Settings.ZENRETIX_Update_Recherche_effectuée = True
        Catch ex As System.Net.WebException
            etat_recherche.Text = "La recherche a échoué. Vérifiez votre connexion internet."
            lien_telechargement.Visible = False
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Rechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rechercher.Click
        Lancement_recherche_direct()
    End Sub

    Private Sub lien_telechargement_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lien_telechargement.LinkClicked
        ' The link is handled by fenetre1's download handler.
        fenetre1.download_LinkClicked(sender, e)
    End Sub

End Class
