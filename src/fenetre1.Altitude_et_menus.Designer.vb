Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''Windows Form Designer generated code
    ''' NE PAS MODIFIER cette méthode avec l'éditeur de code.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent_altitude_et_menus()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        Me.WebBrowser15.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser15.Name = "WebBrowser15"
        Me.WebBrowser15.ScriptErrorsSuppressed = True
        Me.WebBrowser15.Size = New System.Drawing.Size(1376, 653)
        Me.WebBrowser15.TabIndex = 4
        Me.WebBrowser15.Url = New System.Uri("http://meteocentre.com/analyse/local/fr.gif?1235423366", System.UriKind.Absolute)
        '
        'TabPage27
        '
        Me.TabPage27.Controls.Add(Me.ProgressBar16)
        Me.TabPage27.Controls.Add(Me.ProgressBar17)
        Me.TabPage27.Controls.Add(Me.WebBrowser17)
        Me.TabPage27.Controls.Add(Me.Panel2)
        Me.TabPage27.Controls.Add(Me.WebBrowser16)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(1382, 659)
        Me.TabPage27.TabIndex = 1
        Me.TabPage27.Text = "Radiosondages"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'ProgressBar16
        '
        Me.ProgressBar16.Location = New System.Drawing.Point(459, 631)
        Me.ProgressBar16.Name = "ProgressBar16"
        Me.ProgressBar16.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar16.TabIndex = 24
        '
        'ProgressBar17
        '
        Me.ProgressBar17.Location = New System.Drawing.Point(1259, 631)
        Me.ProgressBar17.Name = "ProgressBar17"
        Me.ProgressBar17.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar17.TabIndex = 23
        '
        'WebBrowser17
        '
        Me.WebBrowser17.Location = New System.Drawing.Point(584, 35)
        Me.WebBrowser17.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser17.Name = "WebBrowser17"
        Me.WebBrowser17.ScriptErrorsSuppressed = True
        Me.WebBrowser17.Size = New System.Drawing.Size(795, 621)
        Me.WebBrowser17.TabIndex = 9
        Me.WebBrowser17.Url = New System.Uri("http://www.wzkarten.de/pics/07761.gif", System.UriKind.Absolute)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Aide7)
        Me.Panel2.Controls.Add(Me.Button_mail15)
        Me.Panel2.Controls.Add(Me.radiosondage_nom_ville)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Radiosondage_trappes)
        Me.Panel2.Controls.Add(Me.Radiosondage_ajaccio)
        Me.Panel2.Controls.Add(Me.Radiosondage_nimes)
        Me.Panel2.Controls.Add(Me.Radiosondage_nancy)
        Me.Panel2.Controls.Add(Me.Radiosondage_brest)
        Me.Panel2.Controls.Add(Me.actualisation16)
        Me.Panel2.Controls.Add(Me.Radiosondage_bordeaux)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1376, 29)
        Me.Panel2.TabIndex = 8
        '
        'Aide7
        '
        Me.Aide7.BackColor = System.Drawing.Color.White
        Me.Aide7.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide7.Image = CType(resources.GetObject("Aide7.Image"), System.Drawing.Image)
        Me.Aide7.Location = New System.Drawing.Point(1296, 6)
        Me.Aide7.Name = "Aide7"
        Me.Aide7.Size = New System.Drawing.Size(17, 17)
        Me.Aide7.TabIndex = 71
        Me.Aide7.TabStop = False
        '
        'Button_mail15
        '
        Me.Button_mail15.Image = CType(resources.GetObject("Button_mail15.Image"), System.Drawing.Image)
        Me.Button_mail15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail15.Location = New System.Drawing.Point(1319, 3)
        Me.Button_mail15.Name = "Button_mail15"
        Me.Button_mail15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail15.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail15.TabIndex = 29
        Me.Button_mail15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail15.UseVisualStyleBackColor = True
        '
        'radiosondage_nom_ville
        '
        Me.radiosondage_nom_ville.AutoSize = True
        Me.radiosondage_nom_ville.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radiosondage_nom_ville.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.radiosondage_nom_ville.Location = New System.Drawing.Point(553, 8)
        Me.radiosondage_nom_ville.Name = "radiosondage_nom_ville"
        Me.radiosondage_nom_ville.Size = New System.Drawing.Size(49, 13)
        Me.radiosondage_nom_ville.TabIndex = 10
        Me.radiosondage_nom_ville.Text = "Ajaccio"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(512, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Ville de:"
        '
        'Radiosondage_trappes
        '
        Me.Radiosondage_trappes.Location = New System.Drawing.Point(408, 3)
        Me.Radiosondage_trappes.Name = "Radiosondage_trappes"
        Me.Radiosondage_trappes.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_trappes.TabIndex = 6
        Me.Radiosondage_trappes.Text = "Trappes"
        Me.Radiosondage_trappes.UseVisualStyleBackColor = True
        '
        'Radiosondage_ajaccio
        '
        Me.Radiosondage_ajaccio.Location = New System.Drawing.Point(3, 3)
        Me.Radiosondage_ajaccio.Name = "Radiosondage_ajaccio"
        Me.Radiosondage_ajaccio.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_ajaccio.TabIndex = 1
        Me.Radiosondage_ajaccio.Text = "Ajaccio"
        Me.Radiosondage_ajaccio.UseVisualStyleBackColor = True
        '
        'Radiosondage_nimes
        '
        Me.Radiosondage_nimes.Location = New System.Drawing.Point(327, 3)
        Me.Radiosondage_nimes.Name = "Radiosondage_nimes"
        Me.Radiosondage_nimes.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_nimes.TabIndex = 5
        Me.Radiosondage_nimes.Text = "Nimes"
        Me.Radiosondage_nimes.UseVisualStyleBackColor = True
        '
        'Radiosondage_nancy
        '
        Me.Radiosondage_nancy.Location = New System.Drawing.Point(246, 3)
        Me.Radiosondage_nancy.Name = "Radiosondage_nancy"
        Me.Radiosondage_nancy.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_nancy.TabIndex = 4
        Me.Radiosondage_nancy.Text = "Nancy"
        Me.Radiosondage_nancy.UseVisualStyleBackColor = True
        '
        'Radiosondage_brest
        '
        Me.Radiosondage_brest.Location = New System.Drawing.Point(165, 3)
        Me.Radiosondage_brest.Name = "Radiosondage_brest"
        Me.Radiosondage_brest.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_brest.TabIndex = 3
        Me.Radiosondage_brest.Text = "Brest"
        Me.Radiosondage_brest.UseVisualStyleBackColor = True
        '
        'actualisation16
        '
        Me.actualisation16.Image = CType(resources.GetObject("actualisation16.Image"), System.Drawing.Image)
        Me.actualisation16.Location = New System.Drawing.Point(1349, 3)
        Me.actualisation16.Name = "actualisation16"
        Me.actualisation16.Size = New System.Drawing.Size(24, 23)
        Me.actualisation16.TabIndex = 29
        Me.actualisation16.UseVisualStyleBackColor = True
        '
        'Radiosondage_bordeaux
        '
        Me.Radiosondage_bordeaux.Location = New System.Drawing.Point(84, 3)
        Me.Radiosondage_bordeaux.Name = "Radiosondage_bordeaux"
        Me.Radiosondage_bordeaux.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_bordeaux.TabIndex = 2
        Me.Radiosondage_bordeaux.Text = "Bordeaux"
        Me.Radiosondage_bordeaux.UseVisualStyleBackColor = True
        '
        'WebBrowser16
        '
        Me.WebBrowser16.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser16.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser16.Name = "WebBrowser16"
        Me.WebBrowser16.ScriptErrorsSuppressed = True
        Me.WebBrowser16.Size = New System.Drawing.Size(575, 621)
        Me.WebBrowser16.TabIndex = 2
        Me.WebBrowser16.Url = New System.Uri("http://meteocentre.com/upper/07761.gif", System.UriKind.Absolute)
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.ProgressBar18)
        Me.TabPage28.Controls.Add(Me.WebBrowser18)
        Me.TabPage28.Controls.Add(Me.Panel3)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(1382, 659)
        Me.TabPage28.TabIndex = 2
        Me.TabPage28.Text = "Analyses d'altitude"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'ProgressBar18
        '
        Me.ProgressBar18.Location = New System.Drawing.Point(1259, 631)
        Me.ProgressBar18.Name = "ProgressBar18"
        Me.ProgressBar18.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar18.TabIndex = 21
        '
        'WebBrowser18
        '
        Me.WebBrowser18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser18.Location = New System.Drawing.Point(3, 32)
        Me.WebBrowser18.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser18.Name = "WebBrowser18"
        Me.WebBrowser18.ScriptErrorsSuppressed = True
        Me.WebBrowser18.Size = New System.Drawing.Size(1376, 624)
        Me.WebBrowser18.TabIndex = 10
        Me.WebBrowser18.Url = New System.Uri("http://meteocentre.com/analyse/local/eur_850_tpw.gif?1216044936", System.UriKind.Absolute)
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.analyse_type)
        Me.Panel3.Controls.Add(Me.Analyse_altitude)
        Me.Panel3.Controls.Add(Me.Button_mail16)
        Me.Panel3.Controls.Add(Me.Analyse_250)
        Me.Panel3.Controls.Add(Me.Analyse_500)
        Me.Panel3.Controls.Add(Me.Analyse_850_2)
        Me.Panel3.Controls.Add(Me.Analyse_850_1)
        Me.Panel3.Controls.Add(Me.actualisation18)
        Me.Panel3.Controls.Add(Me.Aide6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1376, 29)
        Me.Panel3.TabIndex = 9
        '
        'analyse_type
        '
        Me.analyse_type.AutoSize = True
        Me.analyse_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.analyse_type.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.analyse_type.Location = New System.Drawing.Point(620, 8)
        Me.analyse_type.Name = "analyse_type"
        Me.analyse_type.Size = New System.Drawing.Size(103, 13)
        Me.analyse_type.TabIndex = 77
        Me.analyse_type.Text = "Thêta'w 850 hPa"
        '
        'Analyse_altitude
        '
        Me.Analyse_altitude.AutoSize = True
        Me.Analyse_altitude.Location = New System.Drawing.Point(488, 8)
        Me.Analyse_altitude.Name = "Analyse_altitude"
        Me.Analyse_altitude.Size = New System.Drawing.Size(135, 13)
        Me.Analyse_altitude.TabIndex = 11
        Me.Analyse_altitude.Text = "Analyses d'altitude de type:"
        '
        'Button_mail16
        '
        Me.Button_mail16.Image = CType(resources.GetObject("Button_mail16.Image"), System.Drawing.Image)
        Me.Button_mail16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail16.Location = New System.Drawing.Point(1319, 3)
        Me.Button_mail16.Name = "Button_mail16"
        Me.Button_mail16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail16.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail16.TabIndex = 29
        Me.Button_mail16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail16.UseVisualStyleBackColor = True
        '
        'Analyse_250
        '
        Me.Analyse_250.Location = New System.Drawing.Point(351, 3)
        Me.Analyse_250.Name = "Analyse_250"
        Me.Analyse_250.Size = New System.Drawing.Size(110, 23)
        Me.Analyse_250.TabIndex = 76
        Me.Analyse_250.Text = "Vent 250 hPa"
        Me.Analyse_250.UseVisualStyleBackColor = True
        '
        'Analyse_500
        '
        Me.Analyse_500.Location = New System.Drawing.Point(235, 3)
        Me.Analyse_500.Name = "Analyse_500"
        Me.Analyse_500.Size = New System.Drawing.Size(110, 23)
        Me.Analyse_500.TabIndex = 75
        Me.Analyse_500.Text = "T°C 500 hPa"
        Me.Analyse_500.UseVisualStyleBackColor = True
        '
        'Analyse_850_2
        '
        Me.Analyse_850_2.Location = New System.Drawing.Point(119, 3)
        Me.Analyse_850_2.Name = "Analyse_850_2"
        Me.Analyse_850_2.Size = New System.Drawing.Size(110, 23)
        Me.Analyse_850_2.TabIndex = 74
        Me.Analyse_850_2.Text = "T°C 850 hPa"
        Me.Analyse_850_2.UseVisualStyleBackColor = True
        '
        'Analyse_850_1
        '
        Me.Analyse_850_1.Location = New System.Drawing.Point(3, 3)
        Me.Analyse_850_1.Name = "Analyse_850_1"
        Me.Analyse_850_1.Size = New System.Drawing.Size(110, 23)
        Me.Analyse_850_1.TabIndex = 73
        Me.Analyse_850_1.Text = "Thêta'w 850 hPa"
        Me.Analyse_850_1.UseVisualStyleBackColor = True
        '
        'actualisation18
        '
        Me.actualisation18.Image = CType(resources.GetObject("actualisation18.Image"), System.Drawing.Image)
        Me.actualisation18.Location = New System.Drawing.Point(1349, 3)
        Me.actualisation18.Name = "actualisation18"
        Me.actualisation18.Size = New System.Drawing.Size(24, 23)
        Me.actualisation18.TabIndex = 29
        Me.actualisation18.UseVisualStyleBackColor = True
        '
        'Aide6
        '
        Me.Aide6.BackColor = System.Drawing.Color.White
        Me.Aide6.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide6.Image = CType(resources.GetObject("Aide6.Image"), System.Drawing.Image)
        Me.Aide6.Location = New System.Drawing.Point(1296, 6)
        Me.Aide6.Name = "Aide6"
        Me.Aide6.Size = New System.Drawing.Size(17, 17)
        Me.Aide6.TabIndex = 69
        Me.Aide6.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label4.Location = New System.Drawing.Point(10, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(800, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "> Voici des cartes avancées, celles-ci vous permettrons d'améliorer vos prévision" & _
            "s concernant les phénomènes météorologiques dangereux."
        '
        'texte_reactualisation_manuel
        '
        Me.texte_reactualisation_manuel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.texte_reactualisation_manuel.AutoSize = True
        Me.texte_reactualisation_manuel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte_reactualisation_manuel.ForeColor = System.Drawing.Color.OrangeRed
        Me.texte_reactualisation_manuel.Location = New System.Drawing.Point(1215, 55)
        Me.texte_reactualisation_manuel.Name = "texte_reactualisation_manuel"
        Me.texte_reactualisation_manuel.Size = New System.Drawing.Size(0, 13)
        Me.texte_reactualisation_manuel.TabIndex = 5
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(60, 54)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'previsions
        '
        Me.previsions.AutoSize = True
        Me.previsions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.previsions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.previsions.Location = New System.Drawing.Point(79, 58)
        Me.previsions.Name = "previsions"
        Me.previsions.Size = New System.Drawing.Size(58, 13)
        Me.previsions.TabIndex = 7
        Me.previsions.Text = "Prévisions:"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(358, 54)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'Observations
        '
        Me.Observations.AutoSize = True
        Me.Observations.Location = New System.Drawing.Point(377, 58)
        Me.Observations.Name = "Observations"
        Me.Observations.Size = New System.Drawing.Size(72, 13)
        Me.Observations.TabIndex = 8
        Me.Observations.Text = "Observations:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem1, Me.AlerterToolStripMenuItem, Me.OutilsToolStripMenuItem1, Me.AffichageToolStripMenuItem, Me.OptionsToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1424, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem1
        '
        Me.FichierToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccueilZENRETIXToolStripMenuItem, Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem, Me.PasserEnModeEnLigneToolStripMenuItem, Me.ToolStripSeparator9, Me.ImprimerToolStripMenuItem, Me.ToolStripSeparator23, Me.QuitterToolStripMenuItem1})
        Me.FichierToolStripMenuItem1.Name = "FichierToolStripMenuItem1"
        Me.FichierToolStripMenuItem1.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem1.Text = "Fichier"
        '
        'AccueilZENRETIXToolStripMenuItem
        '
        Me.AccueilZENRETIXToolStripMenuItem.Image = CType(resources.GetObject("AccueilZENRETIXToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AccueilZENRETIXToolStripMenuItem.Name = "AccueilZENRETIXToolStripMenuItem"
        Me.AccueilZENRETIXToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AccueilZENRETIXToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.AccueilZENRETIXToolStripMenuItem.Text = "Accueil ZENRETIX"
        '
        'RéactualiserLesDonnéesTéléchargéesToolStripMenuItem
        '
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Image = CType(resources.GetObject("RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Name = "RéactualiserLesDonnéesTéléchargéesToolStripMenuItem"
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Text = "Réactualiser les données téléchargées"
        '
        'PasserEnModeEnLigneToolStripMenuItem
        '
        Me.PasserEnModeEnLigneToolStripMenuItem.Enabled = False
        Me.PasserEnModeEnLigneToolStripMenuItem.Image = CType(resources.GetObject("PasserEnModeEnLigneToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasserEnModeEnLigneToolStripMenuItem.Name = "PasserEnModeEnLigneToolStripMenuItem"
        Me.PasserEnModeEnLigneToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.PasserEnModeEnLigneToolStripMenuItem.Text = "Passer en mode ""en ligne"""
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(287, 6)
        Me.ToolStripSeparator9.Visible = False
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.ImprimerToolStripMenuItem.Text = "Imprimer"
        Me.ImprimerToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(287, 6)
        '
        'QuitterToolStripMenuItem1
        '
        Me.QuitterToolStripMenuItem1.Name = "QuitterToolStripMenuItem1"
        Me.QuitterToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuitterToolStripMenuItem1.Size = New System.Drawing.Size(290, 22)
        Me.QuitterToolStripMenuItem1.Text = "Quitter"
        '
        'AlerterToolStripMenuItem
        '
        Me.AlerterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnvoyerUnMailToolStripMenuItem1, Me.EnvoyerUnMessageInstantanéeToolStripMenuItem, Me.ToolStripSeparator24, Me.EditerUnRapportToolStripMenuItem1, Me.ToolStripSeparator13, Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem})
        Me.AlerterToolStripMenuItem.Name = "AlerterToolStripMenuItem"
        Me.AlerterToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.AlerterToolStripMenuItem.Text = "Alerter"
        '
        'EnvoyerUnMailToolStripMenuItem1
        '
        Me.EnvoyerUnMailToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DepuisLaMessagerieParDéfautToolStripMenuItem1, Me.ToolStripSeparator14, Me.DepuisHotmailInternetToolStripMenuItem, Me.DepuisOfficeOutlookToolStripMenuItem, Me.DepuisWindowsLiveMailToolStripMenuItem1})
        Me.EnvoyerUnMailToolStripMenuItem1.Image = CType(resources.GetObject("EnvoyerUnMailToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.EnvoyerUnMailToolStripMenuItem1.Name = "EnvoyerUnMailToolStripMenuItem1"
        Me.EnvoyerUnMailToolStripMenuItem1.Size = New System.Drawing.Size(396, 22)
        Me.EnvoyerUnMailToolStripMenuItem1.Text = "Envoyer un mail"
        '
        'DepuisLaMessagerieParDéfautToolStripMenuItem1
        '
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1.Image = CType(resources.GetObject("DepuisLaMessagerieParDéfautToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1.Name = "DepuisLaMessagerieParDéfautToolStripMenuItem1"
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1.Size = New System.Drawing.Size(295, 22)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1.Text = "Depuis la messagerie par défaut..."
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(292, 6)
        '
        'DepuisHotmailInternetToolStripMenuItem
        '
        Me.DepuisHotmailInternetToolStripMenuItem.Image = CType(resources.GetObject("DepuisHotmailInternetToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisHotmailInternetToolStripMenuItem.Name = "DepuisHotmailInternetToolStripMenuItem"
        Me.DepuisHotmailInternetToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.DepuisHotmailInternetToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisHotmailInternetToolStripMenuItem.Text = "Depuis Hotmail... (Internet)"
        '
        'DepuisOfficeOutlookToolStripMenuItem
        '
        Me.DepuisOfficeOutlookToolStripMenuItem.Image = CType(resources.GetObject("DepuisOfficeOutlookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisOfficeOutlookToolStripMenuItem.Name = "DepuisOfficeOutlookToolStripMenuItem"
        Me.DepuisOfficeOutlookToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.DepuisOfficeOutlookToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisOfficeOutlookToolStripMenuItem.Text = "Depuis Office Outlook..."
        '
        'DepuisWindowsLiveMailToolStripMenuItem1
        '
        Me.DepuisWindowsLiveMailToolStripMenuItem1.Image = CType(resources.GetObject("DepuisWindowsLiveMailToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DepuisWindowsLiveMailToolStripMenuItem1.Name = "DepuisWindowsLiveMailToolStripMenuItem1"
        Me.DepuisWindowsLiveMailToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.DepuisWindowsLiveMailToolStripMenuItem1.Size = New System.Drawing.Size(295, 22)
        Me.DepuisWindowsLiveMailToolStripMenuItem1.Text = "Depuis Windows Live Mail..."
        '
        'EnvoyerUnMessageInstantanéeToolStripMenuItem
        '
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DepuisWindowsLiveMessengerToolStripMenuItem})
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerUnMessageInstantanéeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem.Name = "EnvoyerUnMessageInstantanéeToolStripMenuItem"
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem.Size = New System.Drawing.Size(396, 22)
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem.Text = "Envoyer un message instantané"
        '
        'DepuisWindowsLiveMessengerToolStripMenuItem
        '
        Me.DepuisWindowsLiveMessengerToolStripMenuItem.Image = CType(resources.GetObject("DepuisWindowsLiveMessengerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisWindowsLiveMessengerToolStripMenuItem.Name = "DepuisWindowsLiveMessengerToolStripMenuItem"
        Me.DepuisWindowsLiveMessengerToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.DepuisWindowsLiveMessengerToolStripMenuItem.Text = "Depuis Windows Live Messenger..."
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(393, 6)
        '
        'EditerUnRapportToolStripMenuItem1
        '
        Me.EditerUnRapportToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DepuisWordPadToolStripMenuItem, Me.DepuisOfficeWordToolStripMenuItem})
        Me.EditerUnRapportToolStripMenuItem1.Image = CType(resources.GetObject("EditerUnRapportToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.EditerUnRapportToolStripMenuItem1.Name = "EditerUnRapportToolStripMenuItem1"
        Me.EditerUnRapportToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.EditerUnRapportToolStripMenuItem1.Size = New System.Drawing.Size(396, 22)
        Me.EditerUnRapportToolStripMenuItem1.Text = "Editer un rapport"
        '
        'DepuisWordPadToolStripMenuItem
        '
        Me.DepuisWordPadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvecDocumentTypeToolStripMenuItem})
        Me.DepuisWordPadToolStripMenuItem.Image = CType(resources.GetObject("DepuisWordPadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisWordPadToolStripMenuItem.Name = "DepuisWordPadToolStripMenuItem"
        Me.DepuisWordPadToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.DepuisWordPadToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.DepuisWordPadToolStripMenuItem.Text = "Depuis WordPad..."
        '
        'AvecDocumentTypeToolStripMenuItem
        '
        Me.AvecDocumentTypeToolStripMenuItem.Image = CType(resources.GetObject("AvecDocumentTypeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AvecDocumentTypeToolStripMenuItem.Name = "AvecDocumentTypeToolStripMenuItem"
        Me.AvecDocumentTypeToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AvecDocumentTypeToolStripMenuItem.Text = "Avec document type..."
        Me.AvecDocumentTypeToolStripMenuItem.Visible = False
        '
        'DepuisOfficeWordToolStripMenuItem
        '
        Me.DepuisOfficeWordToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvecDocumentTypeToolStripMenuItem1})
        Me.DepuisOfficeWordToolStripMenuItem.Image = CType(resources.GetObject("DepuisOfficeWordToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisOfficeWordToolStripMenuItem.Name = "DepuisOfficeWordToolStripMenuItem"
        Me.DepuisOfficeWordToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.DepuisOfficeWordToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.DepuisOfficeWordToolStripMenuItem.Text = "Depuis Office Word..."
        '
        'AvecDocumentTypeToolStripMenuItem1
        '
        Me.AvecDocumentTypeToolStripMenuItem1.Image = CType(resources.GetObject("AvecDocumentTypeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AvecDocumentTypeToolStripMenuItem1.Name = "AvecDocumentTypeToolStripMenuItem1"
        Me.AvecDocumentTypeToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.AvecDocumentTypeToolStripMenuItem1.Text = "Avec document type..."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(393, 6)
        '
        'NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem
        '
        Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Image = CType(resources.GetObject("NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Name = "NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem"
        Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Size = New System.Drawing.Size(396, 22)
        Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Text = "Nous informer de la formation d'un phénomène dangereux..."
        '
        'OutilsToolStripMenuItem1
        '
        Me.OutilsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RechercherUneCarteRoutièreToolStripMenuItem, Me.ZENRETIXSmartNavigatorToolStripMenuItem, Me.ZENRETIXStormCalcToolStripMenuItem, Me.ToolStripSeparator29, Me.RechercherDesMisesÀJourToolStripMenuItem, Me.ToolStripSeparator21, Me.ZENRETIXTotalCareToolStripMenuItem, Me.ToolStripSeparator25, Me.ReporterUnBugToolStripMenuItem})
        Me.OutilsToolStripMenuItem1.Name = "OutilsToolStripMenuItem1"
        Me.OutilsToolStripMenuItem1.Size = New System.Drawing.Size(50, 20)
        Me.OutilsToolStripMenuItem1.Text = "Outils"
        '
        'RechercherUneCarteRoutièreToolStripMenuItem
        '
        Me.RechercherUneCarteRoutièreToolStripMenuItem.Image = CType(resources.GetObject("RechercherUneCarteRoutièreToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RechercherUneCarteRoutièreToolStripMenuItem.Name = "RechercherUneCarteRoutièreToolStripMenuItem"
        Me.RechercherUneCarteRoutièreToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.RechercherUneCarteRoutièreToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.RechercherUneCarteRoutièreToolStripMenuItem.Text = "ZENRETIX Maps"
        '
        'ZENRETIXSmartNavigatorToolStripMenuItem
        '
        Me.ZENRETIXSmartNavigatorToolStripMenuItem.Image = CType(resources.GetObject("ZENRETIXSmartNavigatorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZENRETIXSmartNavigatorToolStripMenuItem.Name = "ZENRETIXSmartNavigatorToolStripMenuItem"
        Me.ZENRETIXSmartNavigatorToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ZENRETIXSmartNavigatorToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ZENRETIXSmartNavigatorToolStripMenuItem.Text = "ZENRETIX SmartNavigator"
        '
        'ZENRETIXStormCalcToolStripMenuItem
        '
        Me.ZENRETIXStormCalcToolStripMenuItem.Image = CType(resources.GetObject("ZENRETIXStormCalcToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZENRETIXStormCalcToolStripMenuItem.Name = "ZENRETIXStormCalcToolStripMenuItem"
        Me.ZENRETIXStormCalcToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ZENRETIXStormCalcToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ZENRETIXStormCalcToolStripMenuItem.Text = "ZENRETIX StormCalc"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(268, 6)
        '
        'RechercherDesMisesÀJourToolStripMenuItem
        '
        Me.RechercherDesMisesÀJourToolStripMenuItem.Image = CType(resources.GetObject("RechercherDesMisesÀJourToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RechercherDesMisesÀJourToolStripMenuItem.Name = "RechercherDesMisesÀJourToolStripMenuItem"
        Me.RechercherDesMisesÀJourToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.RechercherDesMisesÀJourToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.RechercherDesMisesÀJourToolStripMenuItem.Text = "Rechercher des mises à jour..."
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(268, 6)
        '
        'ZENRETIXTotalCareToolStripMenuItem
        '
        Me.ZENRETIXTotalCareToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1, Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem})
        Me.ZENRETIXTotalCareToolStripMenuItem.Image = CType(resources.GetObject("ZENRETIXTotalCareToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZENRETIXTotalCareToolStripMenuItem.Name = "ZENRETIXTotalCareToolStripMenuItem"
        Me.ZENRETIXTotalCareToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ZENRETIXTotalCareToolStripMenuItem.Text = "ZENRETIX Total Care"
        '
        'InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1
        '
        Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Image = CType(resources.GetObject("InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Name = "InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1"
        Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Size = New System.Drawing.Size(314, 22)
        Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Text = "Inscription au programme ZENRETIX Total Care"
        '
        'DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem
        '
        Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Image = CType(resources.GetObject("DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Name = "DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem"
        Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Text = "Désinscription au programme ZENRETIX Total Care"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(268, 6)
        '
        'ReporterUnBugToolStripMenuItem
        '
        Me.ReporterUnBugToolStripMenuItem.Image = CType(resources.GetObject("ReporterUnBugToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReporterUnBugToolStripMenuItem.Name = "ReporterUnBugToolStripMenuItem"
        Me.ReporterUnBugToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ReporterUnBugToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ReporterUnBugToolStripMenuItem.Text = "Reporter un bug..."
        '
        'AffichageToolStripMenuItem
        '
        Me.AffichageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BarreDoutilsToolStripMenuItem1, Me.HorlogeToolStripMenuItem1, Me.ToolStripSeparator15, Me.InformationsDaffichageTemporaireToolStripMenuItem, Me.ToolStripSeparator28, Me.PersonnalisationToolStripMenuItem})
        Me.AffichageToolStripMenuItem.Name = "AffichageToolStripMenuItem"
        Me.AffichageToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.AffichageToolStripMenuItem.Text = "Affichage"
        '
        'BarreDoutilsToolStripMenuItem1
        '
        Me.BarreDoutilsToolStripMenuItem1.Checked = True
        Me.BarreDoutilsToolStripMenuItem1.CheckOnClick = True
        Me.BarreDoutilsToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BarreDoutilsToolStripMenuItem1.Name = "BarreDoutilsToolStripMenuItem1"
        Me.BarreDoutilsToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.BarreDoutilsToolStripMenuItem1.Text = "Barre d'outils"
        '
        'HorlogeToolStripMenuItem1
        '
        Me.HorlogeToolStripMenuItem1.Checked = True
        Me.HorlogeToolStripMenuItem1.CheckOnClick = True
        Me.HorlogeToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HorlogeToolStripMenuItem1.Name = "HorlogeToolStripMenuItem1"
        Me.HorlogeToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.HorlogeToolStripMenuItem1.Text = "Horloge/Date"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(273, 6)
        '
        'InformationsDaffichageTemporaireToolStripMenuItem
        '
        Me.InformationsDaffichageTemporaireToolStripMenuItem.Checked = True
        Me.InformationsDaffichageTemporaireToolStripMenuItem.CheckOnClick = True
        Me.InformationsDaffichageTemporaireToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InformationsDaffichageTemporaireToolStripMenuItem.Name = "InformationsDaffichageTemporaireToolStripMenuItem"
        Me.InformationsDaffichageTemporaireToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.InformationsDaffichageTemporaireToolStripMenuItem.Text = "Informations d'affichage (Temporaire)"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(273, 6)
        '
        'PersonnalisationToolStripMenuItem
        '
        Me.PersonnalisationToolStripMenuItem.Image = CType(resources.GetObject("PersonnalisationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PersonnalisationToolStripMenuItem.Name = "PersonnalisationToolStripMenuItem"
        Me.PersonnalisationToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.PersonnalisationToolStripMenuItem.Text = "Apparence et personnalisation..."
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsAvancéesToolStripMenuItem1, Me.ToolStripSeparator27, Me.ToolStripMenuItem4})
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem1.Text = "Options"
        '
        'OptionsAvancéesToolStripMenuItem1
        '
        Me.OptionsAvancéesToolStripMenuItem1.Image = CType(resources.GetObject("OptionsAvancéesToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OptionsAvancéesToolStripMenuItem1.Name = "OptionsAvancéesToolStripMenuItem1"
        Me.OptionsAvancéesToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.OptionsAvancéesToolStripMenuItem1.Size = New System.Drawing.Size(315, 22)
        Me.OptionsAvancéesToolStripMenuItem1.Text = "Options avancées..."
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(312, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(315, 22)
        Me.ToolStripMenuItem4.Text = "Informations complémentaires..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem1, Me.ImprimerLesLégendesToolStripMenuItem, Me.ToolStripSeparator16, Me.IntroductionTourToolStripMenuItem, Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem, Me.ToolStripSeparator17, Me.FaitesUnDonToolStripMenuItem, Me.ToolStripSeparator22, Me.ÀProposDeCeLogicielToolStripMenuItem, Me.LicenceProduitToolStripMenuItem, Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem, Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem, Me.VisiterNotreSiteWebToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem2.Text = "?"
        '
        'AideToolStripMenuItem1
        '
        Me.AideToolStripMenuItem1.Image = CType(resources.GetObject("AideToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AideToolStripMenuItem1.Name = "AideToolStripMenuItem1"
        Me.AideToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.AideToolStripMenuItem1.Size = New System.Drawing.Size(452, 22)
        Me.AideToolStripMenuItem1.Text = "Aide"
        '
        'ImprimerLesLégendesToolStripMenuItem
        '
        Me.ImprimerLesLégendesToolStripMenuItem.Image = CType(resources.GetObject("ImprimerLesLégendesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimerLesLégendesToolStripMenuItem.Name = "ImprimerLesLégendesToolStripMenuItem"
        Me.ImprimerLesLégendesToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.ImprimerLesLégendesToolStripMenuItem.Text = "Imprimer les légendes ""Pour comprendre les cartes"""
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(449, 6)
        '
        'IntroductionTourToolStripMenuItem
        '
        Me.IntroductionTourToolStripMenuItem.Image = CType(resources.GetObject("IntroductionTourToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IntroductionTourToolStripMenuItem.Name = "IntroductionTourToolStripMenuItem"
        Me.IntroductionTourToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.IntroductionTourToolStripMenuItem.Text = "Assistant de premier paramétrage..."
        Me.IntroductionTourToolStripMenuItem.Visible = False
        '
        'LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem
        '
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditeurDeRapportALPHAToolStripMenuItem, Me.ToolStripMenuItem3})
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Image = CType(resources.GetObject("LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Name = "LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem"
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Text = "Les applications cachées par les développeurs"
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Visible = False
        '
        'EditeurDeRapportALPHAToolStripMenuItem
        '
        Me.EditeurDeRapportALPHAToolStripMenuItem.Image = CType(resources.GetObject("EditeurDeRapportALPHAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EditeurDeRapportALPHAToolStripMenuItem.Name = "EditeurDeRapportALPHAToolStripMenuItem"
        Me.EditeurDeRapportALPHAToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.EditeurDeRapportALPHAToolStripMenuItem.Size = New System.Drawing.Size(393, 22)
        Me.EditeurDeRapportALPHAToolStripMenuItem.Text = "Editeur de rapport ALPHA"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(393, 22)
        Me.ToolStripMenuItem3.Text = "Envoyer un feedback à propos de l'application BETA ou RTM"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(449, 6)
        Me.ToolStripSeparator17.Visible = False
        '
        'FaitesUnDonToolStripMenuItem
        '
        Me.FaitesUnDonToolStripMenuItem.Image = CType(resources.GetObject("FaitesUnDonToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FaitesUnDonToolStripMenuItem.Name = "FaitesUnDonToolStripMenuItem"
        Me.FaitesUnDonToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.FaitesUnDonToolStripMenuItem.Text = "Faites un don!"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(449, 6)
        '
        'ÀProposDeCeLogicielToolStripMenuItem
        '
        Me.ÀProposDeCeLogicielToolStripMenuItem.Image = CType(resources.GetObject("ÀProposDeCeLogicielToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÀProposDeCeLogicielToolStripMenuItem.Name = "ÀProposDeCeLogicielToolStripMenuItem"
        Me.ÀProposDeCeLogicielToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.ÀProposDeCeLogicielToolStripMenuItem.Text = "À propos de ce logiciel..."
        '
        'LicenceProduitToolStripMenuItem
        '
        Me.LicenceProduitToolStripMenuItem.Image = CType(resources.GetObject("LicenceProduitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LicenceProduitToolStripMenuItem.Name = "LicenceProduitToolStripMenuItem"
        Me.LicenceProduitToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.LicenceProduitToolStripMenuItem.Text = "Activation de la licence produit..."
        '
        'EnvoyerVotreAvisSurLapplicationToolStripMenuItem
        '
        Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Name = "EnvoyerVotreAvisSurLapplicationToolStripMenuItem"
        Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Text = "Envoyer un commentaire à propos de ZENRETIX Surveillance météorologique"
        '
        'EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem
        '
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Name = "EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem"
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Text = "Envoyer un feedback à propos de l'application BETA"
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Visible = False
        '
        'VisiterNotreSiteWebToolStripMenuItem
        '
        Me.VisiterNotreSiteWebToolStripMenuItem.Name = "VisiterNotreSiteWebToolStripMenuItem"
        Me.VisiterNotreSiteWebToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.VisiterNotreSiteWebToolStripMenuItem.Text = "Visiter notre site web..."
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccueilToolStripMenuItem, Me.RéatualiserToutesLesPagesToolStripMenuItem, Me.ToolStripSeparator3, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'AccueilToolStripMenuItem
        '
        Me.AccueilToolStripMenuItem.Image = CType(resources.GetObject("AccueilToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AccueilToolStripMenuItem.Name = "AccueilToolStripMenuItem"
        Me.AccueilToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.AccueilToolStripMenuItem.Text = "Accueil ZENRETIX"
        '
        'RéatualiserToutesLesPagesToolStripMenuItem
        '
        Me.RéatualiserToutesLesPagesToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.RéatualiserToutesLesPagesToolStripMenuItem.Image = CType(resources.GetObject("RéatualiserToutesLesPagesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RéatualiserToutesLesPagesToolStripMenuItem.Name = "RéatualiserToutesLesPagesToolStripMenuItem"
        Me.RéatualiserToutesLesPagesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.RéatualiserToutesLesPagesToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.RéatualiserToutesLesPagesToolStripMenuItem.Text = "Réactualiser les données téléchargées"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(310, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'PrévenirToolStripMenuItem
        '
        Me.PrévenirToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrévenirToolStripMenuItem.Name = "PrévenirToolStripMenuItem"
        Me.PrévenirToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.PrévenirToolStripMenuItem.Text = "&Alerter"
        '
        'EnvoyerUnMailToolStripMenuItem
        '
        Me.EnvoyerUnMailToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerUnMailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerUnMailToolStripMenuItem.Name = "EnvoyerUnMailToolStripMenuItem"
        Me.EnvoyerUnMailToolStripMenuItem.Size = New System.Drawing.Size(396, 22)
        Me.EnvoyerUnMailToolStripMenuItem.Text = "Envoyer un mail"
        '
        'DepuisLaMessagerieParDéfautToolStripMenuItem
        '
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Image = CType(resources.GetObject("DepuisLaMessagerieParDéfautToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Name = "DepuisLaMessagerieParDéfautToolStripMenuItem"
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Text = "Depuis la messagerie par défaut..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(292, 6)
        '
        'DepuisHotmailToolStripMenuItem
        '
        Me.DepuisHotmailToolStripMenuItem.Image = CType(resources.GetObject("DepuisHotmailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisHotmailToolStripMenuItem.Name = "DepuisHotmailToolStripMenuItem"
        Me.DepuisHotmailToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.DepuisHotmailToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisHotmailToolStripMenuItem.Text = "Depuis Hotmail... (Internet)"
        '
        'DepuisOutlookToolStripMenuItem
        '
        Me.DepuisOutlookToolStripMenuItem.Image = CType(resources.GetObject("DepuisOutlookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisOutlookToolStripMenuItem.Name = "DepuisOutlookToolStripMenuItem"
        Me.DepuisOutlookToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.DepuisOutlookToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisOutlookToolStripMenuItem.Text = "Depuis Office Outlook..."
        '
        'DepuisWindowsLiveMailToolStripMenuItem
        '
        Me.DepuisWindowsLiveMailToolStripMenuItem.Image = CType(resources.GetObject("DepuisWindowsLiveMailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisWindowsLiveMailToolStripMenuItem.Name = "DepuisWindowsLiveMailToolStripMenuItem"
    End Sub

End Class
