Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Downloads the current observation of the city chosen in Changer_ville. The server sends one
    ''' "clé=valeur" line per value; a failed download gives an empty table.
    ''' </summary>
    Private Function Observation_météo() As Dictionary(Of String, String)
        Dim valeurs As New Dictionary(Of String, String)
        For Each ligne As String In GetHTMLPage("http://www.meteo-infos.example/meteo_actuelle/" & Uri.EscapeDataString(Changer_ville.Text) & ".txt").Split(CChar(vbCr))
            Dim égal As Integer = ligne.IndexOf("=")
            If égal > 0 Then valeurs(ligne.Substring(0, égal).Trim()) = ligne.Substring(égal + 1).Trim()
        Next
        Return valeurs
    End Function

    ''' <summary>
    ''' The value followed by its unit, or "ND" when the server does not give it.
    ''' </summary>
    Friend Shared Function Valeur_météo(ByVal valeurs As Dictionary(Of String, String), ByVal clé As String, Optional ByVal unité As String = "") As String
        If valeurs.ContainsKey(clé) AndAlso valeurs(clé) <> "" Then Return valeurs(clé) & unité
        Return "ND"
    End Function

    ''' <summary>
    ''' Fills the home tab with the current weather of the chosen city; what the server does not give,
    ''' or a server that cannot be reached, shows "ND".
    ''' </summary>
    Private Sub Exécuter_module_météo()
        Dim valeurs As Dictionary(Of String, String) = Observation_météo()
        Location_texte.Text = Changer_ville.Text
        Temperature_texte.Text = Valeur_météo(valeurs, "temperature", "°C")
        température_resentie_résultat.Text = Valeur_météo(valeurs, "ressentie", "°C")
        humidité_resultat.Text = Valeur_météo(valeurs, "humidite", "%")
        rosée_resultat.Text = Valeur_météo(valeurs, "rosee", "°C")
        pression_resultat.Text = Valeur_météo(valeurs, "pression", " hPa")
        pression_etat_resultat.Text = Valeur_météo(valeurs, "pression_tendance", " hPa")
        vent_vitesse_resultat.Text = Valeur_météo(valeurs, "vent_vitesse", " km/h")
        vent_direction_resultat.Text = Valeur_météo(valeurs, "vent_direction")
        visibilité_resultat.Text = Valeur_météo(valeurs, "visibilite", " km")
        levée_texte.Text = Valeur_météo(valeurs, "lever")
        couché_texte.Text = Valeur_météo(valeurs, "coucher")
        observation_heure.Text = Valeur_météo(valeurs, "observation")
        Conditions_actuelles.Text = Valeur_météo(valeurs, "conditions")
        ' The condition code 0 to 47 names its icon; an unknown code shows none.
        Icone_météo.Image = Icônes_temps.Images(Valeur_météo(valeurs, "code") & ".bmp")
    End Sub

    Private Sub Exécuter_module_météo_direction_vent()
        direction_vent.Image = Icônes_vent.Images(Clé_direction_vent(Valeur_météo(Observation_météo(), "vent_direction")))
    End Sub

    Private Sub Exécuter_module_météo_pression()
        logo_pression.Image = Icônes_pression.Images(Clé_tendance_pression(Valeur_météo(Observation_météo(), "pression_tendance")))
    End Sub

    ''' <summary>
    ''' The Icônes_vent key of a wind direction: one of the 16 points (N ... NNO), VAR for a variable
    ''' wind, NULL for calm and ND for anything else.
    ''' </summary>
    Friend Function Clé_direction_vent(ByVal direction As String) As String
        If direction = "Variable" Then direction = "VAR"
        If direction = "Calme" Then direction = "NULL"
        For Each clé As String In Icônes_vent.Images.Keys
            If clé.EndsWith("." & direction & ".bmp") Then Return clé
        Next
        Return "_18.ND.bmp"
    End Function

    ''' <summary>
    ''' The Icônes_pression key of a pressure change in hPa: rounded to the nearest 5 and held
    ''' between PR-10 and PR15; ND when the change is unknown.
    ''' </summary>
    Friend Shared Function Clé_tendance_pression(ByVal tendance As String) As String
        Dim variation As Double
        If Not Double.TryParse(tendance, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, variation) Then Return "_18.ND.bmp"
        Return "PR" & Math.Max(-10, Math.Min(15, CInt(Math.Round(variation / 5)) * 5)) & ".bmp"
    End Function

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Changement de ville
        My.Settings.ZENRETIX_SM_Nom_Ville = Changer_ville.Text
        My.Settings.Save()
        Exécuter_module_météo()
        Exécuter_module_météo_direction_vent()
        Exécuter_module_météo_pression()
    End Sub

End Class
