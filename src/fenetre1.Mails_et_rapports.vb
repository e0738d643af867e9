Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared subject for every alert entry point (default mail program, web compose page, the COM
    ''' mail item and the command-line mail program), so changing it here changes all of them.
    ''' </summary>
    Private Const SUJET_ALERTE As String = "Alerte météorologique - ZENRETIX Surveillance météorologique"

#Region "Envoyer par mail ou par message"
    ''' <summary>
    ''' Opens a new mail in the default mail program. When none can be opened, the message is shown
    ''' so that it can be sent by hand.
    ''' </summary>
    Private Sub Envoyer_mail(ByVal sujet As String, ByVal corps As String)
        ' Only a Win32Exception is caught; any other exception from Process.Start reaches the
        ' caller.
        Try
            ' EscapeDataString percent-encodes each part, so "Radar & foudre" becomes
            ' "Radar%20%26%20foudre" and the ampersand cannot cut the query short, while vbCrLf in
            ' the body becomes %0D%0A and keeps its line breaks. A mailto URL started through the
            ' shell opens whatever program handles mailto.
            Process.Start("mailto:?subject=" & Uri.EscapeDataString(sujet) & "&body=" & Uri.EscapeDataString(corps))
        Catch ex As System.ComponentModel.Win32Exception
            ' The fallback shows the raw subject and body, not the encoded URL, so the user can
            ' copy them as they would have appeared.
            MsgBox("Aucune messagerie par défaut n'a pu être ouverte. Voici le message à envoyer :" & vbCrLf & vbCrLf & sujet & vbCrLf & corps, MsgBoxStyle.Exclamation, "Envoyer un mail")
        End Try
    End Sub

    ''' <summary>
    ''' The address of the map shown by a browser, a picture or the selected page of a tab control.
    ''' </summary>
    Private Function Adresse_carte(ByVal carte As Control) As String
        ' A tab control is resolved through its selected page's first child, which must itself be
        ' a browser or picture box. The recursion then handles that child with the same rules.
        If TypeOf carte Is TabControl Then Return Adresse_carte(CType(carte, TabControl).SelectedTab.Controls(0))
        ' For a picture box the address is the ImageLocation it loaded, not the URL of any page
        ' around it.
        If TypeOf carte Is PictureBox Then Return CType(carte, PictureBox).ImageLocation
        ' Any control that is not a tab control or picture box must be a WebBrowser, or this cast
        ' throws InvalidCastException.
        Dim navigateur As WebBrowser = CType(carte, WebBrowser)
        ' A browser that has not navigated yet gives an empty address instead of a null reference.
        If navigateur.Url Is Nothing Then Return ""
        Return navigateur.Url.ToString()
    End Function

    ''' <summary>
    ''' The cleaned description serves as both the subject and the first body line, with the address
    ''' on the line below it.
    ''' </summary>
    Private Sub Envoyer_carte_par_mail(ByVal description As String, ByVal adresse As String)
        ' Strips any leading run of '>' and spaces, so "> > Radar" becomes "Radar" while inner
        ' characters stay untouched.
        description = description.TrimStart(">"c, " "c)
        Envoyer_mail(description, description & vbCrLf & adresse)
    End Sub

    Private Sub Button_mail1_Click(sender As Object, e As EventArgs) Handles Button_mail1.Click
        Envoyer_carte_par_mail(webtexte1.Text, Adresse_carte(WebBrowser1))
    End Sub

    Private Sub Button_mail2_Click(sender As Object, e As EventArgs) Handles Button_mail2.Click
        Envoyer_carte_par_mail(texteweb2.Text, Adresse_carte(WebBrowser2))
    End Sub

    Private Sub Button_mail3_Click(sender As Object, e As EventArgs) Handles Button_mail3.Click
        Envoyer_carte_par_mail(texteweb3.Text, Adresse_carte(WebBrowser3))
    End Sub

    Private Sub Button_mail4_Click(sender As Object, e As EventArgs) Handles Button_mail4.Click
        Envoyer_carte_par_mail(texteweb4.Text, Adresse_carte(WebBrowser4))
    End Sub

    Private Sub Button_mail5_Click(sender As Object, e As EventArgs) Handles Button_mail5.Click
        Envoyer_carte_par_mail(texteweb5.Text, Adresse_carte(WebBrowser5))
    End Sub

    Private Sub Button_mail6_Click(sender As Object, e As EventArgs) Handles Button_mail6.Click
        Envoyer_carte_par_mail(texteweb6.Text, Adresse_carte(WebBrowser6))
    End Sub

    Private Sub Button_mail7_Click(sender As Object, e As EventArgs) Handles Button_mail7.Click
        Envoyer_carte_par_mail(texteweb7.Text, Adresse_carte(WebBrowser7))
    End Sub

    Private Sub Button_mail8_Click(sender As Object, e As EventArgs) Handles Button_mail8.Click
        ' Maps on tabbed pages pass the TabControl, so the mail carries the address of whichever
        ' page is selected at click time.
        Envoyer_carte_par_mail(texteweb8.Text, Adresse_carte(TabControl4))
    End Sub

    Private Sub Button_mail9_Click(sender As Object, e As EventArgs) Handles Button_mail9.Click
        Envoyer_carte_par_mail(texteweb9.Text, Adresse_carte(TabControl5))
    End Sub

    Private Sub Button_mail10_Click(sender As Object, e As EventArgs) Handles Button_mail10.Click
        Envoyer_carte_par_mail(webtexte10.Text, Adresse_carte(TabControl6))
    End Sub

    Private Sub Button_mail11_Click(sender As Object, e As EventArgs) Handles Button_mail11.Click
        Envoyer_carte_par_mail(webtexte11.Text, Adresse_carte(TabControl7))
    End Sub

    Private Sub Button_mail12_Click(sender As Object, e As EventArgs) Handles Button_mail12.Click
        Envoyer_carte_par_mail(webtexte12.Text, Adresse_carte(TabControl10))
    End Sub

    Private Sub Button_mail13_Click(sender As Object, e As EventArgs) Handles Button_mail13.Click
        Envoyer_carte_par_mail(webtexte13.Text, Adresse_carte(TabControl8))
    End Sub

    Private Sub Button_mail14_Click(sender As Object, e As EventArgs) Handles Button_mail14.Click
        Envoyer_carte_par_mail(TabPage26.Text, Adresse_carte(WebBrowser15))
    End Sub

    Private Sub Button_mail15_Click(sender As Object, e As EventArgs) Handles Button_mail15.Click
        ' Appending the city text makes the subject name the sounding location and not just the
        ' tab.
        Envoyer_carte_par_mail(TabPage27.Text & " " & radiosondage_nom_ville.Text, Adresse_carte(WebBrowser16))
    End Sub

    Private Sub Button_mail16_Click(sender As Object, e As EventArgs) Handles Button_mail16.Click
        Envoyer_carte_par_mail(TabPage28.Text & " " & analyse_type.Text, Adresse_carte(WebBrowser18))
    End Sub

    Private Sub Button_mail17_Click(sender As Object, e As EventArgs) Handles Button_mail17.Click
        Envoyer_carte_par_mail(TabPage13.Text & " " & heureH.Text, Adresse_carte(WebBrowser14))
    End Sub

    Private Sub Button_mail18_Click(sender As Object, e As EventArgs) Handles Button_mail18.Click
        Envoyer_carte_par_mail(Label1.Text, Adresse_carte(WebBrowser19))
    End Sub

    Private Sub Button_mail32_Click(sender As Object, e As EventArgs) Handles Button_mail32.Click
        Envoyer_carte_par_mail(TabPage14.Text, Adresse_carte(Webbrowser_image_1))
    End Sub

    Private Sub Button_mail33_Click(sender As Object, e As EventArgs) Handles Button_mail33.Click
        ' Both image addresses go into one argument separated by vbCrLf, so the body has the
        ' description followed by two address lines.
        Envoyer_carte_par_mail(TabPage15.Text, Adresse_carte(Webbrowser_image_2) & vbCrLf & Adresse_carte(Webbrowser_image_3))
    End Sub

    ''' <summary>
    ''' The same handler serves the menu item and the toolbar button, and opens a mail with an empty
    ''' body.
    ''' </summary>
    Private Sub DepuisLaMessagerieParDéfautToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DepuisLaMessagerieParDéfautToolStripMenuItem1.Click, ToolStripButton_Alerterparmail.Click
        Envoyer_mail(SUJET_ALERTE, "")
    End Sub

    Private Sub DepuisHotmailInternetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DepuisHotmailInternetToolStripMenuItem.Click
        ' Routed through Ouvrir_page_web, so it opens in SmartNavigator or the default browser
        ' depending on the user's setting.
        Ouvrir_page_web("http://mail.live.com/?rru=compose&subject=" & Uri.EscapeDataString(SUJET_ALERTE))
    End Sub

    Private Sub DepuisOfficeOutlookToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DepuisOfficeOutlookToolStripMenuItem.Click
        Try
            ' Late binding through CreateObject fails at run time if the class is not registered.
            ' The broad Catch turns that, and any later call failure, into one message.
            Dim outlook As Object = CreateObject("Outlook.Application")
            Dim mail As Object = outlook.CreateItem(0)
            mail.Subject = SUJET_ALERTE
            ' Display opens the new item for editing without sending it, leaving the user to fill
            ' in recipients and body.
            mail.Display()
        Catch ex As Exception
            MsgBox("Microsoft Office Outlook n'a pas pu être ouvert.", MsgBoxStyle.Exclamation, "Envoyer un mail")
        End Try
    End Sub

    Private Sub DepuisWindowsLiveMailToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DepuisWindowsLiveMailToolStripMenuItem1.Click
        ' The subject is passed as an encoded mailto URL inside the program's argument, following
        ' the same escaping as Envoyer_mail.
        Démarrer_programme("wlmail", "/mailurl:mailto:?subject=" & Uri.EscapeDataString(SUJET_ALERTE))
    End Sub

    Private Sub DepuisWindowsLiveMessengerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DepuisWindowsLiveMessengerToolStripMenuItem.Click
        ' An empty argument string starts the program with no command-line arguments.
        Démarrer_programme("msnmsgr", "")
    End Sub

    ''' <summary>
    ''' Starts a program installed on the computer, by its name.
    ''' </summary>
    Private Sub Démarrer_programme(ByVal programme As String, ByVal arguments As String)
        Try
            ' The name is resolved by the shell, so a program that is not registered or not on the
            ' path raises Win32Exception here.
            Process.Start(programme, arguments)
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox("Le programme """ & programme & """ n'a pas pu être démarré. Vérifiez qu'il est installé sur cet ordinateur.", MsgBoxStyle.Exclamation, "ZENRETIX Surveillance météorologique")
        End Try
    End Sub
#End Region

#Region "Editer un rapport"
    ''' <summary>
    ''' The report template document that ships with the program.
    ''' </summary>
    Private ReadOnly Property Modèle_rapport As String
        Get
            ' Built from the assembly's folder, not the current directory, so the template is
            ' found however the program was started.
            Return IO.Path.Combine(IO.Path.GetDirectoryName(GetType(fenetre1).Assembly.Location), "Rapport_type.txt")
        End Get
    End Property

    ''' <summary>
    ''' The toolbar button shares this handler, so both open an empty document.
    ''' </summary>
    Private Sub DepuisWordPadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DepuisWordPadToolStripMenuItem.Click, ToolStripButton_Editerunrapport.Click
        Démarrer_programme("wordpad", "")
    End Sub

    Private Sub AvecDocumentTypeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AvecDocumentTypeToolStripMenuItem.Click
        ' The path is wrapped in quotes so that a folder containing spaces reaches the program as
        ' one argument.
        Démarrer_programme("wordpad", """" & Modèle_rapport & """")
    End Sub

    Private Sub DepuisOfficeWordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DepuisOfficeWordToolStripMenuItem.Click
        ' An empty template string selects the blank-document branch of Nouveau_rapport_Word.
        Nouveau_rapport_Word("")
    End Sub

    Private Sub AvecDocumentTypeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AvecDocumentTypeToolStripMenuItem1.Click
        Nouveau_rapport_Word(Modèle_rapport)
    End Sub

    ''' <summary>
    ''' A new Word document, blank or based on the given template.
    ''' </summary>
    Private Sub Nouveau_rapport_Word(ByVal modèle As String)
        Try
            Dim word As Object = CreateObject("Word.Application")
            ' The application is made visible before the document is added, because an
            ' automation-started instance stays hidden otherwise.
            word.Visible = True
            If modèle = "" Then
                word.Documents.Add()
            Else
                ' Documents.Add with a path bases the new document on that file, leaving the
                ' template itself unchanged.
                word.Documents.Add(modèle)
            End If
        Catch ex As Exception
            MsgBox("Microsoft Office Word n'a pas pu être ouvert.", MsgBoxStyle.Exclamation, "Editer un rapport")
        End Try
    End Sub

    Private Sub EditeurDeRapportALPHAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditeurDeRapportALPHAToolStripMenuItem.Click
        ' Editeur de rapport intégré: le modèle de rapport, à compléter puis enregistrer
        Dim éditeur As New Form With {.Text = "Editeur de rapport ALPHA", .ClientSize = New Size(640, 480)}
        ' The editor starts from the template's current text; nothing is written back to the
        ' template.
        Dim rapport As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill, .Text = IO.File.ReadAllText(Modèle_rapport)}
        Dim enregistrer As New Button With {.Text = "Enregistrer sous...", .Dock = DockStyle.Bottom}
        ' The lambda captures this editor's form and text box, so each open editor saves its own
        ' text even when several are shown.
        AddHandler enregistrer.Click, Sub()
                                          Dim choix As New SaveFileDialog With {.Filter = "Rapport (*.txt)|*.txt", .FileName = "Rapport.txt"}
                                          ' Passing the editor as owner keeps the dialog above it.
                                          ' WriteAllText replaces an existing file of the same
                                          ' name without asking.
                                          If choix.ShowDialog(éditeur) = DialogResult.OK Then IO.File.WriteAllText(choix.FileName, rapport.Text)
                                      End Sub
        éditeur.Controls.Add(rapport)
        éditeur.Controls.Add(enregistrer)
        éditeur.Show()
    End Sub
#End Region

#Region "Ecrire à ZENRETIX"
    ''' <summary>
    ''' Every event in this list comes from a ToolStripMenuItem or ToolStripButton, both of which
    ''' are ToolStripItem.
    ''' </summary>
    Private Sub ReporterUnBugToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReporterUnBugToolStripMenuItem.Click, ToolStripButton_Reporterunbug.Click, NousInformerDeLaFormationDunOrageToolStripMenuItem.Click, NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Click, EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Click, EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Click, ToolStripMenuItem3.Click
        ' L'utilitaire de message indique l'élément d'où il a été ouvert
        Dialog1.Show()
        ' The label is set after Show, so it holds the clicked item's text, which tells the
        ' message utility which entry opened it.
        Dialog1.lien_ouverture_prog.Text = CType(sender, ToolStripItem).Text
    End Sub
#End Region

End Class
