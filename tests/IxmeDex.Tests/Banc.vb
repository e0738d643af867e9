Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Threading

''' <summary>
''' Test bench: the local server stand-in over a fresh copy of its content, fresh settings, the
''' host programs' stand-ins on the PATH, each test on its own UI thread, and its modal dialogs
''' answered and read.
''' </summary>
Friend Module Banc
    Private _serveur As ServeurWeb.Serveur
    Private ReadOnly _racine As String = Path.Combine(Path.GetTempPath(), "ixmedex_tests_" & Process.GetCurrentProcess().Id)
    Friend ReadOnly Contenu As String = Path.Combine(_racine, "contenu")
    Friend ReadOnly Reçus As String = Path.Combine(_racine, "reçus")
    Friend ReadOnly Journal As String = Path.Combine(_racine, "hotes.log")
    Friend Dialogues As Répondeur
    Private ReadOnly _dossier_tests As String = Path.GetDirectoryName(GetType(Répondeur).Assembly.Location)

    Friend ReadOnly Property Réglages As IxmeDex.My.MySettings
        Get
            Return IxmeDex.My.MySettings.Default
        End Get
    End Property

    Private _fil_UI As Control

    ''' <summary>
    ''' Runs the test body on the tests' UI thread, which turns its message loop between tests, on a
    ''' fresh bench; the forms it opened are closed afterwards.
    ''' </summary>
    Friend Sub Sur_fil_UI(ByVal corps As Action)
        If _fil_UI Is Nothing Then
            Dim prêt As New ManualResetEvent(False)
            Dim fil As New Thread(Sub()
                                      _fil_UI = New Control()
                                      _fil_UI.CreateControl()
                                      prêt.Set()
                                      Application.Run()
                                  End Sub)
            fil.IsBackground = True
            fil.SetApartmentState(ApartmentState.STA)
            fil.Start()
            prêt.WaitOne()
        End If
        Dim erreur As Exception = Nothing
        _fil_UI.Invoke(Sub()
                           Try
                               Préparer()
                               corps()
                           Catch ex As Exception
                               erreur = ex
                           Finally
                               ' A tray icon still shown when the process ends would be removed from a
                               ' display already gone.
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If TypeOf f Is IxmeDex.fenetre1 Then CType(f, IxmeDex.fenetre1).NotifyIcon1.Visible = False
                                   f.Dispose()
                               Next
                               If Dialogues IsNot Nothing Then Dialogues.Dispose()
                               ' What the test left to the finalizers goes while the display is still there.
                               GC.Collect()
                               GC.WaitForPendingFinalizers()
                           End Try
                       End Sub)
        If erreur IsNot Nothing Then Throw New Exception(erreur.ToString(), erreur)
    End Sub

    Private Sub Préparer()
        If _serveur Is Nothing Then
            _serveur = New ServeurWeb.Serveur(0, Contenu, Reçus)
            _serveur.Démarrer()
            Dim dossier As String = _dossier_tests
            Do Until Directory.Exists(Path.Combine(dossier, "stubs", "hotes"))
                dossier = Path.GetDirectoryName(dossier.TrimEnd(Path.DirectorySeparatorChar))
            Loop
            Environment.SetEnvironmentVariable("PATH", Path.Combine(dossier, "stubs", "hotes") & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
            Environment.SetEnvironmentVariable("JOURNAL_HOTES", Journal)
        End If
        If Directory.Exists(_racine) Then Directory.Delete(_racine, True)
        Dim modèle As String = Path.Combine(_dossier_tests, "contenu")
        For Each fichier As String In Directory.GetFiles(modèle, "*", SearchOption.AllDirectories)
            Dim copie As String = Path.Combine(Contenu, fichier.Substring(modèle.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(copie))
            File.Copy(fichier, copie)
        Next
        Serveur_joignable(True)
        Réglages.Reset()
        Dialogues = New Répondeur()
    End Sub

    ''' <summary>Points the program at the server stand-in, or at a port where nothing answers.</summary>
    Friend Sub Serveur_joignable(ByVal joignable As Boolean)
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", If(joignable, _serveur.Port, 9))
    End Sub

    ''' <summary>Replaces a page that the servers publish.</summary>
    Friend Sub Page(ByVal chemin As String, ByVal texte As String)
        File.WriteAllText(Path.Combine(Contenu, chemin), texte)
    End Sub

    ''' <summary>The main window, opened as the program opens it, after its Load and Shown.</summary>
    Friend Function Fenêtre() As IxmeDex.fenetre1
        ' The program's own instance of the window (My.Forms), a new one each time
        IxmeDex.My.MyProject.Forms.fenetre1 = Nothing
        Dim f As IxmeDex.fenetre1 = IxmeDex.My.MyProject.Forms.fenetre1
        ' The pictures of the home tab load in the background, as when the program runs: their end
        ' comes through the message loop, which a test turns by hand.
        Dim images As List(Of PictureBox) = Images_en_ligne(f)
        Dim chargées As Integer = 0
        For Each image As PictureBox In images
            AddHandler image.LoadCompleted, Sub(s As Object, fin As System.ComponentModel.AsyncCompletedEventArgs) chargées += 1
        Next
        f.Show()
        Dim limite As Date = Now.AddSeconds(10)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop Until chargées >= images.Count OrElse Now > limite
        Return f
    End Function

    Private Function Images_en_ligne(ByVal parent As Control) As List(Of PictureBox)
        Dim images As New List(Of PictureBox)
        For Each contrôle As Control In parent.Controls
            If TypeOf contrôle Is PictureBox AndAlso Not String.IsNullOrEmpty(CType(contrôle, PictureBox).ImageLocation) Then images.Add(CType(contrôle, PictureBox))
            images.AddRange(Images_en_ligne(contrôle))
        Next
        Return images
    End Function

    ''' <summary>The host journal once the host programs have written their n entries.</summary>
    Friend Function Écrits_des_hôtes(ByVal entrées As Integer) As String
        Dim limite As Date = Now.AddSeconds(10)
        Do Until File.Exists(Journal) AndAlso Regex.Matches(File.ReadAllText(Journal), "^== ", RegexOptions.Multiline).Count >= entrées OrElse Now > limite
            Thread.Sleep(50)
        Loop
        Return File.ReadAllText(Journal)
    End Function

    ''' <summary>A click of the user on a control that has no PerformClick.</summary>
    Friend Sub Cliquer(ByVal contrôle As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(contrôle, {EventArgs.Empty})
    End Sub

    ''' <summary>One tick of a timer, without waiting for its interval.</summary>
    Friend Sub Tic(ByVal minuterie As System.Windows.Forms.Timer)
        GetType(System.Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(minuterie, {EventArgs.Empty})
    End Sub

    ''' <summary>Whether two images show the same colour in their middle.</summary>
    Friend Function Même_image(ByVal a As Image, ByVal b As Image) As Boolean
        Return CType(a, Bitmap).GetPixel(8, 8) = CType(b, Bitmap).GetPixel(8, 8)
    End Function
End Module

''' <summary>
''' Answers the modal dialogs that open on the test's thread, keeping the text of each.
''' </summary>
Friend Class Répondeur
    Implements IDisposable

    Friend ReadOnly Textes As New List(Of String)
    Friend Répondre As Func(Of Form, DialogResult) = Function(f) DialogResult.OK
    Private WithEvents _minuterie As New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}

    Private Sub _minuterie_Tick(sender As Object, e As EventArgs) Handles _minuterie.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.Visible Then
                Dim texte As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Textes.Add(If(texte Is Nothing, f.Text, CStr(texte.GetValue(f))))
                f.DialogResult = Répondre(f)
            End If
        Next
    End Sub

    Friend ReadOnly Property Tout As String
        Get
            Return String.Join(vbLf, Textes)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        _minuterie.Dispose()
    End Sub
End Class
