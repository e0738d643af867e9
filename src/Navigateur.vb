''' <summary>
''' ZENRETIX SmartNavigator: le navigateur du programme, où s'ouvrent ses pages web.
''' </summary>
Public Class Navigateur

End Class
