Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports MyRadiomatisme
Imports Un4seen.Bass
Imports Un4seen.Bass.Misc

''' <summary>Options (journal, export, FTP), mise à jour et sortie du programme.</summary>
Public Class OptionsTests

    ''' <summary>
    ''' Turns logging on for the first track only. Each Play_Next takes the top row, so the second
    ''' track plays with logging off. Single then proves that only the first track reached the day's
    ''' file.
    ''' </summary>
    <Fact>
    Public Sub Un_titre_joue_s_ajoute_au_fichier_du_jour()
        Dim dossier = DossierTemp("journal")
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               Vider(f)
                               f.txtLogDirectory.Text = dossier
                               f.cbLogFiles.Checked = True
                               Dim wav = Programme.CreerWav("Journal - Titre du jour.wav", 0, 1, 0)
                               f.Add_To_Playlist(wav)
                               f.Add_To_Playlist(Programme.CreerWav("Journal - Hors journal.wav", 0, 1, 0))
                               ' This call plays the first track while cbLogFiles is checked, so
                               ' it is the one that should be logged.
                               f.Play_Next(f.playlist.Rows(0))
                               f.cbLogFiles.Checked = False
                               f.Play_Next(f.playlist.Rows(0))
                               Vider(f)
                               ' The day file is named from the day and month padded to two
                               ' digits, then the year, with hyphens between them; for example,
                               ' day 5 of month 3 gives "05-03-" followed by the year and ".txt".
                               Dim fichier = Path.Combine(dossier, Format(Today.Day, "00") & "-" & Format(Today.Month, "00") & "-" & Today.Year & ".txt")
                               ' The expected line is a hh:mm:ss time, fixed spacing and an arrow.
                               ' Then comes the title and the artist, taken in reverse order from
                               ' "Journal - Titre du jour", and the full path in parentheses. The
                               ' path goes through Regex.Escape so its dots and separators match
                               ' literally.
                               Assert.Matches("^\d\d:\d\d:\d\d     =>      Titre du jour - Journal \(" & Text.RegularExpressions.Regex.Escape(wav) & "\)$", File.ReadAllLines(fichier).Single)
                           End Sub)
        Directory.Delete(dossier, True)
    End Sub

    ''' <summary>
    ''' The template is rewritten after each musical track. Tracks are split into artist and title
    ''' at " - ", so "Export - Un" gives ARTISTE "Export" and TITRE "Un". The next-track fields skip
    ''' the short jingle.
    ''' </summary>
    <Fact>
    Public Sub L_export_est_reecrit_a_chaque_titre_selon_la_syntaxe()
        Dim fichier = Path.Combine(DossierTemp("export"), "titre.txt")
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               Vider(f)
                               f.txtExportDirectory.Text = fichier
                               f.txtExportTags.Text = "{{ARTISTE}} - {{TITRE}}, puis {{ARTISTE_SUIVANT}} - {{TITRE_SUIVANT}}"
                               f.cbExportTitle.Checked = True
                               ' Plus de 45 s : des musiques ; le fichier court est un jingle, ni exporté ni annoncé comme titre suivant.
                               f.Add_To_Playlist(Programme.CreerWav("Export - Un.wav", 0, 1, 0), Durée:=60)
                               ' No duration is given, so this one-second file is treated as a
                               ' jingle.
                               f.Add_To_Playlist(Programme.CreerWav("Export - Jingle.wav", 0, 1, 0))
                               f.Add_To_Playlist(Programme.CreerWav("Export - Deux.wav", 0, 1, 0), Durée:=60)
                               f.Add_To_Playlist(Programme.CreerWav("Export - Trois.wav", 0, 1, 0), Durée:=60)
                               f.Play_Next(f.playlist.Rows(0))
                               Assert.Equal("Export - Un, puis Export - Deux", File.ReadAllText(fichier))
                               ' This plays the jingle; the export must stay exactly as it was
                               ' after the first track.
                               f.Play_Next(f.playlist.Rows(0))
                               Assert.Equal("Export - Un, puis Export - Deux", File.ReadAllText(fichier))
                               ' With "Deux" now playing, the next track is "Trois", which gives
                               ' the third expected text.
                               f.Play_Next(f.playlist.Rows(0))
                               Assert.Equal("Export - Deux, puis Export - Trois", File.ReadAllText(fichier))
                               f.cbExportTitle.Checked = False
                               Vider(f)
                           End Sub)
        Directory.Delete(Path.GetDirectoryName(fichier), True)
    End Sub

    <Fact>
    Public Sub L_export_est_envoye_dans_le_dossier_du_serveur_FTP()
        ' The FTP root gets a "radio" subfolder because FTP_Directory "/radio/" points there. The
        ' uploaded file is expected at racine/radio/titre.txt.
        Dim racine = DossierTemp("ftp")
        Directory.CreateDirectory(Path.Combine(racine, "radio"))
        Dim fichier = Path.Combine(DossierTemp("ftp_local"), "titre.txt")
        Dim port = PortLibre()
        ' Runs a pyftpdlib server on loopback with write permission (-w), rooted at racine, and
        ' with the same user and password that the configuration gives below.
        Dim info As New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i " & IPAddress.Loopback.ToString & " -p " & port & " -w -d """ & racine & """ -u animateur -P secret") With {.UseShellExecute = False, .RedirectStandardError = True}
        Using serveur = Process.Start(info)
            Try
                ' Standard error is redirected, so it is read asynchronously. This keeps the
                ' server's log output from filling the pipe and stalling the process.
                serveur.BeginErrorReadLine()
                ' Waits for the server to accept TCP connections, for up to 15 s, before the
                ' program tries to upload.
                AttendreQue(Function() Ecoute(port))
                Programme.Executer(Sub()
                                       Dim f = Programme.Principale
                                       Vider(f)
                                       With f.Data.Config(0)
                                           ' The server and port are given as a single "host:port"
                                           ' string.
                                           .FTP_Serveur = IPAddress.Loopback.ToString & ":" & port
                                           .FTP_User = "animateur"
                                           .FTP_Pass = "secret"
                                           .FTP_Directory = "/radio/"
                                       End With
                                       f.txtExportDirectory.Text = fichier
                                       f.txtExportTags.Text = "{{ARTISTE}} - {{TITRE}}"
                                       f.cbExportTitle.Checked = True
                                       f.cbExportToFTP.Checked = True
                                       f.Add_To_Playlist(Programme.CreerWav("Antenne - En direct.wav", 0, 1, 0), Durée:=60)
                                       f.Play_Next(f.playlist.Rows(0))
                                   End Sub)
                Dim distant = Path.Combine(racine, "radio", "titre.txt")
                ' The upload is polled from the test thread, outside the UI action. This lets it
                ' finish after Play_Next returns.
                AttendreQue(Function() File.Exists(distant) AndAlso File.ReadAllText(distant) = "Antenne - En direct")
            Finally
                ' Export options are switched off even when the test fails, so later tests don't
                ' write or upload titles.
                Programme.Executer(Sub()
                                       Dim f = Programme.Principale
                                       f.cbExportToFTP.Checked = False
                                       f.cbExportTitle.Checked = False
                                       Vider(f)
                                   End Sub)
                ' The server is killed and waited for before its root directory is deleted below.
                serveur.Kill()
                serveur.WaitForExit()
            End Try
        End Using
        Directory.Delete(racine, True)
        Directory.Delete(Path.GetDirectoryName(fichier), True)
    End Sub

    <Fact>
    Public Sub La_verification_des_mises_a_jour_compare_version_txt_a_la_version_du_programme()
        Dim actuelle = Global.MyRadiomatisme.My.MyProject.Application.Info.Version
        Dim nouvelle = New Version(actuelle.Major, actuelle.Minor, actuelle.Build + 1, 0).ToString
        Dim servie As String = Nothing
        ' HttpListener prefixes must end with a slash, and this one becomes the update folder that
        ' version.txt is fetched from.
        Dim dossierMaj = "http://" & IPAddress.Loopback.ToString & ":" & PortLibre() & "/maj/"
        Dim http As New HttpListener
        http.Prefixes.Add(dossierMaj)
        http.Start()
        ' Answers every request with the current value of servie plus a line feed. Any path other
        ' than /maj/version.txt also gets status 404. The loop ends when GetContext throws after
        ' Stop or Close, and that exception is swallowed.
        Dim reponses As New Thread(Sub()
                                       Try
                                           Do
                                               Dim c = http.GetContext()
                                               Dim corps = Text.Encoding.ASCII.GetBytes(servie & vbLf)
                                               If c.Request.Url.AbsolutePath <> "/maj/version.txt" Then c.Response.StatusCode = 404
                                               c.Response.OutputStream.Write(corps, 0, corps.Length)
                                               c.Response.Close()
                                           Loop
                                       Catch
                                       End Try
                                   End Sub) With {.IsBackground = True}
        reponses.Start()
        ' Sous Mono, les réglages d'application ne sont pas lus dans la configuration du domaine des tests
        ' (le fournisseur lit System.dll.config) : le dossier de mise à jour est donc changé en mémoire.
        Dim reglages = Global.MyRadiomatisme.My.Settings
        Dim avant = reglages.MAJ_Dossier
        reglages("MAJ_Dossier") = dossierMaj
        Try
            Programme.Executer(Sub()
                                   Dim f = Programme.Principale
                                   ' servie is read by the listener thread when each request
                                   ' arrives, so changing it before each call changes what that
                                   ' check receives.
                                   servie = nouvelle
                                   Assert.True(VerifierMaj(f))
                                   ' The private next_ver field must hold the newer version
                                   ' exactly as served, without the trailing line feed.
                                   Assert.Equal(nouvelle, GetType(Frm_Main).GetField("next_ver", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                   servie = actuelle.ToString
                                   ' Three cases must return False: a version equal to the
                                   ' program's, text that is not a version, and an unreachable
                                   ' server once the listener is stopped.
                                   Assert.False(VerifierMaj(f))
                                   servie = "page introuvable"
                                   Assert.False(VerifierMaj(f))
                                   http.Stop()
                                   Assert.False(VerifierMaj(f))
                               End Sub)
        Finally
            ' The setting is restored even if an assertion fails, so later code sees the original
            ' update folder.
            reglages("MAJ_Dossier") = avant
            http.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Quitter_enregistre_la_playlist_dans_la_base()
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               Vider(f)
                               ' The in-memory playlist table is emptied first, so the saved
                               ' database can hold only the one track added below.
                               f.Data.Playlist.Clear()
                               Dim wav = Programme.CreerWav("Quitter - Reste en playlist.wav", 0, 1, 0)
                               f.Add_To_Playlist(wav)
                               Try
                                   ' Le chemin de FormClosing sans fermer la fenêtre partagée par les autres tests.
                                   Programme.Appeler(f, "Frm_Main_FormClosing", f, New FormClosingEventArgs(CloseReason.UserClosing, False))
                                   Dim base As New Dts_Config
                                   ' The saved XML is read back into a fresh dataset without its
                                   ' schema. The only playlist row must keep the path and the
                                   ' title taken after " - ".
                                   base.ReadXml(Path.Combine(Programme.Dossier, "Database", "Database.mrm"), XmlReadMode.IgnoreSchema)
                                   Assert.Equal(1, base.Playlist.Count)
                                   Assert.Equal(wav, base.Playlist(0).Pl_Fichier)
                                   Assert.Equal("Reste en playlist", base.Playlist(0).Pl_Titre)
                               Finally
                                   ' FormClosing has stopped the mixer, meters and timers, so they
                                   ' are restarted for the following tests.
                                   Relancer(f)
                               End Try
                           End Sub)
    End Sub

    ''' <summary>
    ''' Calls the private Verify_MAJ with True through reflection and turns the returned Object into
    ''' a Boolean.
    ''' </summary>
    Private Shared Function VerifierMaj(ByVal f As Frm_Main) As Boolean
        Return Programme.Appeler(f, "Verify_MAJ", True)
    End Function

    ''' <summary>Arrête la lecture et vide la playlist, puis attend que plus rien ne joue.</summary>
    Private Shared Sub Vider(ByVal f As Frm_Main)
        ' Rows are cleared before stopping, so nothing is left to chain onto once playback ends.
        f.playlist.Rows.Clear()
        ' The literal is Decimal because reflection's Invoke does not convert argument types, so
        ' it must match the parameter type.
        Programme.Appeler(f, "Stopper_Lecture", 0D)
        Dim fin = Date.Now.AddSeconds(10)
        ' Polls every 50 ms while pumping messages, so the timers can finish fading channels. It
        ' gives up silently after 10 s.
        Do While Date.Now < fin AndAlso f.Channels.Any(Function(c) Bass.BASS_ChannelIsActive(c) = BASSActive.BASS_ACTIVE_PLAYING)
            Programme.Attendre(50)
        Loop
    End Sub

    ''' <summary>Rend au programme ce que FormClosing arrête : mixage, mesures, minuteries, playlist en mémoire.</summary>
    Private Shared Sub Relancer(ByVal f As Frm_Main)
        f.Data.Playlist.Clear()
        ' The mixer is created first, because the meters and gain below attach to its channels
        ' ChanAud and ChannelMix.
        modAudio.InitializeMixer()
        f._plmAud = New DSP_PeakLevelMeter(modAudio.ChanAud, 0) With {.CalcRMS = False, .UpdateTime = 0.05F}
        f._plmAud.Start()
        f._gainAud = New DSP_Gain(modAudio.ChanAud, 0) With {.Gain = 1.0}
        f._gainAud.Start()
        f._plmOut = New DSP_PeakLevelMeter(modAudio.ChannelMix, 0) With {.CalcRMS = False, .UpdateTime = 0.05F}
        f._plmOut.Start()
        ' These are the five timers that are restarted after the simulated close.
        For Each t In {f.Timer_Position, f.Timer_Events, f.Timer_Enchaine, f.Timer_Rotation, f.Timer_InfosDiffusion}
            t.Start()
        Next
    End Sub

    Private Shared Function DossierTemp(ByVal nom As String) As String
        ' A GUID in "N" format (32 hex digits) keeps each call's folder unique under the temp
        ' path; the full path of the created folder is returned.
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "mrm_" & nom & "_" & Guid.NewGuid.ToString("N"))).FullName
    End Function

    Private Shared Function Ecoute(ByVal port As Integer) As Boolean
        Try
            Using c As New TcpClient
                ' True only if a connection is accepted; any connection error returns False.
                c.Connect(IPAddress.Loopback, port)
                Return True
            End Using
        Catch
            Return False
        End Try
    End Function

    Private Shared Sub AttendreQue(ByVal condition As Func(Of Boolean))
        ' Checks the condition every 100 ms without pumping messages, and fails the test once 15 s
        ' have passed.
        Dim fin = Date.Now.AddSeconds(15)
        Do Until condition()
            If Date.Now > fin Then Assert.Fail("Délai dépassé")
            Thread.Sleep(100)
        Loop
    End Sub

End Class
