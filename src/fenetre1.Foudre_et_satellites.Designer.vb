Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent_foudre_et_satellites()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        Me.WebBrowser4.Size = New System.Drawing.Size(693, 685)
        Me.WebBrowser4.TabIndex = 2
        Me.WebBrowser4.Url = New System.Uri("http://www.meteorologic.net/map/radar/10orage_petit.gif", System.UriKind.Absolute)
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.Aide2)
        Me.TabPage4.Controls.Add(Me.Aide1)
        Me.TabPage4.Controls.Add(Me.Button_mail7)
        Me.TabPage4.Controls.Add(Me.Button_mail6)
        Me.TabPage4.Controls.Add(Me.ProgressBar7)
        Me.TabPage4.Controls.Add(Me.ProgressBar6)
        Me.TabPage4.Controls.Add(Me.texteweb7)
        Me.TabPage4.Controls.Add(Me.texteweb6)
        Me.TabPage4.Controls.Add(Me.actualisation7)
        Me.TabPage4.Controls.Add(Me.actualisation6)
        Me.TabPage4.Controls.Add(Me.WebBrowser7)
        Me.TabPage4.Controls.Add(Me.WebBrowser6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1393, 722)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Radar impacts de foudre"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Aide2
        '
        Me.Aide2.BackColor = System.Drawing.Color.White
        Me.Aide2.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide2.Image = CType(resources.GetObject("Aide2.Image"), System.Drawing.Image)
        Me.Aide2.Location = New System.Drawing.Point(1340, 34)
        Me.Aide2.Name = "Aide2"
        Me.Aide2.Size = New System.Drawing.Size(17, 17)
        Me.Aide2.TabIndex = 71
        Me.Aide2.TabStop = False
        '
        'Aide1
        '
        Me.Aide1.BackColor = System.Drawing.Color.White
        Me.Aide1.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide1.Image = CType(resources.GetObject("Aide1.Image"), System.Drawing.Image)
        Me.Aide1.Location = New System.Drawing.Point(644, 34)
        Me.Aide1.Name = "Aide1"
        Me.Aide1.Size = New System.Drawing.Size(17, 17)
        Me.Aide1.TabIndex = 70
        Me.Aide1.TabStop = False
        '
        'Button_mail7
        '
        Me.Button_mail7.Image = CType(resources.GetObject("Button_mail7.Image"), System.Drawing.Image)
        Me.Button_mail7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail7.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail7.Name = "Button_mail7"
        Me.Button_mail7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail7.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail7.TabIndex = 28
        Me.Button_mail7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail7.UseVisualStyleBackColor = True
        '
        'Button_mail6
        '
        Me.Button_mail6.Image = CType(resources.GetObject("Button_mail6.Image"), System.Drawing.Image)
        Me.Button_mail6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail6.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail6.Name = "Button_mail6"
        Me.Button_mail6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail6.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail6.TabIndex = 27
        Me.Button_mail6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail6.UseVisualStyleBackColor = True
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Location = New System.Drawing.Point(1269, 693)
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar7.TabIndex = 20
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(575, 693)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar6.TabIndex = 19
        '
        'texteweb7
        '
        Me.texteweb7.AutoSize = True
        Me.texteweb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb7.Location = New System.Drawing.Point(704, 10)
        Me.texteweb7.Name = "texteweb7"
        Me.texteweb7.Size = New System.Drawing.Size(529, 13)
        Me.texteweb7.TabIndex = 18
        Me.texteweb7.Text = "> Image fixe des densités d'impacts de foudre en France au cours des 15 dernières " & _
            "minutes."
        '
        'texteweb6
        '
        Me.texteweb6.AutoSize = True
        Me.texteweb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb6.Location = New System.Drawing.Point(10, 10)
        Me.texteweb6.Name = "texteweb6"
        Me.texteweb6.Size = New System.Drawing.Size(468, 13)
        Me.texteweb6.TabIndex = 17
        Me.texteweb6.Text = "> Image fixe des impacts de foudre en France au cours des 15 dernières minutes."
        '
        'actualisation7
        '
        Me.actualisation7.Image = CType(resources.GetObject("actualisation7.Image"), System.Drawing.Image)
        Me.actualisation7.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation7.Name = "actualisation7"
        Me.actualisation7.Size = New System.Drawing.Size(24, 23)
        Me.actualisation7.TabIndex = 16
        Me.actualisation7.UseVisualStyleBackColor = True
        '
        'actualisation6
        '
        Me.actualisation6.Image = CType(resources.GetObject("actualisation6.Image"), System.Drawing.Image)
        Me.actualisation6.Location = New System.Drawing.Point(671, 5)
        Me.actualisation6.Name = "actualisation6"
        Me.actualisation6.Size = New System.Drawing.Size(24, 23)
        Me.actualisation6.TabIndex = 15
        Me.actualisation6.UseVisualStyleBackColor = True
        '
        'WebBrowser7
        '
        Me.WebBrowser7.Location = New System.Drawing.Point(697, 34)
        Me.WebBrowser7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser7.Name = "WebBrowser7"
        Me.WebBrowser7.ScriptErrorsSuppressed = True
        Me.WebBrowser7.Size = New System.Drawing.Size(693, 685)
        Me.WebBrowser7.TabIndex = 4
        Me.WebBrowser7.Url = New System.Uri("http://meteocentre.com/lightning/eurfr_freq_zeus.gif", System.UriKind.Absolute)
        '
        'WebBrowser6
        '
        Me.WebBrowser6.Location = New System.Drawing.Point(3, 34)
        Me.WebBrowser6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser6.Name = "WebBrowser6"
        Me.WebBrowser6.ScriptErrorsSuppressed = True
        Me.WebBrowser6.Size = New System.Drawing.Size(693, 685)
        Me.WebBrowser6.TabIndex = 3
        Me.WebBrowser6.Url = New System.Uri("http://meteocentre.com/lightning/foudrefr_zeus.gif", System.UriKind.Absolute)
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.ProgressBar8)
        Me.TabPage5.Controls.Add(Me.Aide3)
        Me.TabPage5.Controls.Add(Me.TabControl4)
        Me.TabPage5.Controls.Add(Me.Aide4)
        Me.TabPage5.Controls.Add(Me.Control_animation2)
        Me.TabPage5.Controls.Add(Me.Control_animation1)
        Me.TabPage5.Controls.Add(Me.Button_mail9)
        Me.TabPage5.Controls.Add(Me.Button_mail8)
        Me.TabPage5.Controls.Add(Me.ProgressBar9)
        Me.TabPage5.Controls.Add(Me.texteweb9)
        Me.TabPage5.Controls.Add(Me.texteweb8)
        Me.TabPage5.Controls.Add(Me.actualisation9)
        Me.TabPage5.Controls.Add(Me.actualisation8)
        Me.TabPage5.Controls.Add(Me.TabControl5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1393, 722)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Animations radar impacts de foudre"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Location = New System.Drawing.Point(575, 693)
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar8.TabIndex = 20
        '
        'Aide3
        '
        Me.Aide3.BackColor = System.Drawing.Color.White
        Me.Aide3.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide3.Image = CType(resources.GetObject("Aide3.Image"), System.Drawing.Image)
        Me.Aide3.Location = New System.Drawing.Point(644, 34)
        Me.Aide3.Name = "Aide3"
        Me.Aide3.Size = New System.Drawing.Size(17, 17)
        Me.Aide3.TabIndex = 71
        Me.Aide3.TabStop = False
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage9)
        Me.TabControl4.Controls.Add(Me.TabPage16)
        Me.TabControl4.Location = New System.Drawing.Point(3, 34)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(693, 685)
        Me.TabControl4.TabIndex = 73
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.WebBrowser8)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(685, 659)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Animation automatique"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'WebBrowser8
        '
        Me.WebBrowser8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser8.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser8.Name = "WebBrowser8"
        Me.WebBrowser8.ScriptErrorsSuppressed = True
        Me.WebBrowser8.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser8.TabIndex = 4
        Me.WebBrowser8.Url = New System.Uri("http://meteocentre.com/lightning/eurfr_zeus_anim.gif", System.UriKind.Absolute)
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.WebBrowser81)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(685, 659)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "Animation controlée"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'WebBrowser81
        '
        Me.WebBrowser81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser81.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser81.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser81.Name = "WebBrowser81"
        Me.WebBrowser81.ScriptErrorsSuppressed = True
        Me.WebBrowser81.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser81.TabIndex = 5
        Me.WebBrowser81.Url = New System.Uri("http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/fr_anim/&satname=f" & _
                "oudrefr_zeus&satext=gif&num=48&src=48&title=", System.UriKind.Absolute)
        '
        'Aide4
        '
        Me.Aide4.BackColor = System.Drawing.Color.White
        Me.Aide4.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide4.Image = CType(resources.GetObject("Aide4.Image"), System.Drawing.Image)
        Me.Aide4.Location = New System.Drawing.Point(1340, 34)
        Me.Aide4.Name = "Aide4"
        Me.Aide4.Size = New System.Drawing.Size(17, 17)
        Me.Aide4.TabIndex = 72
        Me.Aide4.TabStop = False
        '
        'Control_animation2
        '
        Me.Control_animation2.Image = CType(resources.GetObject("Control_animation2.Image"), System.Drawing.Image)
        Me.Control_animation2.Location = New System.Drawing.Point(1175, 5)
        Me.Control_animation2.Name = "Control_animation2"
        Me.Control_animation2.Size = New System.Drawing.Size(155, 23)
        Me.Control_animation2.TabIndex = 30
        Me.Control_animation2.Text = " Animation controlée"
        Me.Control_animation2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Control_animation2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Control_animation2.UseVisualStyleBackColor = True
        Me.Control_animation2.Visible = False
        '
        'Control_animation1
        '
        Me.Control_animation1.Image = CType(resources.GetObject("Control_animation1.Image"), System.Drawing.Image)
        Me.Control_animation1.Location = New System.Drawing.Point(480, 5)
        Me.Control_animation1.Name = "Control_animation1"
        Me.Control_animation1.Size = New System.Drawing.Size(155, 23)
        Me.Control_animation1.TabIndex = 29
        Me.Control_animation1.Text = " Animation controlée"
        Me.Control_animation1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Control_animation1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Control_animation1.UseVisualStyleBackColor = True
        Me.Control_animation1.Visible = False
        '
        'Button_mail9
        '
        Me.Button_mail9.Image = CType(resources.GetObject("Button_mail9.Image"), System.Drawing.Image)
        Me.Button_mail9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail9.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail9.Name = "Button_mail9"
        Me.Button_mail9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail9.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail9.TabIndex = 28
        Me.Button_mail9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail9.UseVisualStyleBackColor = True
        '
        'Button_mail8
        '
        Me.Button_mail8.Image = CType(resources.GetObject("Button_mail8.Image"), System.Drawing.Image)
        Me.Button_mail8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail8.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail8.Name = "Button_mail8"
        Me.Button_mail8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail8.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail8.TabIndex = 27
        Me.Button_mail8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail8.UseVisualStyleBackColor = True
        '
        'ProgressBar9
        '
        Me.ProgressBar9.Location = New System.Drawing.Point(1269, 693)
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar9.TabIndex = 21
        '
        'texteweb9
        '
        Me.texteweb9.AutoSize = True
        Me.texteweb9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb9.Location = New System.Drawing.Point(704, 10)
        Me.texteweb9.Name = "texteweb9"
        Me.texteweb9.Size = New System.Drawing.Size(452, 13)
        Me.texteweb9.TabIndex = 19
        Me.texteweb9.Text = "> Animation d'impacts de foudre en Europe au cours des 15 dernières minutes."
        '
        'texteweb8
        '
        Me.texteweb8.AutoSize = True
        Me.texteweb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb8.Location = New System.Drawing.Point(10, 10)
        Me.texteweb8.Name = "texteweb8"
        Me.texteweb8.Size = New System.Drawing.Size(465, 13)
        Me.texteweb8.TabIndex = 18
        Me.texteweb8.Text = "> Animation des impacts de foudre en France au cours des 15 dernières minutes."
        '
        'actualisation9
        '
        Me.actualisation9.Image = CType(resources.GetObject("actualisation9.Image"), System.Drawing.Image)
        Me.actualisation9.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation9.Name = "actualisation9"
        Me.actualisation9.Size = New System.Drawing.Size(24, 23)
        Me.actualisation9.TabIndex = 17
        Me.actualisation9.UseVisualStyleBackColor = True
        '
        'actualisation8
        '
        Me.actualisation8.Image = CType(resources.GetObject("actualisation8.Image"), System.Drawing.Image)
        Me.actualisation8.Location = New System.Drawing.Point(671, 5)
        Me.actualisation8.Name = "actualisation8"
        Me.actualisation8.Size = New System.Drawing.Size(24, 23)
        Me.actualisation8.TabIndex = 16
        Me.actualisation8.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage17)
        Me.TabControl5.Controls.Add(Me.TabPage18)
        Me.TabControl5.Location = New System.Drawing.Point(697, 34)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(693, 685)
        Me.TabControl5.TabIndex = 74
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.WebBrowser9)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(685, 659)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "Animation automatique"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'WebBrowser9
        '
        Me.WebBrowser9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser9.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser9.Name = "WebBrowser9"
        Me.WebBrowser9.ScriptErrorsSuppressed = True
        Me.WebBrowser9.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser9.TabIndex = 6
        Me.WebBrowser9.Url = New System.Uri("http://meteocentre.com/lightning/eur_zeus_anim.gif", System.UriKind.Absolute)
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.WebBrowser91)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(685, 659)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Animation controlée"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'WebBrowser91
        '
        Me.WebBrowser91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser91.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser91.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser91.Name = "WebBrowser91"
        Me.WebBrowser91.ScriptErrorsSuppressed = True
        Me.WebBrowser91.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser91.TabIndex = 7
        Me.WebBrowser91.Url = New System.Uri("http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/eur_anim/&satname=e" & _
                "ur_zeus&satext=gif&num=48&src=48&title=", System.UriKind.Absolute)
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.ProgressBar10)
        Me.TabPage6.Controls.Add(Me.ProgressBar11)
        Me.TabPage6.Controls.Add(Me.TabControl6)
        Me.TabPage6.Controls.Add(Me.Control_fixe2)
        Me.TabPage6.Controls.Add(Me.Control_fixe1)
        Me.TabPage6.Controls.Add(Me.Button_mail11)
        Me.TabPage6.Controls.Add(Me.Button_mail10)
        Me.TabPage6.Controls.Add(Me.webtexte11)
        Me.TabPage6.Controls.Add(Me.webtexte10)
        Me.TabPage6.Controls.Add(Me.actualisation11)
        Me.TabPage6.Controls.Add(Me.actualisation10)
        Me.TabPage6.Controls.Add(Me.TabControl7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1393, 722)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Images satellites fixes FR/EU"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'ProgressBar10
        '
        Me.ProgressBar10.Location = New System.Drawing.Point(575, 693)
        Me.ProgressBar10.Name = "ProgressBar10"
        Me.ProgressBar10.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar10.TabIndex = 76
        '
        'ProgressBar11
        '
        Me.ProgressBar11.Location = New System.Drawing.Point(1269, 693)
        Me.ProgressBar11.Name = "ProgressBar11"
        Me.ProgressBar11.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar11.TabIndex = 36
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage19)
        Me.TabControl6.Controls.Add(Me.TabPage20)
        Me.TabControl6.Location = New System.Drawing.Point(3, 34)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(693, 685)
        Me.TabControl6.TabIndex = 74
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.WebBrowser10)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(685, 659)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "Image visible"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'WebBrowser10
        '
        Me.WebBrowser10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser10.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser10.Name = "WebBrowser10"
        Me.WebBrowser10.ScriptErrorsSuppressed = True
        Me.WebBrowser10.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser10.TabIndex = 34
        Me.WebBrowser10.Url = New System.Uri("http://www.sat24.com/image.ashx?country=fr&type=last&time=&sat=vis", System.UriKind.Absolute)
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.WebBrowser101)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(685, 659)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "Image infrarouge"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'WebBrowser101
        '
        Me.WebBrowser101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser101.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser101.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser101.Name = "WebBrowser101"
        Me.WebBrowser101.ScriptErrorsSuppressed = True
        Me.WebBrowser101.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser101.TabIndex = 35
        Me.WebBrowser101.Url = New System.Uri("http://www.sat24.com/image.ashx?country=fr&type=last&time=&sat=ir", System.UriKind.Absolute)
        '
        'Control_fixe2
        '
        Me.Control_fixe2.Location = New System.Drawing.Point(1198, 5)
        Me.Control_fixe2.Name = "Control_fixe2"
        Me.Control_fixe2.Size = New System.Drawing.Size(132, 23)
        Me.Control_fixe2.TabIndex = 43
        Me.Control_fixe2.Text = "Image infrarouge"
        Me.Control_fixe2.UseVisualStyleBackColor = True
        Me.Control_fixe2.Visible = False
        '
        'Control_fixe1
        '
        Me.Control_fixe1.Location = New System.Drawing.Point(503, 5)
        Me.Control_fixe1.Name = "Control_fixe1"
        Me.Control_fixe1.Size = New System.Drawing.Size(132, 23)
        Me.Control_fixe1.TabIndex = 42
        Me.Control_fixe1.Text = "Image infrarouge"
        Me.Control_fixe1.UseVisualStyleBackColor = True
        Me.Control_fixe1.Visible = False
        '
        'Button_mail11
        '
        Me.Button_mail11.Image = CType(resources.GetObject("Button_mail11.Image"), System.Drawing.Image)
        Me.Button_mail11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail11.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail11.Name = "Button_mail11"
        Me.Button_mail11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail11.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail11.TabIndex = 40
        Me.Button_mail11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail11.UseVisualStyleBackColor = True
        '
        'Button_mail10
        '
        Me.Button_mail10.Image = CType(resources.GetObject("Button_mail10.Image"), System.Drawing.Image)
        Me.Button_mail10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail10.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail10.Name = "Button_mail10"
        Me.Button_mail10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail10.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail10.TabIndex = 39
        Me.Button_mail10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail10.UseVisualStyleBackColor = True
        '
        'webtexte11
        '
        Me.webtexte11.AutoSize = True
        Me.webtexte11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webtexte11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.webtexte11.Location = New System.Drawing.Point(704, 10)
        Me.webtexte11.Name = "webtexte11"
        Me.webtexte11.Size = New System.Drawing.Size(394, 13)
        Me.webtexte11.TabIndex = 38
        Me.webtexte11.Text = "> Image satellite fixe de l'Europe au cours des 30 dernières minutes."
        '
        'webtexte10
        '
        Me.webtexte10.AutoSize = True
        Me.webtexte10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webtexte10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.webtexte10.Location = New System.Drawing.Point(10, 10)
        Me.webtexte10.Name = "webtexte10"
        Me.webtexte10.Size = New System.Drawing.Size(401, 13)
        Me.webtexte10.TabIndex = 37
        Me.webtexte10.Text = "> Image satellite fixe de la France au cours des 30 dernières minutes."
        '
        'actualisation11
        '
        Me.actualisation11.Image = CType(resources.GetObject("actualisation11.Image"), System.Drawing.Image)
        Me.actualisation11.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation11.Name = "actualisation11"
        Me.actualisation11.Size = New System.Drawing.Size(24, 23)
        Me.actualisation11.TabIndex = 34
        Me.actualisation11.UseVisualStyleBackColor = True
        '
        'actualisation10
        '
        Me.actualisation10.Image = CType(resources.GetObject("actualisation10.Image"), System.Drawing.Image)
        Me.actualisation10.Location = New System.Drawing.Point(671, 5)
        Me.actualisation10.Name = "actualisation10"
        Me.actualisation10.Size = New System.Drawing.Size(24, 23)
        Me.actualisation10.TabIndex = 32
        Me.actualisation10.UseVisualStyleBackColor = True
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TabPage21)
        Me.TabControl7.Controls.Add(Me.TabPage22)
        Me.TabControl7.Controls.Add(Me.TabPage31)
        Me.TabControl7.Location = New System.Drawing.Point(697, 34)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(693, 685)
        Me.TabControl7.TabIndex = 75
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.WebBrowser11)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(685, 659)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "Image visible"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'WebBrowser11
        '
        Me.WebBrowser11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser11.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser11.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser11.Name = "WebBrowser11"
        Me.WebBrowser11.ScriptErrorsSuppressed = True
        Me.WebBrowser11.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser11.TabIndex = 32
        Me.WebBrowser11.Url = New System.Uri("http://www.sat24.com/image.ashx?country=eu&type=last&time=&sat=vis", System.UriKind.Absolute)
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.WebBrowser111)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(685, 659)
        Me.TabPage22.TabIndex = 1
        Me.TabPage22.Text = "Image infrarouge"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'WebBrowser111
        '
        Me.WebBrowser111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser111.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser111.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser111.Name = "WebBrowser111"
        Me.WebBrowser111.ScriptErrorsSuppressed = True
        Me.WebBrowser111.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser111.TabIndex = 35
        Me.WebBrowser111.Url = New System.Uri("http://www.sat24.com/image.ashx?country=eu&type=last&time=&sat=ir", System.UriKind.Absolute)
        '
        'TabPage31
        '
        Me.TabPage31.Controls.Add(Me.WebBrowser112)
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31.Size = New System.Drawing.Size(685, 659)
        Me.TabPage31.TabIndex = 2
        Me.TabPage31.Text = "Image infrarouge - HD Large"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'WebBrowser112
        '
        Me.WebBrowser112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser112.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser112.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser112.Name = "WebBrowser112"
        Me.WebBrowser112.ScriptErrorsSuppressed = True
        Me.WebBrowser112.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser112.TabIndex = 33
        Me.WebBrowser112.Url = New System.Uri("http://www.sat24.com/images.php?country=eu&sat=ir&type=large&rnd=", System.UriKind.Absolute)
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.Control_animation3)
        Me.TabPage7.Controls.Add(Me.Button_mail13)
        Me.TabPage7.Controls.Add(Me.Button_mail12)
        Me.TabPage7.Controls.Add(Me.webtexte13)
        Me.TabPage7.Controls.Add(Me.webtexte12)
        Me.TabPage7.Controls.Add(Me.ProgressBar13)
        Me.TabPage7.Controls.Add(Me.ProgressBar12)
        Me.TabPage7.Controls.Add(Me.actualisation13)
        Me.TabPage7.Controls.Add(Me.actualisation12)
        Me.TabPage7.Controls.Add(Me.TabControl8)
        Me.TabPage7.Controls.Add(Me.TabControl10)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1393, 722)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "Images satellites animées FR/EU"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Control_animation3
        '
        Me.Control_animation3.Location = New System.Drawing.Point(1198, 5)
        Me.Control_animation3.Name = "Control_animation3"
        Me.Control_animation3.Size = New System.Drawing.Size(132, 23)
        Me.Control_animation3.TabIndex = 30
        Me.Control_animation3.Text = "Animation infrarouge"
        Me.Control_animation3.UseVisualStyleBackColor = True
        Me.Control_animation3.Visible = False
        '
        'Button_mail13
        '
        Me.Button_mail13.Image = CType(resources.GetObject("Button_mail13.Image"), System.Drawing.Image)
        Me.Button_mail13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail13.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail13.Name = "Button_mail13"
        Me.Button_mail13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail13.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail13.TabIndex = 28
        Me.Button_mail13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail13.UseVisualStyleBackColor = True
        '
        'Button_mail12
        '
        Me.Button_mail12.Image = CType(resources.GetObject("Button_mail12.Image"), System.Drawing.Image)
        Me.Button_mail12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail12.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail12.Name = "Button_mail12"
        Me.Button_mail12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail12.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail12.TabIndex = 27
        Me.Button_mail12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail12.UseVisualStyleBackColor = True
        '
        'webtexte13
        '
        Me.webtexte13.AutoSize = True
        Me.webtexte13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webtexte13.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.webtexte13.Location = New System.Drawing.Point(704, 10)
        Me.webtexte13.Name = "webtexte13"
        Me.webtexte13.Size = New System.Drawing.Size(391, 13)
        Me.webtexte13.TabIndex = 23
        Me.webtexte13.Text = "> Animation satellite de l'Europe au cours des 30 dernières minutes."
        '
        'webtexte12
        '
        Me.webtexte12.AutoSize = True
        Me.webtexte12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webtexte12.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.webtexte12.Location = New System.Drawing.Point(10, 10)
        Me.webtexte12.Name = "webtexte12"
        Me.webtexte12.Size = New System.Drawing.Size(438, 13)
        Me.webtexte12.TabIndex = 22
        Me.webtexte12.Text = "> Animation satellite visible de la France au cours des 30 dernières minutes."
        '
        'ProgressBar13
        '
        Me.ProgressBar13.Location = New System.Drawing.Point(1269, 693)
        Me.ProgressBar13.Name = "ProgressBar13"
        Me.ProgressBar13.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar13.TabIndex = 21
        '
        'ProgressBar12
        '
        Me.ProgressBar12.Location = New System.Drawing.Point(575, 693)
        Me.ProgressBar12.Name = "ProgressBar12"
        Me.ProgressBar12.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar12.TabIndex = 20
        '
        'actualisation13
        '
        Me.actualisation13.Image = CType(resources.GetObject("actualisation13.Image"), System.Drawing.Image)
        Me.actualisation13.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation13.Name = "actualisation13"
        Me.actualisation13.Size = New System.Drawing.Size(24, 23)
        Me.actualisation13.TabIndex = 19
        Me.actualisation13.UseVisualStyleBackColor = True
        '
        'actualisation12
        '
        Me.actualisation12.Image = CType(resources.GetObject("actualisation12.Image"), System.Drawing.Image)
        Me.actualisation12.Location = New System.Drawing.Point(671, 5)
        Me.actualisation12.Name = "actualisation12"
        Me.actualisation12.Size = New System.Drawing.Size(24, 23)
        Me.actualisation12.TabIndex = 17
        Me.actualisation12.UseVisualStyleBackColor = True
        '
        'TabControl8
        '
        Me.TabControl8.Controls.Add(Me.TabPage23)
        Me.TabControl8.Controls.Add(Me.TabPage24)
        Me.TabControl8.Location = New System.Drawing.Point(697, 34)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(693, 685)
        Me.TabControl8.TabIndex = 76
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.WebBrowser13)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(685, 659)
        Me.TabPage23.TabIndex = 0
        Me.TabPage23.Text = "Animation visible"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'WebBrowser13
        '
        Me.WebBrowser13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser13.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser13.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser13.Name = "WebBrowser13"
        Me.WebBrowser13.ScriptErrorsSuppressed = True
        Me.WebBrowser13.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser13.TabIndex = 19
        Me.WebBrowser13.Url = New System.Uri("http://www.sat24.com/image.ashx?country=eu&type=zoom&sat=vis&format=640x480001001", System.UriKind.Absolute)
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.WebBrowser131)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(685, 659)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "Animation infrarouge"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'WebBrowser131
        '
        Me.WebBrowser131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser131.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser131.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser131.Name = "WebBrowser131"
        Me.WebBrowser131.ScriptErrorsSuppressed = True
        Me.WebBrowser131.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser131.TabIndex = 19
        Me.WebBrowser131.Url = New System.Uri("http://www.sat24.com/image.ashx?country=eu&type=zoom&sat=ir&format=640x480001001", System.UriKind.Absolute)
        '
        'TabControl10
        '
        Me.TabControl10.Controls.Add(Me.TabPage29)
        Me.TabControl10.Controls.Add(Me.TabPage30)
        Me.TabControl10.Location = New System.Drawing.Point(3, 34)
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.SelectedIndex = 0
        Me.TabControl10.Size = New System.Drawing.Size(693, 685)
        Me.TabControl10.TabIndex = 77
        '
        'TabPage29
        '
        Me.TabPage29.Controls.Add(Me.WebBrowser12)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(685, 659)
        Me.TabPage29.TabIndex = 0
        Me.TabPage29.Text = "Animation visible"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'WebBrowser12
        '
        Me.WebBrowser12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser12.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser12.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser12.Name = "WebBrowser12"
        Me.WebBrowser12.ScriptErrorsSuppressed = True
        Me.WebBrowser12.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser12.TabIndex = 1
        Me.WebBrowser12.Url = New System.Uri("http://www.meteociel.fr/accueil/sat24.gif", System.UriKind.Absolute)
        '
        'TabPage30
        '
        Me.TabPage30.Controls.Add(Me.WebBrowser121)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(685, 659)
        Me.TabPage30.TabIndex = 1
        Me.TabPage30.Text = "Animation infrarouge"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'WebBrowser121
        '
        Me.WebBrowser121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser121.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser121.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser121.Name = "WebBrowser121"
        Me.WebBrowser121.ScriptErrorsSuppressed = True
        Me.WebBrowser121.Size = New System.Drawing.Size(679, 653)
        Me.WebBrowser121.TabIndex = 19
        Me.WebBrowser121.Url = New System.Uri("http://www.meteociel.fr/accueil/sat24ir.gif", System.UriKind.Absolute)
        '
        'TabPage25
        '
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.Controls.Add(Me.TabControl9)
        Me.TabPage25.Controls.Add(Me.Label4)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(1393, 722)
        Me.TabPage25.TabIndex = 9
        Me.TabPage25.Text = "Cartes avancées"
        '
        'TabControl9
        '
        Me.TabControl9.Controls.Add(Me.TabPage32)
        Me.TabControl9.Controls.Add(Me.TabPage26)
        Me.TabControl9.Controls.Add(Me.TabPage27)
        Me.TabControl9.Controls.Add(Me.TabPage28)
        Me.TabControl9.Location = New System.Drawing.Point(3, 34)
        Me.TabControl9.Name = "TabControl9"
        Me.TabControl9.SelectedIndex = 0
        Me.TabControl9.Size = New System.Drawing.Size(1390, 685)
        Me.TabControl9.TabIndex = 74
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.Label1)
        Me.TabPage32.Controls.Add(Me.actualisation19)
        Me.TabPage32.Controls.Add(Me.Button_mail18)
        Me.TabPage32.Controls.Add(Me.WebBrowser19)
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(1382, 659)
        Me.TabPage32.TabIndex = 3
        Me.TabPage32.Text = "Radars pluie France"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(6, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(326, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "> Carte de radar de pluie pour la France. En heure UTC."
        '
        'actualisation19
        '
        Me.actualisation19.Image = CType(resources.GetObject("actualisation19.Image"), System.Drawing.Image)
        Me.actualisation19.Location = New System.Drawing.Point(690, 6)
        Me.actualisation19.Name = "actualisation19"
        Me.actualisation19.Size = New System.Drawing.Size(24, 23)
        Me.actualisation19.TabIndex = 32
        Me.actualisation19.UseVisualStyleBackColor = True
        '
        'Button_mail18
        '
        Me.Button_mail18.Image = CType(resources.GetObject("Button_mail18.Image"), System.Drawing.Image)
        Me.Button_mail18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail18.Location = New System.Drawing.Point(660, 6)
        Me.Button_mail18.Name = "Button_mail18"
        Me.Button_mail18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail18.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail18.TabIndex = 33
        Me.Button_mail18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail18.UseVisualStyleBackColor = True
        '
        'WebBrowser19
        '
        Me.WebBrowser19.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser19.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser19.Name = "WebBrowser19"
        Me.WebBrowser19.ScriptErrorsSuppressed = True
        Me.WebBrowser19.Size = New System.Drawing.Size(711, 621)
        Me.WebBrowser19.TabIndex = 5
        Me.WebBrowser19.Url = New System.Uri("http://www.meteorologic.net/map/radar/10_petit.gif", System.UriKind.Absolute)
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.ProgressBar15)
        Me.TabPage26.Controls.Add(Me.actualisation15)
        Me.TabPage26.Controls.Add(Me.Button_mail14)
        Me.TabPage26.Controls.Add(Me.Aide5)
        Me.TabPage26.Controls.Add(Me.PictureBox_explication_relevé_au_sol)
        Me.TabPage26.Controls.Add(Me.WebBrowser15)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(1382, 659)
        Me.TabPage26.TabIndex = 0
        Me.TabPage26.Text = "Relevés au sol"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'ProgressBar15
        '
        Me.ProgressBar15.Location = New System.Drawing.Point(1259, 631)
        Me.ProgressBar15.Name = "ProgressBar15"
        Me.ProgressBar15.Size = New System.Drawing.Size(100, 23)
        Me.ProgressBar15.TabIndex = 32
        '
        'actualisation15
        '
        Me.actualisation15.Image = CType(resources.GetObject("actualisation15.Image"), System.Drawing.Image)
        Me.actualisation15.Location = New System.Drawing.Point(1349, 3)
        Me.actualisation15.Name = "actualisation15"
        Me.actualisation15.Size = New System.Drawing.Size(24, 23)
        Me.actualisation15.TabIndex = 30
        Me.actualisation15.UseVisualStyleBackColor = True
        '
        'Button_mail14
        '
        Me.Button_mail14.Image = CType(resources.GetObject("Button_mail14.Image"), System.Drawing.Image)
        Me.Button_mail14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail14.Location = New System.Drawing.Point(1319, 3)
        Me.Button_mail14.Name = "Button_mail14"
        Me.Button_mail14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail14.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail14.TabIndex = 31
        Me.Button_mail14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail14.UseVisualStyleBackColor = True
        '
        'Aide5
        '
        Me.Aide5.BackColor = System.Drawing.Color.White
        Me.Aide5.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide5.Image = CType(resources.GetObject("Aide5.Image"), System.Drawing.Image)
        Me.Aide5.Location = New System.Drawing.Point(1296, 6)
        Me.Aide5.Name = "Aide5"
        Me.Aide5.Size = New System.Drawing.Size(17, 17)
        Me.Aide5.TabIndex = 70
        Me.Aide5.TabStop = False
        '
        'PictureBox_explication_relevé_au_sol
        '
        Me.PictureBox_explication_relevé_au_sol.Image = CType(resources.GetObject("PictureBox_explication_relevé_au_sol.Image"), System.Drawing.Image)
        Me.PictureBox_explication_relevé_au_sol.Location = New System.Drawing.Point(682, -49)
        Me.PictureBox_explication_relevé_au_sol.Name = "PictureBox_explication_relevé_au_sol"
        Me.PictureBox_explication_relevé_au_sol.Size = New System.Drawing.Size(608, 705)
        Me.PictureBox_explication_relevé_au_sol.TabIndex = 71
        Me.PictureBox_explication_relevé_au_sol.TabStop = False
        '
        'WebBrowser15
        '
        Me.WebBrowser15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser15.Location = New System.Drawing.Point(3, 3)
    End Sub

End Class
