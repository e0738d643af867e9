''' <summary>
''' L'utilitaire de report de bug: envoie le message de l'utilisateur à l'éditeur, avec l'endroit
''' du programme d'où il a été ouvert.
''' </summary>
Public Class Dialog1

    ' Page du site de l'éditeur qui reçoit les messages
    Private Const ADRESSE_RAPPORTS As String = "http://www.editeur-meteo.example/rapports/envoi_rapport.htm"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim champs As New System.Collections.Specialized.NameValueCollection()
        champs.Add("origine", lien_ouverture_prog.Text)
        champs.Add("message", message.Text)
        Try
            Using client As New System.Net.WebClient()
                client.Encoding = System.Text.Encoding.UTF8
                client.UploadValues(ADRESSE_RAPPORTS, champs)
            End Using
        Catch ex As System.Net.WebException
            MsgBox("Votre message n'a pas pu être envoyé. Vérifiez votre connexion internet.", MsgBoxStyle.Exclamation, Me.Text)
            Return
        End Try
        MsgBox("Merci! Votre message a bien été envoyé à l'équipe ZENRETIX.", MsgBoxStyle.Information, Me.Text)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
