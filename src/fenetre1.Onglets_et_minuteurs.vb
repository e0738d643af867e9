Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
        ' Aller à l'onglet "Animations radar impacts de foudre"
        TabControl1.SelectedIndex = 5
        ' The label must match the text TabControl1_Click writes for index 5. That way the
        ' last-map menu item reads the same whether the tab was reached through this picture box
        ' or by clicking the tab header.
        AucuneCarteConsultéeToolStripMenuItem1.Text = "Animations radar impacts de foudre"
        ' The menu item's text doubles as the stored history, and copying it into the setting
        ' keeps the two identical. The Save right after writes it to disk at once, so the last map
        ' is kept even if the program later stops abnormally.
        My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        My.Settings.Save()
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click, PictureBox16.Click, PictureBox17.Click, PictureBox19.Click
        ' Aller à l'onglet des quatre premières cartes (1 à 4), enregistré comme par TabControl1_Click
        TabControl1.SelectedIndex = Array.IndexOf({PictureBox15, PictureBox16, PictureBox17, PictureBox19}, sender) + 1
        ' Changing SelectedIndex in code does not raise Click, so the handler is called directly.
        ' It comes after SelectedIndex is set because TabControl1_Click reads the new index to
        ' choose the history text. In the reverse order it would record the tab shown before the
        ' click.
        TabControl1_Click(sender, e)
    End Sub

    Private Sub PictureBox21_Click(sender As Object, e As EventArgs) Handles PictureBox21.Click
        ' Aller à l'onglet "images satellites fixes FR/EU"
        TabControl1.SelectedIndex = 6
        ' Same text as TabControl1_Click writes for index 6, so the two literals must be edited
        ' together.
        AucuneCarteConsultéeToolStripMenuItem1.Text = "Images satellites fixes FR/EU"
        My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        My.Settings.Save()
    End Sub

    Private Sub PictureBox22_Click(sender As Object, e As EventArgs) Handles PictureBox22.Click
        'Aller à l'onglet "images satellites animées FR/EU"
        TabControl1.SelectedIndex = 7
        ' Same text as TabControl1_Click writes for index 7, so the two literals must be edited
        ' together.
        AucuneCarteConsultéeToolStripMenuItem1.Text = "Images satellites animées FR/EU"
        My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        My.Settings.Save()
    End Sub

    Private Sub PictureBox20_Click(sender As Object, e As EventArgs) Handles PictureBox20.Click
        'Aller à l'onglet "Cartes avancées"
        TabControl1.SelectedIndex = 8
        ' Same text as TabControl1_Click writes for index 8, so the two literals must be edited
        ' together.
        AucuneCarteConsultéeToolStripMenuItem1.Text = "Cartes avancées"
        My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Tab 0 is shown without touching the menu item or the settings, so the recorded last map
    ''' stays the one chosen before.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Rappeler de l'onglet "À lire avant de commencer!"
        TabControl1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' SetToolTip replaces any text already set for Aide0, so repeated hovers do not stack.
    ''' </summary>
    Private Sub Aide0_MouseHover(sender As Object, e As EventArgs) Handles Aide0.MouseHover
        'info bulle de l'onglet "prévisions radar"
        ToolTip_explication.SetToolTip(Aide0, "Période de validité d'une carte : indiquée après ''VALID:'', sous la forme date-mois/heure TU. Entre parenthèses figure l'heure d'initialisation du modèle (..z), et l'échéance (T+..)." & vbCrLf & "L'indice MT est proportionnel à l'instabilité." & vbCrLf & "ISOLD (Pour ""isolated""): Orages isolés. Au maximum 24% de la zone affectée." & vbCrLf & "FEW: Orages peu nombreux. Entre 25 et 49% de la zone affectée." & vbCrLf & "SCT (Pour ""scattered""): Orages nombreux. Entre 50 et 74% de la zone affectée." & vbCrLf & "NMRS (Pour ""numerous""): Orages très nombreux. Entre 75 à 100% de la zone affectée." & vbCrLf & vbCrLf & "Pour imprimer cette légende: Sur l'écran principal: ? > Imprimer les légendes ""Pour comprendre les cartes"".")
    End Sub

    ''' <summary>
    ''' Aide1, Aide3 and Aide4 set the same text, while Aide2 differs only in its second line. Each
    ''' handler holds its own literal, so a change to the shared wording has to be repeated in every
    ''' one of them.
    ''' </summary>
    Private Sub Aide1_MouseHover(sender As Object, e As EventArgs) Handles Aide1.MouseHover
        'info bulle de l'onglet "prévisions radar"
        ToolTip_explication.SetToolTip(Aide1, "Les couleurs des impacts sont à mettre en lien avec la légende à droite." & vbCrLf & "Les couleurs indiquent depuis combien de temps l'impact à eu lieu par rapport à l'heure ""T"" en haut à droite." & vbCrLf & vbCrLf & "Pour imprimer cette légende: Sur l'écran principal: ? > Imprimer les légendes ""Pour comprendre les cartes"".")
    End Sub

    Private Sub Aide2_MouseHover(sender As Object, e As EventArgs) Handles Aide2.MouseHover
        'info bulle de l'onglet "prévisions radar"
        ToolTip_explication.SetToolTip(Aide2, "Les couleurs des impacts sont à mettre en lien avec la légende à droite." & vbCrLf & "Les couleurs indiquent l'intensité des orages en fonction des impacts de foudre." & vbCrLf & vbCrLf & "Pour imprimer cette légende: Sur l'écran principal: ? > Imprimer les légendes ""Pour comprendre les cartes"".")
    End Sub

    Private Sub Aide3_MouseHover(sender As Object, e As EventArgs) Handles Aide3.MouseHover
        'info bulle de l'onglet "prévisions radar"
        ToolTip_explication.SetToolTip(Aide3, "Les couleurs des impacts sont à mettre en lien avec la légende à droite." & vbCrLf & "Les couleurs indiquent depuis combien de temps l'impact à eu lieu par rapport à l'heure ""T"" en haut à droite." & vbCrLf & vbCrLf & "Pour imprimer cette légende: Sur l'écran principal: ? > Imprimer les légendes ""Pour comprendre les cartes"".")
    End Sub

    Private Sub Aide4_MouseHover(sender As Object, e As EventArgs) Handles Aide4.MouseHover
        'info bulle de l'onglet "prévisions radar"
        ToolTip_explication.SetToolTip(Aide4, "Les couleurs des impacts sont à mettre en lien avec la légende à droite." & vbCrLf & "Les couleurs indiquent depuis combien de temps l'impact à eu lieu par rapport à l'heure ""T"" en haut à droite." & vbCrLf & vbCrLf & "Pour imprimer cette légende: Sur l'écran principal: ? > Imprimer les légendes ""Pour comprendre les cartes"".")
    End Sub

    Private Sub Aide5_MouseHover(sender As Object, e As EventArgs) Handles Aide5.MouseHover
        'info bulle de l'onglet "NOAA / anaylse modèle"
        ToolTip_explication.SetToolTip(Aide5, "Analyse de surface avec relevés METAR." & vbCrLf & "Rouge (Haut-gauche): température en degré Celsius." & vbCrLf & "Vert (Bas-gauche): température du point de rosée en degré Celsius." & vbCrLf & "Bleu (Haut-droit): pression au niveau moyen de la mer abrégée en hPa (=mb) abrégé. Pour connaître la valeur, il faut ajouter soit un 9 ou un 10 en avant de la valeur affichée, et diviser la valeur par 10. Un seul de ces choix donnera une valeur réaliste." & vbCrLf & "Magenta (Centre-gauche): symbole temps présent." & vbCrLf & "Bleu (Centre): couverture nuageuse en octa." & vbCrLf & "Bleu (Barbule): direction et vitesse du vent en noeuds." & vbCrLf & "Orange: tendance de pression des derniers 3h en dixièmes de hPa." & vbCrLf & "Mauve (Gauche-haut-gauche): Rafale du vent en noeuds." & vbCrLf & "Haut-centre et bas-centre (Quelques stations): symboles type de nuages." & vbCrLf & "Lignes noires: pression (hPa=mb) intervalle 4 hPa, analysée avec l'algorithme de Barnes à partir des observations de surface et first guess de données modèles." & vbCrLf & "Lignes pointillées rouges: hauteur du géopotentiel à 500 hPa intervalle 6 dam, analysée avec l'algorithme de Barnes à partir des observations en altitude et first guess de données modèles." & vbCrLf & vbCrLf & "Exemple de décodage de l'identification de la date et l'heure de la carte:" & vbCrLf & "sfc = Données de surface" & vbCrLf & "100711/0800: année=2010; mois=07 (July); jour=11; 0800=08:00 UTC" & vbCrLf & "upa = Données en altitude" & vbCrLf & "100711/00: année=2010; mois=07 (July); jour=11; 00=00 UTC" & vbCrLf & vbCrLf & "Pour imprimer cette légende: Sur l'écran principal: ? > Imprimer les légendes ""Pour comprendre les cartes"".")
    End Sub

    Private Sub Aide6_MouseHover(sender As Object, e As EventArgs) Handles Aide6.MouseHover
        'info bulle de l'onglet "NOAA / anaylse modèle"
        ToolTip_explication.SetToolTip(Aide6, "850 hPa : analyse des théta'w + géopotentiel mesurés par les ballons-sondes (00h TU et 12h TU)" & vbCrLf & "850 hPa : analyse des températures + géopotentiel mesurés par les ballons-sondes (00h TU et 12h TU)" & vbCrLf & "500 hPa : analyse des températures + géopotentiel mesurés par les ballons-sondes (00h TU et 12h TU)" & vbCrLf & "250 hPa : analyse des vents + géopotentiel mesurés par les ballons-sondes (00h TU et 12h TU)" & vbCrLf & "Haut-gauche: température en degré Celsius." & vbCrLf & "Bas-gauche: point de rosée en degrée Celsius." & vbCrLf & "Haut-droit: hauteur du géopotentiel abrégée (Les trois derniers chiffres de la valeur). Si plus bas que 500 hPa, la valeur est en mètre, sinon en dam." & vbCrLf & "Barbule: vitesse et direction du vent en noeuds" & vbCrLf & "Lignes noires continues: hauteur du géopotentiel chaque 6 dam analysée avec l'algorithme de Barnes à partir des observations en altitude et first guess de données modèles." & vbCrLf & "Lignes noires pointillées (Remplissage coloré): température chaque 4 degré Celsius analysée avec l'algorithme de Barnes à partir des observations en altitude et first guess de données modèles." & vbCrLf & vbCrLf & "Exemple de décodage de l'identification de la date et l'heure de la carte:" & vbCrLf & "100710/2000: Année=2010; Mois=07 (July); Jour=10; 1200=12:00 UTC" & vbCrLf & vbCrLf & "Pour imprimer cette légende: Sur l'écran principal: ? > Imprimer les légendes ""Pour comprendre les cartes"".")
    End Sub

    Private Sub Aide7_MouseHover(sender As Object, e As EventArgs) Handles Aide7.MouseHover
        'Info bulle de l'onglet "Sondages en altitude Le SkewT logP (Stüve)"
        ToolTip_explication.SetToolTip(Aide7, "Courbe rouge: température" & vbCrLf & "Courbe bleue continue: température du thermomètre mouillé (Theta'w)" & vbCrLf & "Courbe bleue tiretée: température du point de rosée" & vbCrLf & "Courbe magenta tiretée: trajectoire d'une parcelle donnant le CAPE" & vbCrLf & "Courbe beige épaisse: température de l'atmosphère standard OACI" & vbCrLf & "Plcl: Pression du niveau de condensation par soulèvement" & vbCrLf & "Tlcl: Température du niveau de condensation par soulèvement" & vbCrLf & "Shox: Indice de Showalter" & vbCrLf & "Pwat: Eau précipitable potentielle maximale " & vbCrLf & "Cape: Energie convective potentielle disponible" & vbCrLf & "Code de couleur des surfaces :" & vbCrLf & "Jaune: L'espace qui sépare la courbe bleue (Continue) de la courbe d'état (Rouge) est colorié ainsi à l'origine (Voir ci-dessous à vert le cas particulier)." & vbCrLf & "Rouge: L'espace qui sépare l'adiabatique saturée Theta'w10 [°C] de la courbe bleue (Continue) est colorié en rouge, quand cette dernière est déportée vers la droite de cette Theta'w de référence. Plus il y a de rouge, plus la masse d'air est chaude." & vbCrLf & "Bleu: L'espace qui sépare l'adiabatique saturée Theta'w10 [°C] de la courbe bleue (Continue) quand cette dernière est déportée vers la gauche de cette Theta'w de référence. Plus il y a de bleu, plus la masse d'air est froide." & vbCrLf & "Vert: Par le jeu de la superposition des couleurs jaune et bleue, le jaune se transforme en vert qui représente alors l'humidité relative d'une couche d'air froide dont la courbe bleue (Continue) se situe à gauche de la Theta'w10 [°C]." & vbCrLf & vbCrLf & "Pour imprimer cette légende: Sur l'écran principal: ? > Imprimer les légendes ""Pour comprendre les cartes"".")
    End Sub

    ''' <summary>
    ''' Maps the browser's download progress onto ProgressBar1's own range. The bar is made visible
    ''' on every event and hidden again when the reported current progress is zero or below, so it
    ''' only stays on screen while a positive value arrives.
    ''' </summary>
    Private Sub WebBrowser1_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ProgressBar1.Visible = True
        ' e.MaximumProgress and e.CurrentProgress are Long and are narrowed to Integer here.
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        ' New Double just gives 0.0; the variable is only read after the Else branch assigns it.
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar1.Value = 0
            ProgressBar1.Visible = False
        Else
            ' VB's / operator divides as Double even for two Integers, so the ratio keeps its
            ' fraction. With maximum 10000, valeur 2500 and a bar Maximum of 100, progression is
            ' 100 * 0.25 = 25.
            progression = ProgressBar1.Maximum * (valeur / maximum)
            ' Floor then Math.Min keep the result inside the bar's range. Without the cap, 12000
            ' out of 10000 would give 120, and setting Value above Maximum throws
            ' ArgumentOutOfRangeException.
            ProgressBar1.Value =
                Math.Min(ProgressBar1.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    ''' <summary>
    ''' Same computation as WebBrowser1_ProgressChanged, applied to ProgressBar2. The handlers that
    ''' follow repeat it for other browser and bar pairs, so a change to the formula must be copied
    ''' into each one.
    ''' </summary>
    Private Sub WebBrowser2_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser2.ProgressChanged
        ProgressBar2.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar2.Value = 0
            ProgressBar2.Visible = False
        Else
            progression = ProgressBar2.Maximum * (valeur / maximum)
            ProgressBar2.Value =
                Math.Min(ProgressBar2.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    ''' <summary>
    ''' This handler pairs WebBrowser14 with ProgressBar3, not with a bar of the same number.
    ''' </summary>
    Private Sub WebBrowser14_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser14.ProgressChanged
        ' The cursor is set back to Arrow before the handler returns, so after every progress
        ' event from this browser the form's cursor is the arrow, whatever it was before.
        Me.Cursor = Cursors.WaitCursor
        ProgressBar3.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar3.Value = 0
            ProgressBar3.Visible = False
        Else
            progression = ProgressBar3.Maximum * (valeur / maximum)
            ProgressBar3.Value =
                Math.Min(ProgressBar3.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' From here the bar number matches the browser number again.
    ''' </summary>
    Private Sub WebBrowser4_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser4.ProgressChanged
        ProgressBar4.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar4.Value = 0
            ProgressBar4.Visible = False
        Else
            progression = ProgressBar4.Maximum * (valeur / maximum)
            ProgressBar4.Value =
                Math.Min(ProgressBar4.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    Private Sub WebBrowser5_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser5.ProgressChanged
        ProgressBar5.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar5.Value = 0
            ProgressBar5.Visible = False
        Else
            progression = ProgressBar5.Maximum * (valeur / maximum)
            ProgressBar5.Value =
                Math.Min(ProgressBar5.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    Private Sub WebBrowser6_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser6.ProgressChanged
        ProgressBar6.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar6.Value = 0
            ProgressBar6.Visible = False
        Else
            progression = ProgressBar6.Maximum * (valeur / maximum)
            ProgressBar6.Value =
                Math.Min(ProgressBar6.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    Private Sub WebBrowser7_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser7.ProgressChanged
        ProgressBar7.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar7.Value = 0
            ProgressBar7.Visible = False
        Else
            progression = ProgressBar7.Maximum * (valeur / maximum)
            ProgressBar7.Value =
                Math.Min(ProgressBar7.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    ''' <summary>
    ''' Like the WebBrowser14 handler, this one and the WebBrowser9 handler switch the form's cursor
    ''' around the bar update and leave it as Arrow.
    ''' </summary>
    Private Sub WebBrowser8_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser8.ProgressChanged
        Me.Cursor = Cursors.WaitCursor
        ProgressBar8.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar8.Value = 0
            ProgressBar8.Visible = False
        Else
            progression = ProgressBar8.Maximum * (valeur / maximum)
            ProgressBar8.Value =
                Math.Min(ProgressBar8.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub WebBrowser9_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser9.ProgressChanged
        Me.Cursor = Cursors.WaitCursor
        ProgressBar9.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar9.Value = 0
            ProgressBar9.Visible = False
        Else
            progression = ProgressBar9.Maximum * (valeur / maximum)
            ProgressBar9.Value =
                Math.Min(ProgressBar9.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub WebBrowser10_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser10.ProgressChanged
        ProgressBar10.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar10.Value = 0
            ProgressBar10.Visible = False
        Else
            progression = ProgressBar10.Maximum * (valeur / maximum)
            ProgressBar10.Value =
                Math.Min(ProgressBar10.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    Private Sub WebBrowser11_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser11.ProgressChanged
        ProgressBar11.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar11.Value = 0
            ProgressBar11.Visible = False
        Else
            progression = ProgressBar11.Maximum * (valeur / maximum)
            ProgressBar11.Value =
                Math.Min(ProgressBar11.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    Private Sub WebBrowser12_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser12.ProgressChanged
        ProgressBar12.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar12.Value = 0
            ProgressBar12.Visible = False
        Else
            progression = ProgressBar12.Maximum * (valeur / maximum)
            ProgressBar12.Value =
                Math.Min(ProgressBar12.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    Private Sub WebBrowser13_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser13.ProgressChanged
        ProgressBar13.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar13.Value = 0
            ProgressBar13.Visible = False
        Else
            progression = ProgressBar13.Maximum * (valeur / maximum)
            ProgressBar13.Value =
                Math.Min(ProgressBar13.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    ''' <summary>
    ''' Same computation as the handlers above, on ProgressBar15.
    ''' </summary>
    Private Sub WebBrowser15_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser15.ProgressChanged
        ProgressBar15.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar15.Value = 0
            ProgressBar15.Visible = False
        Else
            progression = ProgressBar15.Maximum * (valeur / maximum)
            ProgressBar15.Value =
                Math.Min(ProgressBar15.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    Private Sub WebBrowser16_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser16.ProgressChanged
        ProgressBar16.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar16.Value = 0
            ProgressBar16.Visible = False
        Else
            progression = ProgressBar16.Maximum * (valeur / maximum)
            ProgressBar16.Value =
                Math.Min(ProgressBar16.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    Private Sub WebBrowser17_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser17.ProgressChanged
        ProgressBar17.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar17.Value = 0
            ProgressBar17.Visible = False
        Else
            progression = ProgressBar17.Maximum * (valeur / maximum)
            ProgressBar17.Value =
                Math.Min(ProgressBar17.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    Private Sub WebBrowser18_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles WebBrowser18.ProgressChanged
        ProgressBar18.Visible = True
        Dim maximum As Integer = e.MaximumProgress
        Dim valeur As Integer = e.CurrentProgress
        Dim progression As New Double
        If valeur <= 0 Then
            ProgressBar18.Value = 0
            ProgressBar18.Visible = False
        Else
            progression = ProgressBar18.Maximum * (valeur / maximum)
            ProgressBar18.Value =
                Math.Min(ProgressBar18.Maximum, Convert.ToInt32(Math.Floor(progression)))
        End If
    End Sub

    ''' <summary>
    ''' Hands the fixed address to the shell, which opens it with the program registered for web
    ''' links. Unlike download_LinkClicked, it ignores the user's choice of in-app browser.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        'mise en place d'un lien cliquable
        Dim monsiteweb As New System.Diagnostics.Process
        monsiteweb.StartInfo.FileName = "http://www.editeur-meteo.example/"
        ' The "Open" verb asks the shell for the default action on the address.
        monsiteweb.StartInfo.Verb = "Open"
        monsiteweb.StartInfo.CreateNoWindow = True
        monsiteweb.Start()
        ' Dispose releases only the Process object held here; the browser it launched keeps
        ' running.
        monsiteweb.Dispose()
    End Sub

    ''' <summary>
    ''' Declared Friend, so code elsewhere in the assembly can call or attach it. It goes through
    ''' Ouvrir_page_web, so it follows the user's browser preference.
    ''' </summary>
    Friend Sub download_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        'mise en place d'un lien cliquable
        Ouvrir_page_web("http://www.editeur-meteo.example/telechargements.html")
    End Sub

    ''' <summary>
    ''' Opens a web page in SmartNavigator when the user chose it, else in the default browser.
    ''' </summary>
    Private Sub Ouvrir_page_web(ByVal adresse As String)
        ' The setting is read on every call, so a change of preference applies to the next page
        ' opened without a restart.
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator Then
            ' Show comes before Navigate so the Navigateur window is on screen when the page
            ' loads. Navigateur.WebBrowser1 belongs to that form, not to this form's WebBrowser1.
            Navigateur.Show()
            Navigateur.WebBrowser1.Navigate(adresse)
        Else
            ' Same shell launch as LinkLabel1_LinkClicked, used when the in-app browser is not
            ' chosen.
            Dim monsiteweb As New System.Diagnostics.Process
            monsiteweb.StartInfo.FileName = adresse
            monsiteweb.StartInfo.Verb = "Open"
            monsiteweb.StartInfo.CreateNoWindow = True
            monsiteweb.Start()
            monsiteweb.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Runs on clicks on the tab strip and is also called directly by PictureBox15_Click. It maps
    ''' the selected index to a label, stores it in the menu item and the history setting, then
    ''' saves once at the end.
    ''' </summary>
    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Click
        'Sauvegarde de l'historique de navigation

        If TabControl1.SelectedIndex = 1 Then
            ' Indices 1 to 8 each have their own label; index 0 or any other index changes nothing
            ' but still reaches the Save below. For index 3, for example, both the menu item and
            ' the setting become "Détection de cellules orageuses".
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Bulletin de vigilance"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If

        If TabControl1.SelectedIndex = 2 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Prévisions de phénomènes météorologiques dangereux"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If

        If TabControl1.SelectedIndex = 3 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Détection de cellules orageuses"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If

        If TabControl1.SelectedIndex = 4 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Radar impacts de foudre"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If

        If TabControl1.SelectedIndex = 5 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Animations radar impacts de foudre"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If

        If TabControl1.SelectedIndex = 6 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Images satellites fixes FR/EU"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If

        If TabControl1.SelectedIndex = 7 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Images satellites animées FR/EU"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If

        If TabControl1.SelectedIndex = 8 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Cartes avancées"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If
        ' Save runs whichever branch matched, so even a click that leaves the history unchanged
        ' writes the settings file.
        My.Settings.Save()

    End Sub


    ''' <summary>
    ''' TimeOfDay carries only a time part, so Format without a style turns it into the time of day
    ''' as text.
    ''' </summary>
    Private Sub temps_affichage_heure_Tick(sender As Object, e As EventArgs) Handles temps_affichage_heure.Tick
        'actualisation de l'heure dans la barre des taches
        heure.Text = Format(TimeOfDay)
    End Sub

    Private Sub temps_début_actualisation_Tick(sender As Object, e As EventArgs) Handles temps_début_actualisation.Tick 'Lancer une mise à jour de l'affichage de certaines pages toutes les 15 minutes. Ouvrir le menu et cliquer sur ouvrir réactualisation automatique.
        ' Enabling the end timer here starts the countdown after which
        ' temps_fin_actualisation_Tick clears the refresh messages. The Start call at the end of
        ' this method then finds it already enabled.
        temps_fin_actualisation.Enabled = True
        ' The explanatory balloon is shown only while this setting is True. It is switched off and
        ' saved right away, so it appears once across runs.
        If My.Settings.ZENRETIX_SM_Réactualisation_des_données_infobulles_explication Then
            ' The first argument is the balloon timeout in milliseconds.
            NotifyIcon1.ShowBalloonTip(3000, "À quoi sert la réactualisation automatique des données?", vbCrLf & "ZENRETIX Surveillance météorologique réactualise automatiquement toute les 15 minutes les données téléchargées sur les cartes météorologiques afin que vous soyez toujours à jour!", ToolTipIcon.Info)
            My.Settings.ZENRETIX_SM_Réactualisation_des_données_infobulles_explication = False
            My.Settings.Save()

        End If

        ' If the manual refresh message is still on screen, the automatic one is cleared and its
        ' indicator hidden, so the two messages never show together. The test compares exact text,
        ' so this literal must stay identical to the one written to texte_reactualisation_manuel.
        If texte_reactualisation_manuel.Text = "Les données ont été mises à jour..." Then
            texte_reactualisation_automatique.Text = ""
            miseajour_auto.Visible = False
        Else
            texte_reactualisation_automatique.Text = "Les données ont été mises à jour automatiquement..."
            miseajour_auto.Visible = True

        End If
        If My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation Then
            ' Background playback returns at once, so the sound plays while the maps start
            ' reloading.
            My.Computer.Audio.Play(My.Resources.Notify, AudioPlayMode.Background)
        End If
        ' The reloads start after the messages are set, so the notice is already visible as the
        ' maps change.
        Réactualiser_cartes()
        temps_fin_actualisation.Start()

    End Sub

    ''' <summary>
    ''' Refreshes every map of the form, for the automatic and the manual refresh.
    ''' </summary>
    Private Sub Réactualiser_cartes()
        ' Each Refresh reloads the page already in the control. For browsers with a
        ' ProgressChanged handler above, the reload can bring their progress bar back into view.
        WebBrowser1.Refresh()
        WebBrowser2.Refresh()
        WebBrowser3.Refresh()
        WebBrowser4.Refresh()
        WebBrowser5.Refresh()
        WebBrowser6.Refresh()
        WebBrowser7.Refresh()
        WebBrowser8.Refresh()
        WebBrowser81.Refresh()
        WebBrowser9.Refresh()
        WebBrowser91.Refresh()
        WebBrowser10.Refresh()
        WebBrowser101.Refresh()
        WebBrowser11.Refresh()
        WebBrowser111.Refresh()
        WebBrowser112.Refresh()
        WebBrowser12.Refresh()
        WebBrowser121.Refresh()
        WebBrowser13.Refresh()
        WebBrowser131.Refresh()
        WebBrowser14.Refresh()
        WebBrowser15.Refresh()
        WebBrowser16.Refresh()
        WebBrowser17.Refresh()
        WebBrowser18.Refresh()
        Webbrowser_image_1.Refresh()
        Webbrowser_image_2.Refresh()
        Webbrowser_image_3.Refresh()
    End Sub

    ''' <summary>
    ''' This only clears the refresh messages and stops its own timer; temps_début_actualisation_Tick restarts it.
    ''' </summary>
    Private Sub temps_fin_actualisation_Tick(sender As Object, e As EventArgs) Handles temps_fin_actualisation.Tick
        ' Both messages and both indicators are cleared, so a manual-refresh notice is removed by
        ' the same tick as the automatic one.
        texte_reactualisation_manuel.Text = ""
        texte_reactualisation_automatique.Text = ""
        miseajour_auto.Visible = False
        miseajour_manuel.Visible = False
        temps_fin_actualisation.Stop()
    End Sub

    Private Sub temps_affichage_infobulle_Tick(sender As Object, e As EventArgs) Handles temps_affichage_infobulle.Tick
        ' Stopping right after the call turns this timer into a one-shot delay before the first
        ' full tooltip.
        Infobulles_mode_complet()
        temps_affichage_infobulle.Stop()
        ' From now on the status is refreshed every 5 minutes between the full checks.
        temps_maj_infobulle_statut.Start()
    End Sub

    Private Sub temps_affichage_infobulle_rappel_Tick(sender As Object, e As EventArgs) Handles temps_affichage_infobulle_rappel.Tick
        ' Unlike temps_affichage_infobulle, this timer is not stopped here, so the full tooltip
        ' repeats at every interval while the timer is enabled.
        Infobulles_mode_complet()
    End Sub

    Private Sub temps_maj_infobulle_statut_Tick(sender As Object, e As EventArgs) Handles temps_maj_infobulle_statut.Tick
        ' Repeats for as long as temps_maj_infobulle_statut runs, which begins once
        ' temps_affichage_infobulle_Tick has fired.
        infobulle_maj_statut()
    End Sub

    Private Sub temps_maj_infobulle_statut_maj_Tick(sender As Object, e As EventArgs) Handles temps_maj_infobulle_statut_maj.Tick
        infobulle_maj_statut()
        ' Stop and Enabled = False have the same effect. Either one leaves this timer idle until
        ' something enables it again, so each enabling gives one status update.
        temps_maj_infobulle_statut_maj.Stop()
        temps_maj_infobulle_statut_maj.Enabled = False
    End Sub

    Private Sub Vérification_arrêt_incorrect_Tick(sender As Object, e As EventArgs) Handles Vérification_arrêt_incorrect.Tick
        ' True here means the flag set at the end of an earlier run's check was still set when
        ' this run started.
        If My.Settings.ZENRETIX_SM_Arrêt_incorrect Then
            ' Stopped before the message box because MsgBox keeps processing window messages.
            ' Otherwise the timer could fire again and open a second box while the first one is
            ' waiting.
            Vérification_arrêt_incorrect.Stop()
            Dim messagebox_erreur As MsgBoxResult = MsgBox("ZENRETIX Surveillance météorologique ne s'est pas fermé correctement!" & vbCrLf & "Vous pouvez nous envoyer un message d'erreur afin de nous décrire ce problème et ainsi nous aider à le corriger." & vbCrLf & vbCrLf & "Souhaitez-vous ouvrir l'utilitaire de report de bug?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Gestion des arrêts non planifiés")
            My.Settings.ZENRETIX_SM_Arrêt_incorrect = True
            My.Settings.Save()
            If messagebox_erreur = MsgBoxResult.Yes Then
                ' Show is not modal, so the label text on the next line is set right after the
                ' dialog appears, and this method goes on without waiting for the user.
                Dialog1.Show()
                Dialog1.lien_ouverture_prog.Text = "Gestion des arrêts non planifiés"
            Else
            End If
            ' Records that a report about the last abnormal stop applies; the Else branch clears
            ' it when the previous run did not leave the flag set.
            My.Settings.ZENRETIX_SM_Affichage_rapport_dernier_arrêt_incorrect = True
        Else
            My.Settings.ZENRETIX_SM_Affichage_rapport_dernier_arrêt_incorrect = False
        End If
        ' Set in both branches and saved at once, so the flag marks this run as in progress. If it
        ' is still True at the next start, that start takes the branch above.
        My.Settings.ZENRETIX_SM_Arrêt_incorrect = True
        My.Settings.Save()
        ' Disabling the timer makes this check run once per enabling.
        Vérification_arrêt_incorrect.Enabled = False
    End Sub

    Private Sub Gestion_arrêt_incorrect_Tick(sender As Object, e As EventArgs) Handles Gestion_arrêt_incorrect.Tick
        ' Each tick overwrites the stamp, so after an abnormal stop the stored date and time are
        ' those of the last tick, late by at most one timer interval.
        My.Settings.ZENRETIX_SM_Date_dernier_arrêt_incorrect = Today
        ' Today keeps only the date and TimeOfDay only the time, so both settings are needed to
        ' rebuild the moment.
        My.Settings.ZENRETIX_SM_Heure_dernier_arrêt_incorrect = TimeOfDay
        ' Saved on every tick, so the stamp is already on disk if the process ends without a
        ' normal exit.
        My.Settings.Save()
    End Sub

    Private Sub Vérification_licence_produit_Tick(sender As Object, e As EventArgs) Handles Vérification_licence_produit.Tick
        ' Only stops and disables itself, so it fires once per enabling and changes nothing else.
        Vérification_licence_produit.Stop()
        Vérification_licence_produit.Enabled = False
    End Sub
End Class
