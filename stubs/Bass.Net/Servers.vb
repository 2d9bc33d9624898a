' Partie du remplaçant de Bass.Net écrit pour ce projet (stand-in replacement for Bass.Net written
' for this project) : les serveurs de diffusion. Chacun parle le protocole source de son serveur
' (Icecast 2 : SOURCE en HTTP ; SHOUTcast v1 : mot de passe puis en-têtes icy) et sa requête de
' mise à jour du titre.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Namespace Un4seen.Bass.Misc

    ''' <summary>
    ''' Speaks the source side of two broadcast servers over plain TCP. Connecter opens a socket
    ''' through Joindre (5 s connect wait, 5 s read and 10 s send timeouts) to SourcePort, then the
    ''' subclass's Ouvrir sends its handshake and reads the reply line; on success the client comes
    ''' back with its read timeout lifted, otherwise it is closed and Nothing is returned.
    ''' EnvoyerTitre opens a separate connection to ServerPort, sends the subclass's title request,
    ''' and counts a first reply line containing " 200" as success. Every failure path stores a
    ''' readable message in Erreur, which LastErrorMessage exposes. Header text is encoded as UTF-8
    ''' for an Ogg content type and as ISO-8859-1 otherwise. EnUrl percent-encodes every byte except
    ''' ASCII letters, digits and -_.~.
    ''' </summary>
    Public Interface IStreamingServer
        ReadOnly Property LastErrorMessage As String
    End Interface

    Public MustInherit Class StreamingServer
        Implements IStreamingServer

        Friend Erreur As String = ""
        Protected Const AgentUtilisateur As String = "User-Agent: Mozilla/5.0 (compatible; My Radiomatisme)"

        Protected Sub New(ByVal encoder As IBaseEncoder)
            Me.Encoder = encoder
        End Sub

        Friend ReadOnly Property Encoder As IBaseEncoder
        Public Property ServerAddress As String = "localhost"
        Public Property ServerPort As Integer = 8000
        Public Property Password As String = ""
        Public Property PublicFlag As Boolean

        Public ReadOnly Property LastErrorMessage As String Implements IStreamingServer.LastErrorMessage
            Get
                Return Erreur
            End Get
        End Property

        Friend Overridable ReadOnly Property SourcePort As Integer
            Get
                Return ServerPort
            End Get
        End Property
        Protected ReadOnly Property Enc As BaseEncoder
            Get
                Return DirectCast(Encoder, BaseEncoder)
            End Get
        End Property

        ''' <summary>Envoie la demande de connexion source ; False (et Erreur) si le serveur refuse.</summary>
        Protected MustOverride Function Ouvrir(ByVal flux As Stream) As Boolean
        ''' <summary>La requête HTTP complète de mise à jour du titre.</summary>
        Protected MustOverride Function RequeteTitre(ByVal titre As String, ByVal url As String) As String

        ''' <summary>Connexion source au serveur, ou Nothing (et Erreur) en cas d'échec.</summary>
        Friend Function Connecter() As TcpClient
            Dim client As TcpClient = Joindre(SourcePort)
            If client Is Nothing Then Return Nothing
            Try
                If Ouvrir(client.GetStream()) Then
                    client.ReceiveTimeout = 0
                    Return client
                End If
            Catch ex As Exception
                Erreur = "Le serveur " & ServerAddress & ":" & SourcePort & " n'a pas répondu à la demande de connexion (" & ex.Message & ")."
            End Try
            client.Close()
            Return Nothing
        End Function

        Friend Function EnvoyerTitre(ByVal titre As String, ByVal url As String) As Boolean
            Dim client As TcpClient = Joindre(ServerPort)
            If client Is Nothing Then Return False
            Try
                Dim flux As NetworkStream = client.GetStream()
                Ecrire(flux, RequeteTitre(If(titre, ""), url))
                Dim reponse As String = LireLigne(flux)
                If reponse.Contains(" 200") Then Return True
                Erreur = "Le serveur a refusé le titre : " & If(reponse = "", "pas de réponse", reponse)
            Catch ex As Exception
                Erreur = "Envoi du titre impossible : " & ex.Message
            Finally
                client.Close()
            End Try
            Return False
        End Function

        Private Function Joindre(ByVal port As Integer) As TcpClient
            Dim client As New TcpClient()
            Try
                Dim essai As IAsyncResult = client.BeginConnect(ServerAddress, port, Nothing, Nothing)
                If Not essai.AsyncWaitHandle.WaitOne(5000) Then Throw New TimeoutException()
                client.EndConnect(essai)
                client.ReceiveTimeout = 5000
                client.SendTimeout = 10000
                Return client
            Catch ex As Exception
                client.Close()
                Dim raison As String = ex.Message
                If TypeOf ex Is TimeoutException Then raison = "délai dépassé"
                Dim se As SocketException = TryCast(ex, SocketException)
                If se IsNot Nothing AndAlso se.SocketErrorCode = SocketError.ConnectionRefused Then raison = "connexion refusée, aucun serveur n'écoute"
                If se IsNot Nothing AndAlso (se.SocketErrorCode = SocketError.HostNotFound OrElse se.SocketErrorCode = SocketError.NoData) Then raison = "adresse introuvable"
                Erreur = "Connexion impossible au serveur " & ServerAddress & ":" & port & " (" & raison & ")."
                Return Nothing
            End Try
        End Function

        ''' <summary>Le jeu de caractères des en-têtes : Icecast lit ceux d'un flux Ogg en UTF-8, les
        ''' autres (MP3, AAC, SHOUTcast) en ISO-8859-1.</summary>
        Protected ReadOnly Property Jeu As Encoding
            Get
                Return If(Enc.ContentType = "application/ogg", Encoding.UTF8, Encoding.GetEncoding(28591))
            End Get
        End Property

        Protected Sub Ecrire(ByVal flux As Stream, ByVal texte As String)
            Dim octets() As Byte = Jeu.GetBytes(texte)
            flux.Write(octets, 0, octets.Length)
            flux.Flush()
        End Sub

        ''' <summary>Lit une ligne de réponse (sans la fin de ligne) ; "" si le serveur a fermé.</summary>
        Protected Shared Function LireLigne(ByVal flux As Stream) As String
            Dim octets As New List(Of Byte)
            Do
                Dim b As Integer = flux.ReadByte()
                If b < 0 OrElse b = 10 Then Exit Do
                If b <> 13 Then octets.Add(CByte(b))
            Loop While octets.Count < 8192
            Return Encoding.UTF8.GetString(octets.ToArray()).Trim()
        End Function

        Protected Shared Function EnUrl(ByVal texte As String, Optional ByVal jeu As Encoding = Nothing) As String
            Dim resultat As New StringBuilder
            For Each b As Byte In If(jeu, Encoding.UTF8).GetBytes(If(texte, ""))
                If (b >= 48 AndAlso b <= 57) OrElse (b >= 65 AndAlso b <= 90) OrElse (b >= 97 AndAlso b <= 122) OrElse "-_.~".IndexOf(ChrW(b)) >= 0 Then
                    resultat.Append(ChrW(b))
                Else
                    resultat.Append("%" & b.ToString("X2"))
                End If
            Next
            Return resultat.ToString()
        End Function
    End Class

    Public Class SHOUTcast
        Inherits StreamingServer

        Public Sub New(ByVal encoder As IBaseEncoder)
            MyBase.New(encoder)
        End Sub

        Public Property StationName As String = ""
        Public Property Genre As String = ""
        Public Property Url As String = ""
        Public Property Aim As String = ""
        Public Property Icq As String = ""
        Public Property Irc As String = ""

        ' SHOUTcast v1 : la source se connecte au port du serveur + 1, l'administration au port du serveur.
        Friend Overrides ReadOnly Property SourcePort As Integer
            Get
                Return ServerPort + 1
            End Get
        End Property

        Protected Overrides Function Ouvrir(ByVal flux As Stream) As Boolean
            Ecrire(flux, Password & vbCrLf)
            Dim reponse As String = LireLigne(flux)
            If Not reponse.StartsWith("OK") Then
                Erreur = If(reponse = "", "Le serveur SHOUTcast a fermé la connexion sans répondre (mot de passe refusé ?).",
                            "Mot de passe refusé par le serveur SHOUTcast (" & reponse & ").")
                Return False
            End If
            Ecrire(flux, "content-type:" & Enc.ContentType & vbCrLf &
                   "icy-name:" & StationName & vbCrLf & "icy-genre:" & Genre & vbCrLf & "icy-url:" & Url & vbCrLf &
                   "icy-pub:" & If(PublicFlag, "1", "0") & vbCrLf & "icy-irc:" & Irc & vbCrLf & "icy-icq:" & Icq & vbCrLf &
                   "icy-aim:" & Aim & vbCrLf & "icy-br:" & Enc.Bitrate & vbCrLf & vbCrLf)
            Return True
        End Function

        Protected Overrides Function RequeteTitre(ByVal titre As String, ByVal lien As String) As String
            Return "GET /admin.cgi?pass=" & EnUrl(Password, Jeu) & "&mode=updinfo&song=" & EnUrl(titre, Jeu) &
                If(String.IsNullOrEmpty(lien), "", "&url=" & EnUrl(lien, Jeu)) & " HTTP/1.0" & vbCrLf &
                "Host: " & ServerAddress & ":" & ServerPort & vbCrLf & AgentUtilisateur & vbCrLf & vbCrLf
        End Function
    End Class

    Public Class ICEcast
        Inherits StreamingServer

        Public Sub New(ByVal encoder As IBaseEncoder)
            MyBase.New(encoder)
        End Sub

        Public Property Username As String = "source"
        Public Property MountPoint As String = "/"
        Public Property StreamName As String = ""
        Public Property StreamGenre As String = ""
        Public Property StreamUrl As String = ""

        Private ReadOnly Property Montage As String
            Get
                Dim m As String = If(MountPoint, "").Trim()
                Return If(m.StartsWith("/"), m, "/" & m)
            End Get
        End Property
        Private ReadOnly Property Autorisation As String
            Get
                Return "Authorization: Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes(Username & ":" & Password)) & vbCrLf
            End Get
        End Property

        Protected Overrides Function Ouvrir(ByVal flux As Stream) As Boolean
            Ecrire(flux, "SOURCE " & Montage & " HTTP/1.0" & vbCrLf & Autorisation & AgentUtilisateur & vbCrLf &
                   "Content-Type: " & Enc.ContentType & vbCrLf & "ice-name: " & StreamName & vbCrLf &
                   "ice-genre: " & StreamGenre & vbCrLf & "ice-url: " & StreamUrl & vbCrLf &
                   "ice-public: " & If(PublicFlag, "1", "0") & vbCrLf & "ice-bitrate: " & Enc.Bitrate & vbCrLf &
                   "ice-description: " & StreamName & vbCrLf & vbCrLf)
            Dim reponse As String = LireLigne(flux)
            Dim morceaux() As String = reponse.Split(" "c)
            Dim code As String = If(morceaux.Length > 1, morceaux(1), "")
            Select Case code
                Case "200"
                    Do While LireLigne(flux) <> ""
                    Loop
                    Return True
                Case "401"
                    Erreur = "Utilisateur ou mot de passe refusé par le serveur Icecast (" & reponse & ")."
                Case "403"
                    Erreur = "Le serveur Icecast refuse le point de montage " & Montage & " (déjà utilisé ou interdit : " & reponse & ")."
                Case Else
                    Erreur = If(reponse = "", "Le serveur Icecast a fermé la connexion sans répondre.",
                                "Réponse inattendue du serveur Icecast : " & reponse)
            End Select
            Return False
        End Function

        Protected Overrides Function RequeteTitre(ByVal titre As String, ByVal lien As String) As String
            Return "GET /admin/metadata?mount=" & EnUrl(Montage) & "&mode=updinfo&song=" & EnUrl(titre) & "&charset=UTF-8 HTTP/1.0" & vbCrLf &
                "Host: " & ServerAddress & ":" & ServerPort & vbCrLf & Autorisation & AgentUtilisateur & vbCrLf & vbCrLf
        End Function
    End Class

End Namespace
