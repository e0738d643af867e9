''' <summary>
''' Tests the weather panel: a city typed into Changer_ville and confirmed with Button1 is saved in
''' Réglages, its served observation fills the labels, and three pictures are chosen from the
''' window's image lists by key. Même_image compares the displayed picture with the list entry by
''' content rather than by reference, since ImageList returns a new Image on each read. Values the
''' server leaves out show "ND" with fallback icons, and an unreachable server leaves every value ND
''' and no condition icon. The last test calls the two key functions directly to pin how
''' wind-direction and pressure-trend strings map to image keys.
''' </summary>
Public Class Meteo

    <Fact>
    Public Sub Choisir_une_ville_enregistre_et_affiche_sa_meteo_et_ses_trois_icones()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' Button1 applies the typed city: the name is stored in the settings, and
                       ' every label is filled from the observation served for that city.
                       f.Changer_ville.Text = "Marseille"
                       f.Button1.PerformClick()
                       Assert.Equal("Marseille", Réglages.ZENRETIX_SM_Nom_Ville)
                       Assert.Equal("Marseille", f.Location_texte.Text)
                       Assert.Equal("17°C", f.Temperature_texte.Text)
                       Assert.Equal("17°C", f.température_resentie_résultat.Text)
                       Assert.Equal("64%", f.humidité_resultat.Text)
                       Assert.Equal("10°C", f.rosée_resultat.Text)
                       Assert.Equal("1009 hPa", f.pression_resultat.Text)
                       ' A trend of -8 hPa selects PR-10.bmp; the mapping test below gives the
                       ' same key for -30 and PR-5.bmp for -3.
                       Assert.Equal("-8 hPa", f.pression_etat_resultat.Text)
                       Assert.Equal("42 km/h", f.vent_vitesse_resultat.Text)
                       Assert.Equal("NO", f.vent_direction_resultat.Text)
                       Assert.Equal("20 km", f.visibilité_resultat.Text)
                       Assert.Equal("07:58", f.levée_texte.Text)
                       Assert.Equal("17:03", f.couché_texte.Text)
                       Assert.Equal("14:00", f.observation_heure.Text)
                       Assert.Equal("Orages", f.Conditions_actuelles.Text)
                       ' "Orages" must show 4.bmp; the negative check against 28.bmp makes sure
                       ' Même_image does not match any picture at all.
                       Assert.True(Même_image(f.Icônes_temps.Images("4.bmp"), f.Icone_météo.Image))
                       Assert.False(Même_image(f.Icônes_temps.Images("28.bmp"), f.Icone_météo.Image))
                       ' Direction "NO" selects _14.NO.bmp, one of the compass keys numbered from
                       ' _00 at N.
                       Assert.True(Même_image(f.Icônes_vent.Images("_14.NO.bmp"), f.direction_vent.Image))
                       Assert.True(Même_image(f.Icônes_pression.Images("PR-10.bmp"), f.logo_pression.Image))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Une_valeur_que_le_serveur_ne_donne_pas_reste_ND()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       f.Changer_ville.Text = "Brest"
                       f.Button1.PerformClick()
                       Assert.Equal("11°C", f.Temperature_texte.Text)
                       ' For Brest the server gives a temperature but no feels-like, dew point,
                       ' visibility or trend, so these stay ND; the wind icon is _17.NULL.bmp, the
                       ' key the mapping test gives for "Calme".
                       Assert.Equal("ND", f.température_resentie_résultat.Text)
                       Assert.Equal("ND", f.rosée_resultat.Text)
                       Assert.Equal("ND", f.visibilité_resultat.Text)
                       Assert.Equal("ND", f.pression_etat_resultat.Text)
                       Assert.True(Même_image(f.Icônes_pression.Images("_18.ND.bmp"), f.logo_pression.Image))
                       Assert.True(Même_image(f.Icônes_vent.Images("_17.NULL.bmp"), f.direction_vent.Image))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Sans_reponse_du_serveur_la_meteo_de_la_ville_reste_ND()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' The server is cut before the click: the city label still changes, every
                       ' value stays ND, the condition icon is Nothing, and both wind and pressure
                       ' fall back to _18.ND.bmp.
                       Serveur_joignable(False)
                       f.Changer_ville.Text = "Lyon"
                       f.Button1.PerformClick()
                       Assert.Equal("Lyon", f.Location_texte.Text)
                       Assert.Equal("ND", f.Temperature_texte.Text)
                       Assert.Equal("ND", f.vent_direction_resultat.Text)
                       Assert.Equal("ND", f.observation_heure.Text)
                       Assert.Null(f.Icone_météo.Image)
                       Assert.True(Même_image(f.Icônes_vent.Images("_18.ND.bmp"), f.direction_vent.Image))
                       Assert.True(Même_image(f.Icônes_pression.Images("_18.ND.bmp"), f.logo_pression.Image))
                   End Sub)
    End Sub

    <Fact>
    Public Sub La_direction_du_vent_et_la_tendance_de_la_pression_choisissent_leur_icone()
        Sur_fil_UI(Sub()
                       Dim f As IxmeDex.fenetre1 = Fenêtre()
                       ' Clé_direction_vent is called on an instance and Clé_tendance_pression
                       ' through the type, so the latter is Shared. Direction keys number sixteen
                       ' compass points from _00 to _15, then VAR, NULL and ND; an unknown
                       ' spelling such as "Nord-Ouest" also gives _18.ND.bmp.
                       Assert.Equal("_00.N.bmp", f.Clé_direction_vent("N"))
                       Assert.Equal("_01.NNE.bmp", f.Clé_direction_vent("NNE"))
                       Assert.Equal("_15.NNO.bmp", f.Clé_direction_vent("NNO"))
                       Assert.Equal("_16.VAR.bmp", f.Clé_direction_vent("Variable"))
                       Assert.Equal("_17.NULL.bmp", f.Clé_direction_vent("Calme"))
                       Assert.Equal("_18.ND.bmp", f.Clé_direction_vent("ND"))
                       Assert.Equal("_18.ND.bmp", f.Clé_direction_vent("Nord-Ouest"))
                       ' Trend keys by value: -30 gives PR-10, -3 gives PR-5, both -0.4 and +2
                       ' give PR0, 8 gives PR10 and +40 gives PR15. A leading "+" and a decimal
                       ' point are both accepted, and "ND" shares _18.ND.bmp with the wind keys.
                       Assert.Equal("PR-10.bmp", IxmeDex.fenetre1.Clé_tendance_pression("-30"))
                       Assert.Equal("PR-5.bmp", IxmeDex.fenetre1.Clé_tendance_pression("-3"))
                       Assert.Equal("PR0.bmp", IxmeDex.fenetre1.Clé_tendance_pression("+2"))
                       Assert.Equal("PR0.bmp", IxmeDex.fenetre1.Clé_tendance_pression("-0.4"))
                       Assert.Equal("PR10.bmp", IxmeDex.fenetre1.Clé_tendance_pression("8"))
                       Assert.Equal("PR15.bmp", IxmeDex.fenetre1.Clé_tendance_pression("+40"))
                       Assert.Equal("_18.ND.bmp", IxmeDex.fenetre1.Clé_tendance_pression("ND"))
                   End Sub)
    End Sub

End Class
