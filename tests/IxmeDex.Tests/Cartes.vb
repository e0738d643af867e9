''' <summary>
''' Tests map navigation in the main window. Home shortcuts (PictureBoxes, clicked through Cliquer)
''' and clicks on TabControl1 select a tab and store its name in ZENRETIX_SM_historique_carte. The
''' menu item AucuneCarteConsultéeToolStripMenuItem1 shows that name and reopens the tab, and a
''' second window from Fenêtre reads it back as a next launch would. The last test drives the map
''' commands and checks their labels, the sub-tab they select, and the forecast address built from
''' the hour label.
''' </summary>
Public Class Cartes

    <Fact>
    Public Sub Un_raccourci_de_l_accueil_enregistre_la_carte_que_le_menu_rouvre()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' This shortcut opens tab 5 and records its name as the last map viewed.
                       Cliquer(f.PictureBox18)
                       Assert.Equal(5, f.TabControl1.SelectedIndex)
                       Assert.Equal("Animations radar impacts de foudre", Réglages.ZENRETIX_SM_historique_carte)
                       f.ToolStripButton_Accueil.PerformClick()
                       Assert.Equal(0, f.TabControl1.SelectedIndex)
                       ' Once on the home tab (index 0), the menu entry must return to the
                       ' recorded tab 5.
                       f.AucuneCarteConsultéeToolStripMenuItem1.PerformClick()
                       Assert.Equal(5, f.TabControl1.SelectedIndex)

                       Dim suivante As IxmeDex.fenetre1 = Fenêtre()
                       Assert.Equal("Animations radar impacts de foudre", suivante.AucuneCarteConsultéeToolStripMenuItem1.Text)

                       ' Les raccourcis des quatre premières cartes, dans l'ordre de la colonne
                       Dim onglet As Integer = 0
                       ' The counter is increased before each click, so these four shortcuts must
                       ' open tabs 1 to 4 in this order. Each time, the menu must come back to the
                       ' tab just opened.
                       For Each raccourci As PictureBox In {suivante.PictureBox15, suivante.PictureBox16, suivante.PictureBox17, suivante.PictureBox19}
                           onglet += 1
                           Cliquer(raccourci)
                           Assert.Equal(onglet, suivante.TabControl1.SelectedIndex)
                           suivante.ToolStripButton_Accueil.PerformClick()
                           suivante.AucuneCarteConsultéeToolStripMenuItem1.PerformClick()
                           Assert.Equal(onglet, suivante.TabControl1.SelectedIndex)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub Chaque_onglet_a_son_historique_et_le_menu_y_revient()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       For onglet As Integer = 1 To 8
                           f.TabControl1.SelectedIndex = onglet
                           ' Clicking the tab control records the tab now selected; returning to
                           ' tab 0 then checks that the menu reopens it.
                           Cliquer(f.TabControl1)
                           f.TabControl1.SelectedIndex = 0
                           f.AucuneCarteConsultéeToolStripMenuItem1.PerformClick()
                           Assert.Equal(onglet, f.TabControl1.SelectedIndex)
                       Next
                       ' After the loop the last recorded tab is index 8, which the menu names
                       ' "Cartes avancées".
                       Assert.Equal("Cartes avancées", f.AucuneCarteConsultéeToolStripMenuItem1.Text)
                       Cliquer(f.PictureBox22)
                       ' The menu text follows the text of the tab page each shortcut records.
                       Assert.Equal(f.TabPage7.Text, f.AucuneCarteConsultéeToolStripMenuItem1.Text)
                       Cliquer(f.PictureBox20)
                       Assert.Equal(f.TabPage25.Text, f.AucuneCarteConsultéeToolStripMenuItem1.Text)
                       Cliquer(f.PictureBox1)
                       ' PictureBox1 leads back to the home tab, index 0.
                       Assert.Equal(0, f.TabControl1.SelectedIndex)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Les_commandes_des_cartes_changent_la_carte_et_son_libelle()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       Cliquer(f.Button30H)
                       Assert.Equal("+30H", f.heureH.Text)
                       Cliquer(f.Radiosondage_brest)
                       Assert.Equal("Brest", f.radiosondage_nom_ville.Text)
                       Cliquer(f.Analyse_500)
                       Assert.Equal("T°C 500 hPa", f.analyse_type.Text)
                       Cliquer(f.Control_animation1)
                       Assert.Same(f.TabPage16, f.TabControl4.SelectedTab)
                       Cliquer(f.Control_fixe1)
                       Assert.Same(f.TabPage20, f.TabControl6.SelectedTab)
                       Cliquer(f.Control_animation3)
                       Assert.Same(f.TabPage24, f.TabControl8.SelectedTab)
                       ' For "+30H" the address ends in THUNDERSTORM-STANDARD_30.gif, the same
                       ' hour Button30H put in heureH. The function is shared, so it is called on
                       ' the type.
                       Assert.EndsWith("THUNDERSTORM-STANDARD_30.gif", IxmeDex.fenetre1.Adresse_prévision_orages("+30H"))
                   End Sub)
    End Sub

End Class
