Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Runtime.ExceptionServices

''' <summary>
''' Démarre le programme une fois, sur son propre fil d'interface (les instances par défaut des
''' fenêtres sont propres à chaque fil), et y exécute le code des tests.
''' </summary>
Public Module Programme

    Private fil As Thread
    Private hote As Control
    Private ReadOnly pret As New ManualResetEvent(False)
    Private erreurDemarrage As Exception

    Public ReadOnly Property Dossier As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>La fenêtre principale : instance par défaut du fil d'interface.</summary>
    Public ReadOnly Property Principale As Global.MyRadiomatisme.Frm_Main
        Get
            Return Global.MyRadiomatisme.My.MyProject.Forms.Frm_Main
        End Get
    End Property

    Private Sub Demarrer()
        If fil IsNot Nothing Then Return
        fil = New Thread(AddressOf Boucle)
        fil.SetApartmentState(ApartmentState.STA)
        fil.IsBackground = True
        fil.Start()
        If Not pret.WaitOne(60000) Then Throw New TimeoutException("Le démarrage ne rend pas la main (fenêtre modale ?)")
        If erreurDemarrage IsNot Nothing Then ExceptionDispatchInfo.Capture(erreurDemarrage).Throw()
    End Sub

    Private Sub Boucle()
        Try
            hote = New Control
            hote.CreateControl()
            Dim h = hote.Handle
            For Each dossierBase In {"Database", "Database Save"}
                If Directory.Exists(Path.Combine(Dossier, dossierBase)) Then Directory.Delete(Path.Combine(Dossier, dossierBase), True)
            Next
            Principale.Show()
        Catch ex As Exception
            erreurDemarrage = ex
        End Try
        pret.Set()
        Application.Run()
    End Sub

    ''' <summary>Exécute l'action sur le fil d'interface ; une fenêtre modale oubliée fait échouer le test au bout d'une minute.</summary>
    Public Sub Executer(ByVal action As Action)
        Demarrer()
        Dim erreur As Exception = Nothing
        Dim fini As New ManualResetEvent(False)
        hote.BeginInvoke(New MethodInvoker(Sub()
                                               Try
                                                   action()
                                               Catch ex As Exception
                                                   erreur = ex
                                               End Try
                                               fini.Set()
                                           End Sub))
        If Not fini.WaitOne(60000) Then Throw New TimeoutException("Le programme ne rend pas la main (fenêtre modale ?)")
        If erreur IsNot Nothing Then ExceptionDispatchInfo.Capture(erreur).Throw()
    End Sub

    ''' <summary>
    ''' Écrit un WAV 44100 Hz stéréo 16 bits : silence, puis un son de 440 Hz, puis silence (durées en
    ''' secondes), dans le dossier des tests ; rend son chemin.
    ''' </summary>
    Public Function CreerWav(ByVal nom As String, ByVal avant As Double, ByVal son As Double, ByVal apres As Double) As String
        Dim fichier = Path.Combine(Dossier, "Sons", nom)
        Directory.CreateDirectory(Path.GetDirectoryName(fichier))
        Dim n = CInt((avant + son + apres) * 44100)
        Using w As New BinaryWriter(File.Create(fichier))
            w.Write("RIFF".ToCharArray) : w.Write(36 + n * 4) : w.Write("WAVEfmt ".ToCharArray)
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(2)) : w.Write(44100) : w.Write(44100 * 4) : w.Write(CShort(4)) : w.Write(CShort(16))
            w.Write("data".ToCharArray) : w.Write(n * 4)
            For i = 0 To n - 1
                Dim t = i / 44100
                Dim v As Short = If(t >= avant AndAlso t < avant + son, CShort(Math.Sin(2 * Math.PI * 440 * t) * 16000), 0S)
                w.Write(v) : w.Write(v)
            Next
        End Using
        Return fichier
    End Function

    ''' <summary>
    ''' Appelle une méthode non publique de l'objet (gestionnaire, minuterie, ou OnClick, OnDragDrop…
    ''' d'un contrôle, comme le ferait l'utilisateur) ; rend sa valeur.
    ''' </summary>
    Public Function Appeler(ByVal cible As Object, ByVal nom As String, ByVal ParamArray args() As Object) As Object
        Return cible.GetType().GetMethod(nom, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cible, args)
    End Function

    ''' <summary>Des fichiers déposés sur un contrôle, comme un glisser-déposer de l'explorateur.</summary>
    Public Function Depot(ByVal ParamArray fichiers() As String) As DragEventArgs
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, fichiers), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
    End Function

    ''' <summary>Un port TCP où rien n'écoute, sur la boucle locale.</summary>
    Public Function PortLibre() As Integer
        Dim ecouteur As New TcpListener(IPAddress.Loopback, 0)
        ecouteur.Start()
        PortLibre = CType(ecouteur.LocalEndpoint, IPEndPoint).Port
        ecouteur.Stop()
    End Function

    ''' <summary>Laisse tourner la boucle de messages (minuteries) pendant la durée donnée.</summary>
    Public Sub Attendre(ByVal ms As Integer)
        Dim fin = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < fin
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

End Module
