' Partie du remplaçant de Bass.Net écrit pour ce projet (stand-in replacement for Bass.Net written
' for this project) : les encodeurs de la diffusion. Chacun lance le programme d'encodage en ligne de
' commande trouvé dans EncoderDirectory, lui donne sur son entrée le PCM 16 bits de la sortie d'un
' canal (StubEngine.AddTap) et rend le flux encodé par Output.
Imports System.Collections.Concurrent
Imports System.Diagnostics
Imports System.Globalization
Imports System.IO

Namespace Un4seen.Bass.Misc

    Public Interface IBaseEncoder
        Property EncoderDirectory As String
    End Interface

    Public MustInherit Class BaseEncoder
        Implements IBaseEncoder

        Private _proc As Process, _tap As Integer, _file As BlockingCollection(Of Byte())
        Friend DerniereSortie As String = ""

        Protected Sub New(ByVal channel As Integer)
            ChannelHandle = channel
        End Sub

        Friend ReadOnly Property ChannelHandle As Integer
        Public Property EncoderDirectory As String = "" Implements IBaseEncoder.EncoderDirectory
        ' Ignorés : le flux encodé va toujours vers le serveur.
        Public Property InputFile As String
        Public Property OutputFile As String

        Friend Overridable ReadOnly Property ExeName As String
            Get
                Return Nothing
            End Get
        End Property
        Friend Overridable ReadOnly Property ContentType As String
            Get
                Return "audio/mpeg"
            End Get
        End Property
        Friend Overridable ReadOnly Property Bitrate As Integer
            Get
                Return 0
            End Get
        End Property
        Friend Overridable Function Arguments(ByVal freq As Integer, ByVal chans As Integer) As String
            Return ""
        End Function

        Friend ReadOnly Property Output As Stream
            Get
                Return _proc.StandardOutput.BaseStream
            End Get
        End Property

        Friend ReadOnly Property IsActive As Boolean
            Get
                Try
                    Return _proc IsNot Nothing AndAlso Not _proc.HasExited
                Catch
                    Return False
                End Try
            End Get
        End Property

        ''' <summary>Lance l'encodeur sur la sortie du canal ; en cas d'échec, erreur dit pourquoi.</summary>
        Friend Function Start(ByRef erreur As String) As Boolean
            ' Unlike Bass.Net, whose public Start(proc, user, paused) feeds the encoder through
            ' BASS and can hand the encoded data to a callback, this stub's Start is internal and
            ' takes no callback. It only launches the encoder program on the channel's tapped
            ' output and reports any failure through erreur.
            If ExeName Is Nothing Then
                erreur = "Ce format d'encodage n'est pas disponible sur ce système."
                Return False
            End If
            Dim dossier As String = If(EncoderDirectory, "")
            If Path.DirectorySeparatorChar <> "\"c Then dossier = dossier.Replace("\"c, Path.DirectorySeparatorChar)
            Dim chemin As String = Path.Combine(dossier, ExeName)
            If Not File.Exists(chemin) Then
                erreur = "Encodeur introuvable : " & chemin
                Return False
            End If
            Dim entete(3) As Byte
            Using f As FileStream = File.OpenRead(chemin)
                f.Read(entete, 0, 4)
            End Using
            Dim natif As Boolean = (entete(0) = &H7F AndAlso entete(1) = AscW("E"c) AndAlso entete(2) = AscW("L"c) AndAlso entete(3) = AscW("F"c)) _
                OrElse (entete(0) = AscW("#"c) AndAlso entete(1) = AscW("!"c))
            Dim windows As Boolean = Environment.OSVersion.Platform = PlatformID.Win32NT
            If Not natif AndAlso Not windows Then
                If entete(0) = AscW("M"c) AndAlso entete(1) = AscW("Z"c) Then
                    erreur = "L'encodeur " & chemin & " est un programme Windows qui ne peut pas être lancé sur ce système" &
                        If(TypeOf Me Is EncoderWinampAACplus, ".", " : remplacez-le par le programme natif (un lien vers /usr/bin/" & If(TypeOf Me Is EncoderOGG, "oggenc", "lame") & ").")
                Else
                    erreur = "L'encodeur " & chemin & " n'est pas un programme exécutable."
                End If
                Return False
            End If
            Dim freq, chans As Integer
            If Not StubEngine.GetFormat(ChannelHandle, freq, chans) Then
                erreur = "Le canal audio à encoder n'existe pas."
                Return False
            End If
            Dim psi As New ProcessStartInfo(chemin, Arguments(freq, chans)) With {
                .UseShellExecute = False, .CreateNoWindow = True, .RedirectStandardInput = True,
                .RedirectStandardOutput = True, .RedirectStandardError = True}
            Try
                _proc = Process.Start(psi)
            Catch ex As Exception
                erreur = "Impossible de lancer l'encodeur " & chemin & " (est-il exécutable ?) : " & ex.Message
                Return False
            End Try
            AddHandler _proc.ErrorDataReceived, Sub(s, e)
                                                    If Not String.IsNullOrEmpty(e.Data) Then DerniereSortie = e.Data
                                                End Sub
            _proc.BeginErrorReadLine()
            ' Le moteur appelle le tap sur son propre fil : les blocs passent par une file bornée
            ' qu'un fil d'écriture vide vers l'entrée de l'encodeur (un bloc est perdu si elle est pleine).
            Dim fileBlocs As New BlockingCollection(Of Byte())(256)
            Dim entree As Stream = _proc.StandardInput.BaseStream
            _file = fileBlocs
            Dim ecrivain As New Threading.Thread(Sub()
                                                     Try
                                                         For Each bloc As Byte() In fileBlocs.GetConsumingEnumerable()
                                                             entree.Write(bloc, 0, bloc.Length)
                                                             entree.Flush()
                                                         Next
                                                         entree.Close()
                                                     Catch
                                                     End Try
                                                 End Sub) With {.IsBackground = True}
            ecrivain.Start()
            _tap = StubEngine.AddTap(ChannelHandle, Sub(echantillons As Short(), nombre As Integer)
                                                        Try
                                                            Dim bloc(nombre * 2 - 1) As Byte
                                                            Buffer.BlockCopy(echantillons, 0, bloc, 0, nombre * 2)
                                                            fileBlocs.TryAdd(bloc)
                                                        Catch
                                                        End Try
                                                    End Sub)
            ' Des réglages que l'encodeur refuse (débit, fréquence) le font s'arrêter aussitôt.
            If _proc.WaitForExit(300) Then
                _proc.WaitForExit()
                erreur = "L'encodeur " & ExeName & " s'est arrêté aussitôt" & If(DerniereSortie = "", ".", " : " & DerniereSortie)
                [Stop]()
                Return False
            End If
            Return True
        End Function

        Friend Sub [Stop]()
            If _tap <> 0 Then StubEngine.RemoveTap(_tap)
            _tap = 0
            If _file IsNot Nothing Then _file.CompleteAdding()
            _file = Nothing
            Try
                If _proc IsNot Nothing AndAlso Not _proc.HasExited Then _proc.Kill()
            Catch
            End Try
        End Sub

        Protected Shared Function Nb(ByVal valeur As Double) As String
            Return valeur.ToString("0.###", CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class EncoderLAME
        Inherits BaseEncoder
        Public Sub New(ByVal channel As Integer)
            MyBase.New(channel)
        End Sub
        Public Property LAME_Bitrate As Integer = 128
        Public Property LAME_TargetSampleRate As Integer
        ' Seules les valeurs 0 (meilleure) à 9 sont passées à lame (-q).
        Public Property LAME_Quality As Integer = -1

        Friend Overrides ReadOnly Property ExeName As String
            Get
                Return "lame.exe"
            End Get
        End Property
        Friend Overrides ReadOnly Property Bitrate As Integer
            Get
                Return LAME_Bitrate
            End Get
        End Property
        Friend Overrides Function Arguments(ByVal freq As Integer, ByVal chans As Integer) As String
            Dim args As String = "-r -s " & Nb(freq / 1000) & " --bitwidth 16 --signed --little-endian -m " &
                If(chans = 1, "m", "j") & " -b " & LAME_Bitrate & " --quiet"
            If LAME_Quality >= 0 AndAlso LAME_Quality <= 9 Then args &= " -q " & LAME_Quality
            Dim frequencesMP3() As Integer = {8000, 11025, 12000, 16000, 22050, 24000, 32000, 44100, 48000}
            If LAME_TargetSampleRate <> freq AndAlso Array.IndexOf(frequencesMP3, LAME_TargetSampleRate) >= 0 Then
                args &= " --resample " & Nb(LAME_TargetSampleRate / 1000)
            End If
            Return args & " - -"
        End Function
    End Class

    Public Class EncoderOGG
        Inherits BaseEncoder
        Public Sub New(ByVal channel As Integer)
            MyBase.New(channel)
        End Sub
        Public Property OGG_Bitrate As Integer = 128
        Public Property OGG_Downmix As Boolean
        Public Property OGG_TargetSampleRate As Integer

        Friend Overrides ReadOnly Property ExeName As String
            Get
                Return "oggenc2.exe"
            End Get
        End Property
        Friend Overrides ReadOnly Property ContentType As String
            Get
                Return "application/ogg"
            End Get
        End Property
        Friend Overrides ReadOnly Property Bitrate As Integer
            Get
                Return OGG_Bitrate
            End Get
        End Property
        Friend Overrides Function Arguments(ByVal freq As Integer, ByVal chans As Integer) As String
            ' Débit tenu (--managed, mini = maxi) : en débit moyen, un silence ne donne presque rien et
            ' le serveur coupe la source faute de données.
            Dim args As String = "-Q -r -B 16 -C " & chans & " -R " & freq & " --raw-endianness 0 --managed -b " & OGG_Bitrate &
                " -m " & OGG_Bitrate & " -M " & OGG_Bitrate
            If OGG_Downmix AndAlso chans = 2 Then args &= " --downmix"
            If OGG_TargetSampleRate > 0 AndAlso OGG_TargetSampleRate <> freq Then args &= " --resample " & OGG_TargetSampleRate
            Return args & " -o - -"
        End Function
    End Class

    Public Class EncoderWinampAACplus
        Inherits BaseEncoder
        Public Sub New(ByVal channel As Integer)
            MyBase.New(channel)
        End Sub
        Public Property AACPlus_Bitrate As Integer = 64

        Friend Overrides ReadOnly Property ExeName As String
            Get
                Return "enc_aacPlus.exe"
            End Get
        End Property
        Friend Overrides ReadOnly Property ContentType As String
            Get
                Return "audio/aacp"
            End Get
        End Property
        Friend Overrides ReadOnly Property Bitrate As Integer
            Get
                Return AACPlus_Bitrate
            End Get
        End Property
        Friend Overrides Function Arguments(ByVal freq As Integer, ByVal chans As Integer) As String
            Return "- - --rawpcm " & freq & " " & chans & " 16 --cbr " & AACPlus_Bitrate * 1000
        End Function
    End Class

End Namespace
