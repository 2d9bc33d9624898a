Imports System.IO
Imports System.Data.OleDb
Imports Un4seen.Bass
Imports Un4seen.Bass.AddOn.Fx
Imports Un4seen.Bass.Misc
Imports Un4seen.Bass.AddOn.Mix

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region "Mettre à jour les tags du fichier en cours de lecture"

    'Fonction permettant d'ouvrir une playlist
    Private Sub Open_Playlist(ByVal Content As String, ByVal Type As String)
        '-Ouverture d'un fichier m3u ou pls (affichage du contenu sans les brackets et filtrage des liens web)
        strReader = New StringReader(Content)
        i101 = 1
        Do
            lignePlaylist = strReader.ReadLine

            ' Only the end of the content ends the read; a blank line reaches Add_To_Playlist, which
            ' ignores it.
            If lignePlaylist Is Nothing Then 'Arrêt de la lecture à la fin du contenu (null)
                Exit Do
            End If

            If Type = ".m3u" Then 'Si le fichier est un m3u
                If lignePlaylist.StartsWith("#") = False Then 'Si la ligne n'est pas une définiton de fichier
                    Add_To_Playlist(lignePlaylist)
                End If
            ElseIf Type = ".pls" Then 'Si le fichier est un pls
                If lignePlaylist.ToLower.StartsWith("file") = True Then 'Si la ligne est une définition de fichier (on recherche le chemin du fich. musi)
                    ' The prefix length assumes entries are numbered 1, 2, 3 in file order.
                    ' "File1=" cuts 6 characters and "File10=" cuts 7, so a gap or a reordered
                    ' number cuts the path in the wrong place.
                    Add_To_Playlist(lignePlaylist.Substring(Len("File" & i101 & "=")))
                    i101 += 1
                End If
            End If
        Loop
    End Sub
    Private Sub Open_Playlist(ByVal Content As StreamReader, ByVal Type As String, ByVal Path As String)
        '-Ouverture d'une playlist à partir d'un streamReader
        i101 = 1
        Do While Content.EndOfStream = False

            lignePlaylist = Content.ReadLine

            If Type = ".m3u" Then 'Si le fichier est un m3u
                ' Blank lines reach Add_To_Playlist, which ignores names that are empty after
                ' Trim.
                If lignePlaylist.StartsWith("#") = False Then 'Si la ligne n'est pas une définiton de fichier
                    Add_To_Playlist(lignePlaylist)
                End If
            ElseIf Type = ".pls" Then 'Si le fichier est un pls
                If lignePlaylist.ToLower.StartsWith("file") = True Then 'Si la ligne est une définition de fichier (on recherche le chemin du fich. musi)
                    ' Same numbering rule as the string version: the cut length comes from i101,
                    ' not from where the "=" sits.
                    lignePlaylist = lignePlaylist.Substring(Len("File" & i101 & "="))
                    ' An absolute path (drive letter, or "/" under Mono) is kept as it stands. Anything
                    ' else is joined to the playlist folder, e.g. "D:\Lists\" + "Music\a.mp3".
                    If Not IO.Path.IsPathRooted(lignePlaylist) Then
                        lignePlaylist = Path + lignePlaylist
                    End If
                    Add_To_Playlist(lignePlaylist)
                    i101 += 1
                End If
            End If
        Loop
    End Sub

    Public Sub Add_To_Playlist(ByVal Fichier As String, Optional ByVal Position As Integer = -1, Optional ByVal isJingle As Boolean = False, Optional ByVal Durée As Integer = -1, Optional ByVal MajTimePlaylist As Boolean = True)

        'Position = Position de l'ajout de la musique dans la playlist
        'si =-1, l'ajout est fait à la fin de la playlist

        'MajTimePlaylist --> Indique si on met à jour le temps restant de la playlist à la fin de la procédure (à mettre à False si l'ajout est fait par boucle)
        If Fichier.Trim <> Nothing Then

            If Fichier.ToLower.EndsWith(".m3u") Or Fichier.ToLower.EndsWith(".pls") Then 'La fonction permet l'import des playlist (m3u et pls --> fichier texte)
                If Fichier.ToLower.StartsWith("http://") Then 'Web
                    str11 = MRM_Lib.Get_request(Fichier, "", Nothing, 0, 5000, "", "")
                    ' An empty or missing reply adds nothing.
                    If str11 <> Nothing Then
                        Open_Playlist(str11, Path.GetExtension(Fichier))
                    End If
                Else 'Local
                    reader = New StreamReader(Fichier)
                    ' The folder keeps its trailing separator so it can be used directly as a
                    ' prefix. A bare file name gives an empty prefix.
                    Try
                        Open_Playlist(reader, Path.GetExtension(Fichier), Fichier.Substring(0, Fichier.Length - Path.GetFileName(Fichier).Length))
                    Finally
                        reader.Close()
                    End Try
                End If
            Else
                tags = New MRM_Tags(Fichier, 0)
                i11 = 0
                i12 = 0
                GetSilenceLength(Fichier, i11, i12)
                ' A duration given by the user, in seconds, replaces the detected cue-out.
                If Durée <> -1 Then i12 = Durée 'Si l'utilisateur à saisie un temps arbitraire
                If isJingle = False Then
                    'Détection automatique du jingle (un flux n'en est jamais un : sa fin vaut 0 ou -1)
                    If i12 - i11 <= 45 AndAlso Not Fichier.ToLower.StartsWith("http://") Then isJingle = True
                End If
                If Position = -1 Then
                    ' Other code reads these columns by index: 0 title, 1 artist, 5 jingle, 7
                    ' cue-in, 8 cue-out, 10 category, 11 file path.
                    playlist.Rows.Add(tags.Titre, tags.Artiste, tags.Album, tags.Genre, tags.Année, isJingle, False, i11, i12, 0, "Aucune", Fichier)
                Else
                    playlist.Rows.Insert(Position, tags.Titre, tags.Artiste, tags.Album, tags.Genre, tags.Année, isJingle, False, i11, i12, 0, "Aucune", Fichier)
                End If
                tags.Close(True)
                tags = Nothing

                If playlist.Rows.Count > 0 Then
                    a_suivre.Text = playlist.Rows(0).Cells(1).Value & " - " & playlist.Rows(0).Cells(0).Value
                Else
                    a_suivre.Text = "Arrêt de la lecture"
                End If
            End If

        End If

        'Mise à jour du temps restant de la playlist (si la procédure n'est pas appelée par boucle)
        If MajTimePlaylist = True Then MAJ_Time_Playlist()
        GC.Collect()
    End Sub
    Public Sub Add_To_Playlist(ByVal Row As DataGridViewRow, Optional ByVal Position As Integer = -1)
        'Ajoute une ligne à la playlist
        If IsNothing(Row) = True Then Exit Sub
        If Position = -1 Then 'CAS : Ajout en fin de playlist
            ' The row must not already belong to a DataGridView, otherwise Add throws.
            playlist.Rows.Add(Row)

            'Catégorie verrouillée --> Changement de couleur
            For cpt As Integer = 0 To Data.Categories.Count - 1
                ' Category names match regardless of case, and the first match sets the background
                ' colour.
                If Data.Categories(cpt).Cat_Nom.ToLower = Row.Cells(10).Value.ToString.ToLower Then
                    playlist.Rows(playlist.Rows.Count - 1).DefaultCellStyle.BackColor = Color.FromArgb(Data.Categories(cpt).Cat_Fond)
                    Exit For
                End If
            Next
        Else 'CAS : Ajout à une position particulière de la playlist
            playlist.Rows.Insert(Position, Row)

            'Catégorie verrouillée --> Changement de couleur
            For cpt As Integer = 0 To Data.Categories.Count - 1
                If Data.Categories(cpt).Cat_Nom.ToLower = Row.Cells(10).Value.ToString.ToLower Then
                    ' After Insert the new row sits at index Position, so that index is the one
                    ' recoloured.
                    playlist.Rows(Position).DefaultCellStyle.BackColor = Color.FromArgb(Data.Categories(cpt).Cat_Fond)
                    Exit For
                End If
            Next
        End If
        If playlist.Rows.Count > 0 Then
            a_suivre.Text = playlist.Rows(0).Cells(1).Value & " - " & playlist.Rows(0).Cells(0).Value
        Else
            a_suivre.Text = "Arrêt de la lecture"
        End If
        MAJ_Time_Playlist()
        GC.Collect()
    End Sub
    Private Sub MAJ_Time_Playlist()
        'Mise à jour du temps restant de la playlist
        tempsPlaylist = 0
        nbrFlux = 0
        '---
        For i51 = 0 To playlist.Rows.Count - 1
            ' The count is checked again on every pass because DoEvents below can run other
            ' handlers that remove rows while the loop runs.
            If i51 <= playlist.Rows.Count - 1 Then
                If playlist.Rows(i51).Cells(11).Value.ToString.StartsWith("http://") = False Then
                    tempsPlaylist += playlist.Rows(i51).Cells(8).Value
                    Application.DoEvents()
                Else
                    tempsPlaylist += playlist.Rows(i51).Cells(8).Value
                    nbrFlux += 1
                    Application.DoEvents()
                End If
            End If
        Next
        i51 = 0
        '---
        lbl_temps_pl.Text = Utils.FixTimespan(tempsPlaylist, "HHMMSS")
        lbl_nbr_flux.Text = nbrFlux
        nbrFlux = 0
        tempsPlaylist = 0
    End Sub

#End Region

#Region "Lecture / Arrêt"

    Public Function Play_Next(ByVal Row As DataGridViewRow, Optional ByVal position As Long = -1, Optional ByVal Recursive As Boolean = False, Optional ByVal Forced As Boolean = False) As Boolean
        'La fonction charge la musique suivante, la met en lecture et l'ajoute sur le mixer audio
        'Si un FadeOut est en cours, la chanson suivante est chargée et mise en lecture immédiatement

        '[2] La procédure charge une musique, la liste déroulante, à partir de la position figurant en
        'paramètre et lance la lecture du morceau.
        'Le bloc Try_Catch permet de supprimer le morceau de la liste si l'option Loop est désactivée
        '[On tente de supprimer le morceau de la liste]
        'Play_Next est à utiliser avec précaution

        If playlist.Rows.Count > 0 Then

            ' With no row given, the first row is taken and treated as forced. That uses the fixed
            ' 1 second fade below and removes the row even in Loop mode.
            If IsNothing(Row) = True AndAlso playlist.Rows.Count > 0 Then
                Row = playlist.Rows(0)
                Forced = True
            End If

            If IsNothing(Row) = False Then
                ' The two channels alternate. The new track loads on the channel not in use, so
                ' the outgoing track can still fade on the other one.
                If currentChannel = 0 Then
                    chanTemp = 1
                Else
                    chanTemp = 0
                End If

                'Prise en compte des silence en début et fin de piste
                Channels(chanTemp) = Load_File(Row, BASSFlag.BASS_STREAM_DECODE)

                If position = -1 Then
                    If Bass.BASS_ChannelSetPosition(Channels(chanTemp), Bass.BASS_ChannelSeconds2Bytes(Channels(chanTemp), Row.Cells(7).Value)) = False Then
                        'C'est de m** mais il faut que je fasse CA (grr)
                    End If
                Else
                    Bass.BASS_ChannelSetPosition(Channels(chanTemp), position)
                End If

                ' Recursive calls apply no fade, so the track started just before stays audible.
                If Recursive = False Then
                    'Si la procédure à été appelée pour la première fois
                    If Forced = False Then
                        ' The fade length is the time left on the current channel after positionCanal,
                        ' capped at the fade setting. Example: 3 s left with a 5 s setting gives
                        ' 3000 ms; 20 s left gives 5000 ms.
                        Dim FadeOutTime As Long = CLng(Bass.BASS_ChannelBytes2Seconds(Channels(currentChannel), Bass.BASS_ChannelGetLength(Channels(currentChannel)) - positionCanal) * 1000)
                        If FadeOutTime > Nud_FadeTime.Value * 1000 Then FadeOutTime = Nud_FadeTime.Value * 1000
                        Bass.BASS_ChannelSlideAttribute(Channels(currentChannel), BASSAttribute.BASS_ATTRIB_VOL, -2, FadeOutTime)
                    Else
                        Bass.BASS_ChannelSlideAttribute(Channels(currentChannel), BASSAttribute.BASS_ATTRIB_VOL, -2, 1000)
                    End If
                End If
                ' The mute state is applied to the mixer again on every track start.
                If cb_MuteOut.Checked = True Then
                    Bass.BASS_ChannelSetAttribute(modAudio.ChannelMix, BASSAttribute.BASS_ATTRIB_VOL, 0)
                Else
                    Bass.BASS_ChannelSetAttribute(modAudio.ChannelMix, BASSAttribute.BASS_ATTRIB_VOL, 1)
                End If

                ' While the mic is on, the new track starts at the mic volume setting instead of
                ' the fader. Both values are percentages mapped to 0–1.
                If micIsActive = False Then
                    Bass.BASS_ChannelSetAttribute(Channels(chanTemp), BASSAttribute.BASS_ATTRIB_VOL, VolBar.Value / 100)
                Else
                    Bass.BASS_ChannelSetAttribute(Channels(chanTemp), BASSAttribute.BASS_ATTRIB_VOL, Data.Config(0).Mic_Vol / 100)
                End If

                Me._gainAud.Gain = 1
                modAudio.AddChannelToAudioMixer(Channels(chanTemp))
                ' currentRow and currentChannel must be set before the lines below, which read the
                ' row through currentChannel.
                currentRow(chanTemp) = Row
                currentChannel = chanTemp

                chanTemp = 0
                'MAJ du label d'infos
                isPlaying = True

                'MAJ de la timeline
                heureFin = CStr(Date.Now.AddSeconds(currentRow(currentChannel).Cells(8).Value))
                ' Only the time part after the last space of the date string is kept.
                heureFin = heureFin.Substring(heureFin.LastIndexOf(" ") + 1)
                lblEndPlay.Text = heureFin

                lb_played.Items.Insert(0, "[" & Format(Date.Now.Hour, "00") & ":" & Format(Date.Now.Minute, "00") & ":" & Format(Date.Now.Second, "00") & "]  " & currentRow(currentChannel).Cells(1).Value & " - " & currentRow(currentChannel).Cells(0).Value)

                ' Only rows with both cell 5 and cell 6 False are announced and exported.
                If currentRow(currentChannel).Cells(5).Value = False And currentRow(currentChannel).Cells(6).Value = False Then
                    MAJ_Diffusion(DIFFUSION_STATE.DIFFUSION_TITLE_1, True)
                    ExportToFile()
                End If

                'Suppression du morceau utilisé de la playlist
                Try
                    ' Removal errors are swallowed by the empty Catch so playback carries on.
                    If playlist.Rows.Count > 0 Then
                        ' With Loop off, the played row is removed. With Loop on, it is removed
                        ' only when forced; otherwise it stays in the list.
                        ' position is a byte offset in the stream, not a row index: the row
                        ' played is the one removed.
                        If cb_loop.Checked = False Then
                            'Loop désactivée
                            playlist.Rows.Remove(Row)
                        Else
                            'Loop activé
                            If Forced = True Then
                                playlist.Rows.Remove(Row)
                            End If
                        End If
                    End If
                Catch
                End Try

                'Si la musique est un jingle et un fichier classique figure à la suite dans la playlist, 
                If Row.Cells(6).Value = True AndAlso playlist.Rows.Count > 0 Then
                    Call Play_Next(playlist.Rows(0), -1, True)
                End If

                pb_progress.FillColor = Color.DarkGreen

                Call Maj_Playing_Labels()
                Call MAJ_Time_Playlist()

                Button1.Text = "Suivant"
                Me.isStopped = False

                Call LogCurrentFile()
            End If

            ' Returns True whenever the playlist had rows, even if the stream failed to load. It
            ' returns False only for an empty playlist.
            playlistNonVide = True
        Else
            playlistNonVide = False
        End If

        GC.Collect()
        Return playlistNonVide

    End Function
    Private Sub Maj_Playing_Labels(Optional ByVal enCours As String = Nothing)
        If IsNothing(Me.currentRow(Me.currentChannel)) = False Then
            If enCours = Nothing Then
                en_diff.Text = Me.currentRow(Me.currentChannel).Cells(1).Value & " - " & Me.currentRow(Me.currentChannel).Cells(0).Value
            Else
                en_diff.Text = enCours
            End If
            If Me.currentRow(Me.currentChannel).Cells(11).Value.ToString.ToLower.StartsWith("http://") = True Then en_diff.Text += " (flux)"
        End If
        If playlist.Rows.Count > 0 Then
            a_suivre.Text = playlist.Rows(0).Cells(1).Value & " - " & playlist.Rows(0).Cells(0).Value
            If playlist.Rows(0).Cells(11).Value.ToString.ToLower.StartsWith("http://") = True Then a_suivre.Text += " (flux)"
        Else
            a_suivre.Text = "Arrêt de la lecture"
        End If

    End Sub
    Private Sub Stopper_Lecture(Optional ByVal FadeOut As Decimal = 0)
        'Arrête la chanson en cours de lecture (ajout d'une possibilité de FadeOut)
        Me.isPlaying = False
        ' FadeOut is in seconds and is passed to BASS in milliseconds; 0 gives no fade. The
        ' channel handle is kept here, and only the row reference is cleared.
        Bass.BASS_ChannelSlideAttribute(Channels(currentChannel), BASSAttribute.BASS_ATTRIB_VOL, -2, FadeOut * 1000)
        currentRow(currentChannel) = Nothing
        isStopped = True
        lbl_temps_restant.Text = "00:00.0"
        lbl_temps_total.Text = "00:00.0"
        lbl_temps_ecoule.Text = "00:00.0"
        pb_progress.Value = 0
        Button1.Text = "Lecture"
        en_diff.Text = "Aucun fichier"
    End Sub

#End Region

#Region "Mic"

    Private Sub Active_Mic()
        'Active ou non le MIC
        If micIsActive = False Then
            Frm_Mic.Start_Mic()
        Else
            Frm_Mic.Stop_Mic()
        End If
    End Sub

#End Region

#Region "Gestion des canaux"

    Private Sub VerifyChannels()
        Dim bStatus As BASSActive
        For i As Integer = 0 To 1
            bStatus = Bass.BASS_ChannelIsActive(Channels(i))
            ' A stalled channel also counts as finished, so a web stream waiting for data is freed
            ' as well. The handle is reset to 0 afterwards.
            If bStatus = BASSActive.BASS_ACTIVE_STOPPED Or bStatus = BASSActive.BASS_ACTIVE_STALLED Then 'Si le canal est arrêté
                BassMix.BASS_Mixer_ChannelRemove(Channels(i))
                Bass.BASS_StreamFree(Channels(i))
                Channels(i) = Nothing
            End If
        Next
    End Sub

#End Region

#Region "Gestion du silence"

    Public Function Load_File(ByVal Fichier As String, Optional ByVal Flags As BASSFlag = BASSFlag.BASS_STREAM_AUTOFREE) As Integer
        'Charge un fichier, si l'argument est une URL alors la fonction lance le BASS_StreamCreateURL
        Dim canal As Integer

        ' Returning Nothing from an Integer function gives 0, the same value BASS returns when
        ' stream creation fails.
        If Fichier = Nothing Then Return Nothing

        If Fichier.ToLower.StartsWith("http://") Then
            canal = Bass.BASS_StreamCreateURL(Fichier, 0, Flags, Nothing, IntPtr.Zero)
        Else
            canal = Bass.BASS_StreamCreateFile(Fichier, 0, 0, Flags)
        End If
        Return canal
    End Function
    Public Function Load_File(ByVal PlaylistRow As DataGridViewRow, Optional ByVal Flags As BASSFlag = BASSFlag.BASS_STREAM_AUTOFREE) As Integer
        'Charge un fichier, si l'argument est une URL alors la fonction lance le BASS_StreamCreateURL
        Dim canal As Integer

        If IsNothing(PlaylistRow) = True Then Return Nothing

        If PlaylistRow.Cells(11).Value.ToString.ToLower.StartsWith("http://") Then
            canal = Bass.BASS_StreamCreateURL(PlaylistRow.Cells(11).Value, 0, Flags, Nothing, IntPtr.Zero)
        Else
            canal = Bass.BASS_StreamCreateFile(PlaylistRow.Cells(11).Value, 0, 0, Flags)
        End If
        Return canal
    End Function
    Public Sub GetSilenceLength(ByVal Fichier As String, ByRef startPos As Single, ByRef endPos As Single)
        'Analyse le fichier sélectionné et retourne les positions de début et fin du blanc de musique (en secondes)
        If Fichier.ToLower.StartsWith("http://") Then
            ' Streams are not analysed and get cue-in 0 and cue-out -1.
            startPos = 0
            endPos = -1
        Else
            Dim cue As New CueLevels(Fichier, 4096)
            startPos = cue.CueIn(-30)
            endPos = cue.CueOut(-20)
        End If
    End Sub
    Public Function GetDB(ByVal Level As Long) As Double
        ' A BASS level value packs the left peak in the low word and the right peak in the high
        ' word. The two are averaged with integer division and converted against full scale 32768.
        ' Example: 16384 on both sides gives about -6 dB.
        Return Utils.LevelToDB((Utils.LowWord32(Level) + Utils.HighWord32(Level)) \ 2, 32768)
    End Function

#End Region

    'Visualiseur d'amplitude
    Public WithEvents _plmOut As DSP_PeakLevelMeter
    Public WithEvents _plmMic As DSP_PeakLevelMeter
    Public WithEvents _plmAud As DSP_PeakLevelMeter

End Class
