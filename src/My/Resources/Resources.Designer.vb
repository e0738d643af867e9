Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("IxmeDex.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property à_jour() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("à_jour", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Alerte_sirène() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Alerte_sirène", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Animation_Recherche() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Animation_Recherche", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Animation_Recherche2() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Animation_Recherche2", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Animation_Recherche3() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Animation_Recherche3", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Animation_Recherche4() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Animation_Recherche4", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Animation_Recherche5() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Animation_Recherche5", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Annulation() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Annulation", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann1_1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann1_1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann1_2() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann1_2", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann3() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann3", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann3_1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann3_1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann4() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann4", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann4_1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann4_1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann5() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann5", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann5_1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann5_1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bann5_2() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("bann5_2", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann6() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann6", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann6_1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann6_1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann7() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann7", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann7_1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann7_1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann8() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann8", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann8_1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann8_1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann9() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann9", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bann9_1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Bann9_1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BannSmartNavig() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("BannSmartNavig", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bing_favicon() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("bing_favicon", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copyrights() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("copyrights", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property D0() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("D0", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("D1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dossier_non_spécifié() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("dossier_non_spécifié", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property effectuée() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("effectuée", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property felicitations() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("felicitations", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property google_favicon() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("google_favicon", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property installation_reportée() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("installation_reportée", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ZENRETIX_SM_4_care() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("ZENRETIX_SM_4_care", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_classique() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("logo_classique", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logoff() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("logoff", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Logoff2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logoff2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Logon() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logon", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Logon2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logon2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property maj_encours() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("maj_encours", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Maj_in_progress() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Maj_in_progress", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Notify() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Notify", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Notify2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Notify2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property notifyicon() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("notifyicon", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property notifyicon_alerte() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("notifyicon_alerte", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property notifyicon_maj() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("notifyicon_maj", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property notifyicon_maj_progress() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("notifyicon_maj_progress", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property notifyicon_message() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("notifyicon_message", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property notifyicon_pbconnexion() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("notifyicon_pbconnexion", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property pas_à_jour() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("pas_à_jour", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pb_affichage() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("pb_affichage", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pb_jmctotalcare() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("pb_jmctotalcare", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pb_jmcupdate() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("pb_jmcupdate", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pb_maps() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("pb_maps", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pb_smartnavigator() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("pb_smartnavigator", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pb_utilisation() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("pb_utilisation", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property personnalisation() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("personnalisation", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Recherche() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Recherche", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property résultat_bon() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("résultat_bon", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property résultat_err() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("résultat_err", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property résultat_mauvais() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("résultat_mauvais", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sirène() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("sirène", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property son_NON() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("son_NON", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property son_OK() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("son_OK", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property theme_licence() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("theme_licence", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Thumbnail_aide() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("Thumbnail_aide", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Thumbnail_fermeture() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("Thumbnail_fermeture", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Thumbnail_maps() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("Thumbnail_maps", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Thumbnail_navigator() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("Thumbnail_navigator", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Thumbnail_storm() As System.Drawing.Icon
            Get
                Dim objet As Object = ResourceManager.GetObject("Thumbnail_storm", resourceCulture)
                Return CType(objet, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property TourIntro() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("TourIntro", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Type_maj_critique() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Type_maj_critique", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Type_maj_sécurité() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Type_maj_sécurité", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Type_maj_update() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Type_maj_update", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property verification() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("verification", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vignette_1() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Vignette_1", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vignette_2() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Vignette_2", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vignette_3() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("Vignette_3", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Welcome() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Welcome", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property wikipedia_favicon() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("wikipedia_favicon", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yahoo_favicon() As System.Drawing.Bitmap
            Get
                Dim objet As Object = ResourceManager.GetObject("yahoo_favicon", resourceCulture)
                Return CType(objet, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
