' Stand-in for the servers the program names: the maker's servers (news, tips, info-bubble status
' pages, weather observations, report reception) and the map sites whose pictures it loads. None of
' them can be reached here. The program reaches this server through the http_proxy setting, so every
' request arrives with its full address; the server answers GET with the file of the same path in the
' content folder (whatever the host, 404 when there is none) and keeps the body of each POST in the
' received folder. As the maker's licence server, it refuses every activation (paths under licences/).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class Serveur
    Private ReadOnly _écoute As TcpListener
    Private ReadOnly _contenu As String
    Private ReadOnly _reçus As String
    Private _numéro As Integer

    Public Sub New(ByVal port As Integer, ByVal contenu As String, ByVal reçus As String)
        _écoute = New TcpListener(IPAddress.Loopback, port)
        _contenu = contenu
        _reçus = reçus
        ' Les messages déjà reçus restent : la numérotation reprend après le plus grand numéro
        If Directory.Exists(reçus) Then _numéro = Directory.GetFiles(reçus).Select(Function(f) CInt(Val(Path.GetFileName(f)))).DefaultIfEmpty().Max()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(_écoute.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Démarrer()
        _écoute.Start()
        Dim fil As New Thread(AddressOf Accepter)
        fil.IsBackground = True
        fil.Start()
    End Sub

    Public Sub Arrêter()
        _écoute.Stop()
    End Sub

    Private Sub Accepter()
        Try
            Do
                Dim client As TcpClient = _écoute.AcceptTcpClient()
                ThreadPool.QueueUserWorkItem(Sub() Répondre(client))
            Loop
        Catch ex As SocketException
            ' Arrêter ferme l'écoute
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Répondre(ByVal client As TcpClient)
        Using client
            Try
                Dim flux As NetworkStream = client.GetStream()
                Dim demande() As String = LireLigne(flux).Split(" "c)
                If demande.Length < 2 Then Return
                Dim longueur As Integer = 0
                Dim ligne As String = LireLigne(flux)
                Do While ligne <> ""
                    Dim deuxPoints As Integer = ligne.IndexOf(":"c)
                    Dim nom As String = ligne.Substring(0, Math.Max(deuxPoints, 0)).Trim().ToLowerInvariant()
                    Dim valeur As String = ligne.Substring(deuxPoints + 1).Trim()
                    If nom = "content-length" Then longueur = Integer.Parse(valeur)
                    If nom = "expect" Then Envoyer(flux, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                    ligne = LireLigne(flux)
                Loop
                Dim adresse As New Uri(New Uri("http://localhost/"), demande(1))
                Dim chemin As String = Uri.UnescapeDataString(adresse.AbsolutePath).TrimStart("/"c)
                If chemin.StartsWith("licences/") Then
                    EnvoyerRéponse(flux, "403 Forbidden", Encoding.UTF8.GetBytes("Licence refusée"))
                ElseIf demande(0) = "POST" Then
                    Dim corps(longueur - 1) As Byte
                    Dim lus As Integer = 0
                    Do While lus < longueur
                        Dim reçu As Integer = flux.Read(corps, lus, longueur - lus)
                        If reçu = 0 Then Return
                        lus += reçu
                    Loop
                    Directory.CreateDirectory(_reçus)
                    Dim nomFichier As String = Interlocked.Increment(_numéro).ToString("0000") & "_" & adresse.Host & "_" & Path.GetFileName(chemin) & ".txt"
                    File.WriteAllBytes(Path.Combine(_reçus, nomFichier), corps)
                    EnvoyerRéponse(flux, "200 OK", Encoding.UTF8.GetBytes("OK"))
                ElseIf File.Exists(Path.Combine(_contenu, chemin)) Then
                    EnvoyerRéponse(flux, "200 OK", File.ReadAllBytes(Path.Combine(_contenu, chemin)))
                Else
                    EnvoyerRéponse(flux, "404 Not Found", Encoding.UTF8.GetBytes("Page introuvable"))
                End If
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
                ' Le client ou le serveur a fermé la connexion
            End Try
        End Using
    End Sub

    Private Shared Function LireLigne(ByVal flux As Stream) As String
        Dim octets As New List(Of Byte)
        Dim lu As Integer = flux.ReadByte()
        Do While lu >= 0 AndAlso lu <> 10
            If lu <> 13 Then octets.Add(CByte(lu))
            lu = flux.ReadByte()
        Loop
        Return Encoding.UTF8.GetString(octets.ToArray())
    End Function

    Private Shared Sub Envoyer(ByVal flux As Stream, ByVal texte As String)
        Dim octets() As Byte = Encoding.ASCII.GetBytes(texte)
        flux.Write(octets, 0, octets.Length)
    End Sub

    Private Shared Sub EnvoyerRéponse(ByVal flux As Stream, ByVal statut As String, ByVal corps() As Byte)
        Envoyer(flux, "HTTP/1.1 " & statut & vbCrLf & "Content-Type: text/html; charset=utf-8" & vbCrLf &
                "Content-Length: " & corps.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        flux.Write(corps, 0, corps.Length)
    End Sub
End Class
