''' <summary>
''' ZENRETIX Maps: la carte routière du lieu saisi.
''' </summary>
Public Class Cartes

    Private Const ADRESSE_CARTES As String = "http://www.openstreetmap.org/search?query="

    Private Sub Rechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rechercher.Click
        WebBrowser1.Navigate(ADRESSE_CARTES & Uri.EscapeDataString(lieu.Text))
    End Sub

End Class
