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
            If Directory.Exists(Path.Combine(Dossier, "Database")) Then Directory.Delete(Path.Combine(Dossier, "Database"), True)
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

    ''' <summary>Laisse tourner la boucle de messages (minuteries) pendant la durée donnée.</summary>
    Public Sub Attendre(ByVal ms As Integer)
        Dim fin = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < fin
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

End Module
