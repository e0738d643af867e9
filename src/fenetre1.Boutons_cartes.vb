Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

#Region "Navigation entre les cartes"
    ''' <summary>
    ''' The saved name of the last map selects its tab: index 0 is home and 1 to 8 are the map tabs
    ''' in this order. Names must match the stored value exactly; an empty or unknown value matches
    ''' no Case and leaves the current tab.
    ''' </summary>
    Private Sub AucuneCarteConsultéeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AucuneCarteConsultéeToolStripMenuItem1.Click
        ' Retour à l'onglet de la dernière carte consultée, enregistrée par TabControl1_Click et les raccourcis de l'accueil
        Select Case My.Settings.ZENRETIX_SM_historique_carte
            Case "Bulletin de vigilance" : TabControl1.SelectedIndex = 1
            Case "Prévisions de phénomènes météorologiques dangereux" : TabControl1.SelectedIndex = 2
            Case "Détection de cellules orageuses" : TabControl1.SelectedIndex = 3
            Case "Radar impacts de foudre" : TabControl1.SelectedIndex = 4
            Case "Animations radar impacts de foudre" : TabControl1.SelectedIndex = 5
            Case "Images satellites fixes FR/EU" : TabControl1.SelectedIndex = 6
            Case "Images satellites animées FR/EU" : TabControl1.SelectedIndex = 7
            Case "Cartes avancées" : TabControl1.SelectedIndex = 8
        End Select
    End Sub

    Private Sub ToolStripButton_Accueil_Click(sender As Object, e As EventArgs) Handles ToolStripButton_Accueil.Click, AccueilZENRETIXToolStripMenuItem.Click
        ' Index 0 is the home tab, shared by the toolbar button and the menu item.
        TabControl1.SelectedIndex = 0
    End Sub
#End Region

#Region "Commandes des cartes"
    ''' <summary>
    ''' Address of the storm-probability map for a forecast hour ("+18H" or "18").
    ''' </summary>
    Friend Shared Function Adresse_prévision_orages(ByVal heure As String) As String
        ' Trim removes any number of '+' and 'H' characters, and only from the ends, so "+18H" and
        ' "18" both give "18". Trim is case-sensitive, so "12h" stays "12h".
        Return "http://ows.public.sembach.af.mil/gifImages/21OWS_EUROPE_FITL_THUNDERSTORM-STANDARD_" & heure.Trim("+"c, "H"c) & ".gif"
    End Function

    Private Sub Button_heure_Click(sender As Object, e As EventArgs) Handles Button12h.Click, Button18H.Click, Button24H.Click, Button30H.Click, Button36H.Click, Button42H.Click, Button48H.Click
        ' One handler serves the seven hour buttons, and the sender is the clicked button.
        Dim bouton As Button = CType(sender, Button)
        WebBrowser14.Navigate(Adresse_prévision_orages(bouton.Text))
        ' The label shows the button's text unchanged, with its + or H.
        heureH.Text = bouton.Text
    End Sub

    ''' <summary>
    ''' Shows the sounding of a station (its WMO number) in both sounding maps.
    ''' </summary>
    Private Sub Afficher_radiosondage(ByVal bouton As Button, ByVal station As String)
        ' The same station code names the image in both sounding browsers, so both always show the
        ' same station. The label takes the button's text.
        WebBrowser16.Navigate("http://meteocentre.com/upper/" & station & ".gif")
        WebBrowser17.Navigate("http://www.wzkarten.de/pics/" & station & ".gif")
        radiosondage_nom_ville.Text = bouton.Text
    End Sub

    Private Sub Radiosondage_ajaccio_Click(sender As Object, e As EventArgs) Handles Radiosondage_ajaccio.Click
        ' Each station button passes its own code and itself, so its text becomes the displayed
        ' city name.
        Afficher_radiosondage(Radiosondage_ajaccio, "07761")
    End Sub

    Private Sub Radiosondage_bordeaux_Click(sender As Object, e As EventArgs) Handles Radiosondage_bordeaux.Click
        Afficher_radiosondage(Radiosondage_bordeaux, "07510")
    End Sub

    Private Sub Radiosondage_brest_Click(sender As Object, e As EventArgs) Handles Radiosondage_brest.Click
        Afficher_radiosondage(Radiosondage_brest, "07110")
    End Sub

    Private Sub Radiosondage_nancy_Click(sender As Object, e As EventArgs) Handles Radiosondage_nancy.Click
        Afficher_radiosondage(Radiosondage_nancy, "07180")
    End Sub

    Private Sub Radiosondage_nimes_Click(sender As Object, e As EventArgs) Handles Radiosondage_nimes.Click
        Afficher_radiosondage(Radiosondage_nimes, "07645")
    End Sub

    Private Sub Radiosondage_trappes_Click(sender As Object, e As EventArgs) Handles Radiosondage_trappes.Click
        Afficher_radiosondage(Radiosondage_trappes, "07145")
    End Sub

    ''' <summary>
    ''' Shows an altitude analysis (its map name on the analysis site).
    ''' </summary>
    Private Sub Afficher_analyse(ByVal bouton As Button, ByVal carte As String)
        ' The map name is the image's file name on the analysis site; the label takes the button's
        ' text.
        WebBrowser18.Navigate("http://meteocentre.com/analyse/local/" & carte & ".gif")
        analyse_type.Text = bouton.Text
    End Sub

    Private Sub Analyse_850_1_Click(sender As Object, e As EventArgs) Handles Analyse_850_1.Click
        ' The two 850 buttons show two different maps of the same level.
        Afficher_analyse(Analyse_850_1, "eur_850_tpw")
    End Sub

    Private Sub Analyse_850_2_Click(sender As Object, e As EventArgs) Handles Analyse_850_2.Click
        Afficher_analyse(Analyse_850_2, "eur_850")
    End Sub

    Private Sub Analyse_500_Click(sender As Object, e As EventArgs) Handles Analyse_500.Click
        Afficher_analyse(Analyse_500, "eur_500")
    End Sub

    Private Sub Analyse_250_Click(sender As Object, e As EventArgs) Handles Analyse_250.Click
        Afficher_analyse(Analyse_250, "eur_250")
    End Sub

    Private Sub Control_animation1_Click(sender As Object, e As EventArgs) Handles Control_animation1.Click
        ' Each control selects a fixed page of its own nested tab control. Selection is by page,
        ' not by index, so reordering pages keeps it pointing at the same one.
        TabControl4.SelectedTab = TabPage16
    End Sub

    Private Sub Control_animation2_Click(sender As Object, e As EventArgs) Handles Control_animation2.Click
        TabControl5.SelectedTab = TabPage18
    End Sub

    Private Sub Control_animation3_Click(sender As Object, e As EventArgs) Handles Control_animation3.Click
        TabControl8.SelectedTab = TabPage24
    End Sub

    Private Sub Control_fixe1_Click(sender As Object, e As EventArgs) Handles Control_fixe1.Click
        TabControl6.SelectedTab = TabPage20
    End Sub

    Private Sub Control_fixe2_Click(sender As Object, e As EventArgs) Handles Control_fixe2.Click
        TabControl7.SelectedTab = TabPage22
    End Sub

    Private Sub Revenir_carte_vigilance_Click(sender As Object, e As EventArgs) Handles Revenir_carte_vigilance.Click
        ' This goes back to the vigilance home page, unlike actualisation1, which reloads whatever
        ' page WebBrowser1 shows now.
        WebBrowser1.Navigate("http://france.meteofrance.com/vigilance/Accueil")
    End Sub

    Private Sub Voir_rapport1_Click(sender As Object, e As EventArgs) Handles Voir_rapport1.Click
        ' The reports open through Ouvrir_page_web, not in a map browser.
        Ouvrir_page_web("http://www.keraunos.org/rapport-previsions-orages-du-jour.html")
    End Sub

    Private Sub voir_rapport2_Click(sender As Object, e As EventArgs) Handles voir_rapport2.Click
        Ouvrir_page_web("http://www.keraunos.org/rapport-previsions-orages-moyen-terme.html")
    End Sub
#End Region

#Region "Réactualisation des cartes"
    Private Sub actualisation1_Click(sender As Object, e As EventArgs) Handles actualisation1.Click
        ' Refresh reloads each browser's current page, so a map the user has navigated away from
        ' is not restored.
        WebBrowser1.Refresh()
    End Sub

    Private Sub actualisation2_Click(sender As Object, e As EventArgs) Handles actualisation2.Click
        WebBrowser2.Refresh()
    End Sub

    Private Sub actualisation3_Click(sender As Object, e As EventArgs) Handles actualisation3.Click
        WebBrowser3.Refresh()
    End Sub

    Private Sub actualisation4_Click(sender As Object, e As EventArgs) Handles actualisation4.Click
        WebBrowser4.Refresh()
    End Sub

    Private Sub actualisation5_Click(sender As Object, e As EventArgs) Handles actualisation5.Click
        WebBrowser5.Refresh()
    End Sub

    Private Sub actualisation6_Click(sender As Object, e As EventArgs) Handles actualisation6.Click
        WebBrowser6.Refresh()
    End Sub

    Private Sub actualisation7_Click(sender As Object, e As EventArgs) Handles actualisation7.Click
        WebBrowser7.Refresh()
    End Sub

    Private Sub actualisation8_Click(sender As Object, e As EventArgs) Handles actualisation8.Click
        ' Buttons that are tied to several browsers refresh all of them together.
        WebBrowser8.Refresh()
        WebBrowser81.Refresh()
    End Sub

    Private Sub actualisation9_Click(sender As Object, e As EventArgs) Handles actualisation9.Click
        WebBrowser9.Refresh()
        WebBrowser91.Refresh()
    End Sub

    Private Sub actualisation10_Click(sender As Object, e As EventArgs) Handles actualisation10.Click
        WebBrowser10.Refresh()
        WebBrowser101.Refresh()
    End Sub

    Private Sub actualisation11_Click(sender As Object, e As EventArgs) Handles actualisation11.Click
        WebBrowser11.Refresh()
        WebBrowser111.Refresh()
        ' This one covers three browsers.
        WebBrowser112.Refresh()
    End Sub

    Private Sub actualisation12_Click(sender As Object, e As EventArgs) Handles actualisation12.Click
        WebBrowser12.Refresh()
        WebBrowser121.Refresh()
    End Sub

    Private Sub actualisation13_Click(sender As Object, e As EventArgs) Handles actualisation13.Click
        WebBrowser13.Refresh()
        WebBrowser131.Refresh()
    End Sub

    Private Sub actualisation15_Click(sender As Object, e As EventArgs) Handles actualisation15.Click
        WebBrowser15.Refresh()
    End Sub

    Private Sub actualisation16_Click(sender As Object, e As EventArgs) Handles actualisation16.Click
        ' Both sounding browsers are reloaded together and keep the station currently shown.
        WebBrowser16.Refresh()
        WebBrowser17.Refresh()
    End Sub

    Private Sub actualisation18_Click(sender As Object, e As EventArgs) Handles actualisation18.Click
        ' The currently shown analysis is kept.
        WebBrowser18.Refresh()
    End Sub

    Private Sub actualisation19_Click(sender As Object, e As EventArgs) Handles actualisation19.Click
        WebBrowser19.Refresh()
    End Sub

    Private Sub actualisation32_Click(sender As Object, e As EventArgs) Handles actualisation32.Click
        ' These image controls are reloaded with Load() rather than Refresh().
        Webbrowser_image_1.Load()
    End Sub

    Private Sub actualisation33_Click(sender As Object, e As EventArgs) Handles actualisation33.Click
        Webbrowser_image_2.Load()
        Webbrowser_image_3.Load()
    End Sub

    Private Sub actualisation34_Click(sender As Object, e As EventArgs) Handles actualisation34.Click
        ' WebBrowser14 keeps the forecast hour chosen by Button_heure_Click, since its current
        ' address is reloaded.
        WebBrowser14.Refresh()
    End Sub
#End Region

End Class
