' Starts the stand-in server (see Serveur.vb): ServeurWeb.exe [port] [content folder] [received folder].
Module Programme
    Sub Main(ByVal args() As String)
        Dim dossier As String = AppDomain.CurrentDomain.BaseDirectory
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8642)
        Dim contenu As String = If(args.Length > 1, args(1), IO.Path.Combine(dossier, "contenu"))
        Dim reçus As String = If(args.Length > 2, args(2), IO.Path.Combine(dossier, "reçus"))
        Dim serveur As New Serveur(port, contenu, reçus)
        serveur.Démarrer()
        Console.WriteLine("Serveur de remplacement sur 127.0.0.1:" & serveur.Port & ", contenu: " & contenu & ", reçus: " & reçus)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
