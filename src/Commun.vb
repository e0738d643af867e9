''' <summary>
''' Constantes et fonctions communes aux fenêtres du programme.
''' </summary>
Public Module Commun

    ' En-têtes HTTP envoyés par GetHTMLPage
    Public Const ACCEPT As String = "text/html, text/plain, */*"
    Public Const USER_AGENT As String = "ZENRETIX Surveillance meteorologique/5.6"

    ''' <summary>
    ''' Indique si le système dispose d'une connexion réseau, sous la forme de l'appel Windows du même
    ''' nom (les indicateurs de connexion ne sont pas renseignés).
    ''' </summary>
    Public Function InternetGetConnectedState(ByRef lpdwFlags As Long, ByVal dwReserved As Long) As Boolean
        Return System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable()
    End Function

End Module
