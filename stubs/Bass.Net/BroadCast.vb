' Partie du remplaçant de Bass.Net écrit pour ce projet (stand-in replacement for Bass.Net written
' for this project) : BroadCast relie un encodeur à un serveur. AutoConnect lance l'encodeur, ouvre
' la connexion source, puis un fil envoie au serveur tout ce que l'encodeur produit.
Imports System.Net.Sockets
Imports System.Threading

Namespace Un4seen.Bass.Misc

    Public Class BroadCast
        Private _client As TcpClient
        Private ReadOnly _verrou As New Object

        Public Sub New(ByVal server As IStreamingServer)
            Me.Server = server
        End Sub

        Public ReadOnly Property Server As IStreamingServer
        ' Gardés pour l'appelant : le programme les lit et les remet à False lui-même.
        Public Property AutoReconnect As Boolean
        Public Property ReconnectTimeout As Integer = 5

        Private ReadOnly Property Serveur As StreamingServer
            Get
                Return DirectCast(Server, StreamingServer)
            End Get
        End Property
        Private ReadOnly Property Encodeur As BaseEncoder
            Get
                Return DirectCast(Serveur.Encoder, BaseEncoder)
            End Get
        End Property

        Public Function AutoConnect() As Boolean
            Fermer()
            Serveur.Erreur = ""
            If Not Encodeur.Start(Serveur.Erreur) Then Return False
            Dim client As TcpClient = Serveur.Connecter()
            If client Is Nothing Then
                Encodeur.Stop()
                Return False
            End If
            SyncLock _verrou
                _client = client
            End SyncLock
            ' Icecast perd un flux Ogg dont le titre change avant sa première page de son : on attend
            ' qu'elle soit passée (le début de la suivante), au plus 5 secondes.
            Dim pret As New ManualResetEvent(Encodeur.ContentType <> "application/ogg")
            Dim envoi As New Thread(Sub() Envoyer(client, pret)) With {.IsBackground = True, .Name = "Diffusion"}
            envoi.Start()
            pret.WaitOne(5000)
            Return True
        End Function

        ' Copie la sortie de l'encodeur vers le serveur jusqu'à la fin de l'un ou de l'autre.
        Private Sub Envoyer(ByVal client As TcpClient, ByVal pret As ManualResetEvent)
            Dim sortie As IO.Stream = Encodeur.Output
            Dim flux As NetworkStream = client.GetStream()
            Dim tampon(16383) As Byte
            Dim raison As String, pagesSon As Integer
            Try
                Do
                    Dim n As Integer = sortie.Read(tampon, 0, tampon.Length)
                    If n <= 0 Then Exit Do
                    flux.Write(tampon, 0, n)
                    ' Pages Ogg ("OggS") de son : position (octets 6 à 13) au-delà de 0.
                    For i As Integer = 0 To If(pret.WaitOne(0), -1, n - 14)
                        If tampon(i) = 79 AndAlso tampon(i + 1) = 103 AndAlso tampon(i + 2) = 103 AndAlso tampon(i + 3) = 83 AndAlso BitConverter.ToInt64(tampon, i + 6) > 0 Then pagesSon += 1
                    Next
                    If pagesSon >= 2 Then pret.Set()
                Loop
                raison = "L'encodeur s'est arrêté" & If(Encodeur.DerniereSortie = "", ".", " : " & Encodeur.DerniereSortie)
            Catch
                raison = "La connexion au serveur a été perdue."
            End Try
            pret.Set()
            SyncLock _verrou
                If _client Is client Then
                    Serveur.Erreur = raison
                    Fermer()
                End If
            End SyncLock
        End Sub

        Public ReadOnly Property IsConnected As Boolean
            Get
                Dim client As TcpClient = _client
                If client Is Nothing OrElse Not Encodeur.IsActive Then Return False
                Try
                    Dim s As Socket = client.Client
                    ' Lisible sans rien à lire : le serveur a fermé. Ce qu'il envoie d'autre est ignoré.
                    If s.Poll(0, SelectMode.SelectRead) Then
                        If s.Available = 0 Then Return False
                        Dim reste(s.Available - 1) As Byte
                        s.Receive(reste)
                    End If
                    Return s.Connected
                Catch
                    Return False
                End Try
            End Get
        End Property

        Public Function UpdateTitle(ByVal song As String, ByVal url As String) As Boolean
            If _client Is Nothing Then Return False
            Return Serveur.EnvoyerTitre(song, url)
        End Function

        Public Sub StopEncoder()
            Fermer()
        End Sub

        Public Function Disconnect() As Boolean
            Fermer()
            Return True
        End Function

        ' Arrête l'encodeur et ferme la connexion.
        Private Sub Fermer()
            SyncLock _verrou
                Encodeur.Stop()
                If _client IsNot Nothing Then _client.Close()
                _client = Nothing
            End SyncLock
        End Sub
    End Class

End Namespace
