''' <summary>
''' L'aide du programme: ses onglets, ses menus et sa barre d'outils.
''' </summary>
Public Class Aide

End Class
