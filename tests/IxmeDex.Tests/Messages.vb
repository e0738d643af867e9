Imports System.IO

''' <summary>
''' Tests the outgoing routes: mail and messaging menu items, report editors launched from a
''' template, a missing editor, and the feedback dialog posting to the server.
''' </summary>
Public Class Messages

    <Fact>
    Public Sub Le_mail_d_une_carte_porte_sa_description_et_son_adresse()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' The mail button must show the message in a dialog, with the map's
                       ' description and its image address joined by CRLF.
                       Cliquer(f.Button_mail32)
                       ' Sans messagerie par défaut (le cas ici), le message à envoyer est affiché
                       Assert.Contains("Prévision des orages" & vbCrLf & "http://www.keraunos.org/prevision-orages-tornades-keraunos.png", Dialogues.Tout)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Alerter_par_Outlook_Windows_Live_Mail_Messenger_ou_Hotmail()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' Each of the four items sends the alert by a different route; three must
                       ' leave a launch line in the text read through Écrits_des_hôtes(3), the
                       ' web-mail one must open the browser form, and none may show a dialog.
                       f.DepuisOfficeOutlookToolStripMenuItem.PerformClick()
                       f.DepuisWindowsLiveMailToolStripMenuItem1.PerformClick()
                       f.DepuisWindowsLiveMessengerToolStripMenuItem.PerformClick()
                       f.DepuisHotmailInternetToolStripMenuItem.PerformClick()
                       Assert.True(IxmeDex.My.MyProject.Forms.Navigateur.Visible)
                       Dim écrits As String = Écrits_des_hôtes(3)
                       Assert.Contains("== outlook mail" & vbLf & "Objet: Alerte météorologique", écrits)
                       ' The subject is passed percent-encoded inside the mailto argument, with
                       ' each é written as the UTF-8 bytes %C3%A9.
                       Assert.Contains("== wlmail /mailurl:mailto:?subject=Alerte%20m%C3%A9t%C3%A9orologique", écrits)
                       Assert.Contains("== msnmsgr", écrits)
                       Assert.Empty(Dialogues.Textes)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Un_rapport_d_apres_le_document_type_ouvre_son_contenu()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' The two template items and the edit-report button must each start an
                       ' editor; the patterns allow any directory before Rapport_type.txt and
                       ' expect the template's first line right after the newline.
                       f.AvecDocumentTypeToolStripMenuItem.PerformClick()
                       f.AvecDocumentTypeToolStripMenuItem1.PerformClick()
                       f.ToolStripButton_Editerunrapport.PerformClick()
                       Dim écrits As String = Écrits_des_hôtes(3)
                       Assert.Matches("== wordpad .*Rapport_type\.txt\nRAPPORT MÉTÉOROLOGIQUE", écrits)
                       Assert.Matches("== word nouveau document d'après .*Rapport_type\.txt\nRAPPORT MÉTÉOROLOGIQUE", écrits)
                       Assert.Contains("== wordpad nouveau document", écrits)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Un_programme_absent_est_signale()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       Dim chemin As String = Environment.GetEnvironmentVariable("PATH")
                       ' PATH points at a directory that does not exist, so starting the editor
                       ' fails; Finally restores the value even if the click throws, because the
                       ' process environment is shared with later tests.
                       Environment.SetEnvironmentVariable("PATH", "/nulle-part")
                       Try
                           f.DepuisWordPadToolStripMenuItem.PerformClick()
                       Finally
                           Environment.SetEnvironmentVariable("PATH", chemin)
                       End Try
                       ' The failure must be reported in a dialog that quotes the program name.
                       Assert.Contains("""wordpad"" n'a pas pu être démarré", Dialogues.Tout)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Le_rapport_de_bug_parvient_a_l_editeur_avec_son_origine()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       f.ReporterUnBugToolStripMenuItem.PerformClick()
                       Dim message As IxmeDex.Dialog1 = IxmeDex.My.MyProject.Forms.Dialog1
                       Assert.Equal("Reporter un bug...", message.lien_ouverture_prog.Text)
                       message.message.Text = "La carte radar reste blanche."
                       ' On a successful send, a confirmation must appear and the dialog must be
                       ' disposed.
                       message.OK_Button.PerformClick()
                       Assert.Contains("bien été envoyé", Dialogues.Tout)
                       Assert.True(message.IsDisposed)
                       ' Exactly one file is expected in Reçus; its body is form-encoded, so each
                       ' "+" becomes a space before unescaping, and the fields must appear as
                       ' origine first, then message.
                       Dim reçu As String = Uri.UnescapeDataString(File.ReadAllText(Directory.GetFiles(Reçus).Single()).Replace("+", " "))
                       Assert.Equal("origine=Reporter un bug...&message=La carte radar reste blanche.", reçu)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Un_message_qui_n_a_pas_pu_partir_reste_a_l_ecran()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       f.NousInformerDeLaFormationDunOrageToolStripMenuItem.PerformClick()
                       Dim message As IxmeDex.Dialog1 = IxmeDex.My.MyProject.Forms.Dialog1
                       Assert.StartsWith("Nous informer de la formation d'un phénomène dangereux", message.lien_ouverture_prog.Text)
                       ' Cutting the server after the dialog opens makes the send fail: an error
                       ' dialog appears, the message form stays open, and no Reçus directory is
                       ' created.
                       Serveur_joignable(False)
                       message.message.Text = "Grêle à Lyon"
                       message.OK_Button.PerformClick()
                       Assert.Contains("n'a pas pu être envoyé", Dialogues.Tout)
                       Assert.False(message.IsDisposed)
                       Assert.False(Directory.Exists(Reçus))
                   End Sub)
    End Sub

End Class
