' Builds and feeds the main playlist grid, and sends what is on air to the Internet encoders and
' to an export file. Rotation rules loaded from a .mrp file are run one per Get_Rule call; each
' rule adds a given file or draws a random song, by category or from the whole library, through
' Randomize_From_Cat. Create_DGVRow then writes the grid row that Replace_DiffTags, MAJ_Diffusion
' and the ad inserters later read by column index: 0 title, 1 artist, 2 album, 5 jingle flag, 11
' file. The rest opens the tool windows and loads, clears and measures the cartridge players.
Imports Un4seen.Bass
Imports Un4seen.Bass.AddOn.Fx
Imports Un4seen.Bass.AddOn.Wpf
Imports Un4seen.Bass.AddOn.Mix
Imports Un4seen.Bass.Misc
Imports System.Runtime.InteropServices
Imports System.ComponentModel

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region " Declarations "

    'Contrôles

    'Variables Barre Playlist

    'Variables Barre Diff Info


    ' User Defined Types

    'Variables Barre Menu

    'Pour la diffusion-Internet
#End Region

    'Pour la diffusion Internet

    'Cartouches

#Region "Méthodes"

    ''' <summary>
    ''' Appends one library row to the grid in the fixed 12-column order, colours it with the first
    ''' category whose name matches case-insensitively, and refreshes the playing labels (first row
    ''' only) and the total playlist time.
    ''' </summary>
    Private Sub Create_DGVRow(ByVal DataMusique As Dts_Config.MusiquesRow)
        Dim i As Integer

        With DataMusique

            'Gestion des DBNulls.

            .ItemArray = CheckForDBNull(.ItemArray)

            ' The DBNull pass above must come first, because the typed properties read here would
            ' throw on a null field.
            playlist.Rows.Add(.Mus_Titre, .Mus_Artiste, .Mus_Album, .Mus_Genre, .Mus_Année, .Mus_IsJingle, .Mus_JingleHoverMusic, .Mus_Debut, .Mus_Fin, .Mus_Hook, .Mus_Cat, .Mus_Fichier)
            'Que vaut le nombre de catégories ?
            For i = 0 To Data.Categories.Count - 1

                'Comparaison à la col musique categorie et attribution de la couleur de catégorie
                If Data.Categories.Item(i).Cat_Nom.ToLower = .Mus_Cat.ToLower Then
                    ' Cat_Fond is held as a packed ARGB integer, so Color.FromArgb rebuilds the
                    ' colour from it; Exit For keeps the first match when two categories differ
                    ' only by case.
                    playlist.Rows(playlist.Rows.Count - 1).DefaultCellStyle.BackColor = Color.FromArgb(Data.Categories.Item(i).Cat_Fond)
                    Exit For
                End If

            Next

            ' A grid that has just gone from empty to one row has a new head row, so the playing
            ' labels are rebuilt from it.
            If playlist.Rows.Count = 1 Then
                Maj_Playing_Labels(Nothing)
            End If

            MAJ_Time_Playlist()

        End With
        i = 0
    End Sub

    ''' <summary>
    ''' Loads a named rotation file from the Playlists folder into rules and restarts at rule 0;
    ''' "Aucune" or an empty name clears the rules instead, while a name with no file behind it
    ''' leaves the current rules as they are.
    ''' </summary>
    Public Sub Loading_Rules(ByVal fichier As String)
        If fichier <> "Aucune" And fichier <> "" Then
            If IO.File.Exists(My.Application.Info.DirectoryPath & "\Playlists\" & fichier & ".mrp") = False Then Exit Sub

            reader = New IO.StreamReader(My.Application.Info.DirectoryPath & "\Playlists\" & fichier & ".mrp")
            ' Bound -1 gives a zero-length array, so each kept line below grows it by one slot;
            ' lines starting with "#" are comments and are not stored.
            ReDim Preserve rules(-1)
            Do Until reader.EndOfStream
                str11 = reader.ReadLine() 'Impossible de lire avant 'Dim' se déclarer avant le Do
                If Not str11.StartsWith("#") Then
                    ReDim Preserve rules(rules.Length)
                    rules(rules.Length - 1) = str11
                End If
            Loop
            reader.Close()
            reader.Dispose()
            reader = Nothing
            lbl_rot_rules.Text = fichier
            rule = 0

        Else

            rules = Nothing
            rule = 0
        End If
    End Sub

    ''' <summary>
    ''' Draws one random song and appends it, retrying through the L2/L3 labels until one passes. A
    ''' jingle is taken at once; a song must not have been added or aired within the last hour, and
    ''' it must not repeat the last row's file. Nothing passed as categorie means any library song.
    ''' </summary>
    Private Sub Randomize_From_Cat(ByVal categorie As String)
        Dim numSong As Integer
        Dim j As Integer
        Dim i As Integer
        Dim loopRandomize As Integer

        loopRandomize = 0 'pour attraper les rebouclages

        'Vérifie si la playlist doit comporter les données par catégorie
L2:
        ' First pass counts the songs of the category; a row whose category cannot be read is
        ' given an empty category so later passes can compare it.
        If Not IsNothing(categorie) Then
            j = 0
            For i = 0 To Data.Musiques.Count - 1
                Try
                    If Data.Musiques.Item(i).Mus_Cat.ToLower = categorie.ToLower Then
                        j = j + 1
                    End If
                Catch
                    Data.Musiques.Item(i).Mus_Cat = ""
                End Try
            Next
            If j > 0 Then
                Randomize()
                ' Turns the count into a zero-based rank among matching songs: with 5 matches and
                ' Rnd 0.7, Int(3.5 + 1) - 1 = 3, so the fourth matching song is picked by the
                ' second pass.
                j = CInt(Int((j * Rnd()) + 1)) - 1
                numSong = 0
                For i = 0 To Data.Musiques.Count - 1
                    If Data.Musiques.Item(i).Mus_Cat.ToLower = categorie.ToLower Then
                        If j = numSong Then

                            'Si c'est un jingle on le prend direct
                            If Data.Musiques.Item(i).Mus_IsJingle = False Then
                                'Si c'est une musique

                                'On vérifie la date d'ajout à la playlist
                                If DateDiff(DateInterval.Hour, CDate(Data.Musiques.Item(i).Mus_LastOnPlaylist), Date.Now) > 1 Then
                                    'Si elle a été jouée il y a plus d'une heure
                                    If DateDiff(DateInterval.Hour, CDate(Data.Musiques.Item(i).Mus_LastDiff), Date.Now) > 1 Then
                                        'Si elle a été jouée à l'antenne il y a plus d'une heure
                                        If playlist.Rows.Count > 0 Then
                                            'Si la playlist n'est pas vide
                                            Dim numOfLastRow As Integer = playlist.Rows.Count - 1
                                            ' Column 11 holds the file path. A repeat of the last
                                            ' row is redrawn for the first four tries only, so a
                                            ' category holding a single song still gets added in
                                            ' the end.
                                            If playlist.Rows(numOfLastRow).Cells(11).Value = Data.Musiques.Item(i).Mus_Fichier Then

                                                If loopRandomize < 4 Then

                                                    GoTo L3

                                                End If
                                            End If
                                            Create_DGVRow(Data.Musiques.Item(i))
                                            Data.Musiques.Item(i).Mus_LastOnPlaylist = Date.Now.ToString
                                            Save_Database()
                                            GoTo L1
                                        Else

                                            Create_DGVRow(Data.Musiques.Item(i))
                                            Data.Musiques.Item(i).Mus_LastOnPlaylist = Date.Now.ToString
                                            Save_Database()
                                            GoTo L1
                                        End If
                                    Else
                                        GoTo L3
                                    End If
                                Else
                                    ' A song added to the playlist within the hour leaves the loop
                                    ' and falls through to L3 as a rejection.
                                    Exit For
                                End If
                            Else 'Ici commence la condition 'SI C'EST UN JINGLE'
                                Create_DGVRow(Data.Musiques.Item(i))
                                Data.Musiques.Item(i).Mus_LastOnPlaylist = Date.Now.ToString
                                Save_Database()
                                Exit Sub
                            End If
                        Else
                            numSong = numSong + 1
                        End If
                    End If
                Next
            Else
                ' An unknown or empty category adds nothing and does not loop.
                Exit Sub
            End If

        Else

            ' Without a category every library row is a candidate; a jingle drawn here fails the
            ' test below and counts as a rejection, unlike the category branch.
            j = Data.Musiques.Count

            If j > 0 Then

                Randomize()
                ' Gives i from 0 to j - 1, any song. Example: 10 songs give j = 10, and Rnd 0.5 gives
                ' Int(5)+1-1 = 5.
                i = CInt(Int((j * Rnd()) + 1)) - 1

                'On vérifie la date d'ajout à la playlist
                If Data.Musiques.Item(i).Mus_IsJingle = False AndAlso DateDiff(DateInterval.Hour, CDate(Data.Musiques.Item(i).Mus_LastOnPlaylist), Date.Now) > 1 Then
                    'Si elle a été jouée il y a plus d'une heure
                    If DateDiff(DateInterval.Hour, CDate(Data.Musiques.Item(i).Mus_LastDiff), Date.Now) > 1 Then
                        'Si elle a été jouée à l'antenne il y a plus d'une heure

                        If playlist.Rows.Count > 0 Then
                            'Si la playlist n'est pas vide
                            Dim numOfLastRow As Integer = playlist.Rows.Count - 1
                            If playlist.Rows(numOfLastRow).Cells(11).Value = Data.Musiques.Item(i).Mus_Fichier Then

                                If loopRandomize < 4 Then

                                    GoTo L3

                                End If
                            End If
                            Create_DGVRow(Data.Musiques.Item(i))
                            Data.Musiques.Item(i).Mus_LastOnPlaylist = Date.Now.ToString
                            Save_Database()
                            GoTo L1
                        Else
                            Create_DGVRow(Data.Musiques.Item(i))
                            Data.Musiques.Item(i).Mus_LastOnPlaylist = Date.Now.ToString
                            Save_Database()
                            GoTo L1
                        End If

                    Else
                        GoTo L3
                    End If
                End If

            Else
                Exit Sub
            End If
        End If

        ' Every rejection is counted here: a song added or played on air within the hour, or one
        ' that repeats the last row.
L3:
        loopRandomize = loopRandomize + 1

        'on remet les labels à zéro au bout de 4 fois
        If loopRandomize >= 4 Then

            ' From the fourth rejection onward the dates are reset on each retry: for the whole
            ' category when one is given, otherwise for the song last drawn, so the hour checks
            ' can pass on the next draw.
            Set_At_Zero(categorie, Data.Musiques.Item(i).Mus_Fichier)

        End If

        GoTo L2

L1:
        i = 0
        j = 0
        numSong = 0
        loopRandomize = 0

        ' Counters are reset on success only; a jingle in the category branch returns before
        ' reaching this point.
        System.GC.Collect()

    End Sub

    ''' <summary>
    ''' Rewrites both date fields with the same fixed early value: on the first row whose file
    ''' matches when no category is given, otherwise on every song of the category. The database is
    ''' then saved.
    ''' </summary>
    Private Sub Set_At_Zero(ByVal categorie As String, ByVal fichier As String)
        Dim i As Integer
        'reset de la date sur la cat
        If categorie = Nothing Then
            'on reset par rapport au fichier
            For i = 0 To Data.Musiques.Count - 1

                If Data.Musiques.Item(i).Mus_Fichier = fichier Then
                    Data.Musiques.Item(i).Mus_LastDiff = "1970,1,1"
                    Data.Musiques.Item(i).Mus_LastOnPlaylist = "1970,1,1"
                    Exit For
                Else
                    Application.DoEvents()
                End If

            Next
        Else
            'on reset par catégorie

            For i = 0 To Data.Musiques.Count - 1

                If Data.Musiques.Item(i).Mus_Cat.ToLower = categorie.ToLower Then
                    Data.Musiques.Item(i).Mus_LastDiff = "1970,1,1"
                    Data.Musiques.Item(i).Mus_LastOnPlaylist = "1970,1,1"
                    Application.DoEvents()
                End If
            Next

        End If
        i = 0

        Save_Database()
    End Sub

    ''' <summary>
    ''' Runs at most one rotation rule per call, and only while the grid has fewer rows than
    ''' Conf_FilesInPl. Known rules are Clear_Pl(), Add_File(path), From_CatRandom() and
    ''' From_Cat(name); any other line only moves the index on.
    ''' </summary>
    Private Sub Get_Rule()
        Dim partiesRegle() As String

        If Not IsNothing(rules) Then
            ' The index may be past the end after a shorter rule file has been loaded, so it
            ' restarts at 0.
            If rule >= rules.Length Then rule = 0

            If rules.Length > 0 Then
                If playlist.Rows.Count < Data.Config.Item(0).Conf_FilesInPl Then

                    Dim showStr As String = rules(rule)

                    If showStr.StartsWith("#") Then


                    ElseIf showStr = "Clear_Pl()" Then

                        playlist.Rows.Clear()

                    ElseIf showStr.StartsWith("Add_File(") Then
                        ' The argument is the text after the first "(" with its last character
                        ' dropped: "From_Cat(Rock)" gives "Rock)" and then "Rock".
                        partiesRegle = showStr.Split("(")
                        Add_To_Playlist(partiesRegle(1).Substring(0, partiesRegle(1).Length - 1), -1, False, -1, True)

                    ElseIf showStr = "From_CatRandom()" Then

                        Randomize_From_Cat(Nothing)

                    ElseIf showStr.StartsWith("From_Cat(") Then
                        partiesRegle = showStr.Split("(")

                        Randomize_From_Cat(partiesRegle(1).Substring(0, partiesRegle(1).Length - 1))

                    End If

                    showStr = Nothing

                    ' The rule index wraps, so the rule file is replayed as a cycle.
                    If rule = rules.Length - 1 Then
                        rule = 0
                    Else
                        rule += 1
                    End If

                End If
            End If

        End If


        partiesRegle = Nothing

    End Sub

#Region "Diffusion Internet"

    'Pour la M-A-J de la diffusion
    Public Sub MAJ_Diffusion(Optional ByVal State As DIFFUSION_STATE = DIFFUSION_STATE.DIFFUSION_TITLE_1, Optional ByVal Forced As Boolean = False)
        ' Errors are written to the log rather than raised, so a tag or encoder failure cannot
        ' stop playback.
        On Error GoTo L0
        If Not IsNothing(currentRow(currentChannel)) Then
            If currentRow(currentChannel).Cells(11).Value.ToString.ToLower.StartsWith("http://") Then
                tags = New MRM_Tags(currentRow(currentChannel).Cells(11).Value, Channels(currentChannel))
                currentRow(currentChannel).Cells(0).Value = tags.Titre
                currentRow(currentChannel).Cells(1).Value = tags.Artiste
                tags.Close(False)
                Maj_Playing_Labels(Nothing)
                ExportToFile()
            End If
        End If

        ' Counts connected encoders that were sent a title; the label below is built from this
        ' count.
        nbrEncodeursActifs = 0
        If Not IsNothing(broadcast) Then

            If Not IsNothing(State) = True Then State = TitleState

            numEncodeurEnvoi = 0
            Do While numEncodeurEnvoi <= broadcast.Length - 1

                If numEncodeurEnvoi < broadcast.Length Then

                    Application.DoEvents()

                    If Not IsNothing(currentRow(currentChannel)) Then
                        ' Column 5 is the jingle flag: jingles and ads are never sent as a title.
                        If currentRow(currentChannel).Cells(5).Value = False Then
                            'Si c'est pas un jingle

                            If Not IsNothing(broadcast(numEncodeurEnvoi)) AndAlso broadcast(numEncodeurEnvoi).IsConnected Then

                                ' Each connected encoder gets its own title format from the
                                ' Encodeurs row with the same index.
                                MAJ_Informations(numEncodeurEnvoi, broadcast(numEncodeurEnvoi), State, Forced)
                                nbrEncodeursActifs = nbrEncodeursActifs + 1 'On incrémente le compteur de fils actifs
                            End If
                        End If
                    End If
                End If
                numEncodeurEnvoi = numEncodeurEnvoi + 1
            Loop
        End If

        numEncodeurCompte = 0
        ' When no title was sent (jingle row, nothing loaded), connected encoders are counted
        ' again only for the label; with no encoder at all the label shows that nothing is sent.
        If nbrEncodeursActifs = 0 AndAlso Not IsNothing(broadcast) Then
            numEncodeurCompte = 0
            Do While numEncodeurCompte <= broadcast.Length - 1

                Application.DoEvents()

                If Not IsNothing(broadcast(numEncodeurCompte)) Then
                    If broadcast(numEncodeurCompte).IsConnected Then

                        nbrEncodeursActifs = nbrEncodeursActifs + 1 'On incrémente le compteur de fils actifs

                    End If
                End If
                numEncodeurCompte = numEncodeurCompte + 1
            Loop

        End If
        If nbrEncodeursActifs > 0 Then
            ' Pluralises both words: 1 gives "1 encodeur actif", 2 gives "2 encodeurs actifs".
            lbl_diffuse.Text = "Diffusion en cours. " & nbrEncodeursActifs & " encodeur"
            If nbrEncodeursActifs > 1 Then lbl_diffuse.Text &= "s"
            lbl_diffuse.Text &= " actif"
            If nbrEncodeursActifs > 1 Then lbl_diffuse.Text &= "s"
            lbl_diffuse.ForeColor = Color.Green
        Else
            lbl_diffuse.Text = "My Radiomatisme ne diffuse pas sur Internet."
            lbl_diffuse.ForeColor = Color.Brown
        End If
        ' Reset after use so the next call counts from zero.
        nbrEncodeursActifs = 0
        Exit Sub
L0:
        Logger.LogMessage("Erreur " & Err.Number & " dans " & Err.Source & " (ligne " & Err.Erl & ") : " & Err.Description)
    End Sub

    ''' <summary>
    ''' Builds one encoder's title from its format strings and sends it. When no second format is
    ''' set, a title is sent only when Forced is set; otherwise the two formats take turns.
    ''' </summary>
    Private Sub MAJ_Informations(ByVal NumEncodeur As Integer, ByVal Encodeur As BroadCast, ByVal State As DIFFUSION_STATE, Optional ByVal Forced As Boolean = False)
        On Error GoTo L0
        If Not IsNothing(currentRow(currentChannel)) Then
            ' State is an enum value and never Nothing, so TitleState is set from State on each
            ' call; every encoder in one pass gets the same format, and the flip below is what the
            ' next pass reads.
            If Not IsNothing(State) Then TitleState = State
            If Data.Encodeurs.Item(NumEncodeur).Enc_TitleFormat2 = "" Then
                If Forced = True Then
                    titreEncodeur = Data.Encodeurs.Item(NumEncodeur).Enc_TitleFormat1
                Else
                    Exit Sub
                End If
            Else
                If TitleState = DIFFUSION_STATE.DIFFUSION_TITLE_1 Then
                    titreEncodeur = Data.Encodeurs.Item(NumEncodeur).Enc_TitleFormat1
                    TitleState = DIFFUSION_STATE.DIFFUSION_TITLE_2
                Else
                    titreEncodeur = Data.Encodeurs.Item(NumEncodeur).Enc_TitleFormat2
                    TitleState = DIFFUSION_STATE.DIFFUSION_TITLE_1
                End If
            End If

            'Modif par rapport à la première version de la diffusion internet ici : au lieu de lancer une nouvelle découpe des tags
            'on utilise ceux déjà découpés

            titreEncodeur = Replace_DiffTags(titreEncodeur)
            ' The second argument is left as Nothing, so only the title is passed to UpdateTitle.
            Encodeur.UpdateTitle(titreEncodeur, Nothing)
            titreEncodeur = Nothing
        End If
        Exit Sub
L0:
        Logger.LogMessage("Erreur " & Err.Number & " dans " & Err.Source & " (ligne " & Err.Erl & ") : " & Err.Description)
    End Sub

    ''' <summary>
    ''' When export is on, writes the filled-in Export_Tags text to the path in Export_Directory,
    ''' ignoring write errors, then builds an FtpUpload from that same path and the FTP settings.
    ''' </summary>
    Private Sub ExportToFile()
        If Data.Config.Item(0).Export_isActive Then
            If Data.Config.Item(0).Export_Directory <> "" Then
                Try
                    IO.File.WriteAllText(Data.Config.Item(0).Export_Directory, Me.Replace_DiffTags(Data.Config.Item(0).Export_Tags))
                Catch
                    'Erreur de droits ou de chemin d'accès.
                End Try

            End If
            If Data.Config.Item(0).Export_ToFTP Then
                If Data.Config.Item(0).FTP_Serveur <> "" Then
                    ftpup = New FtpUpload(Data.Config.Item(0).FTP_User, Data.Config.Item(0).FTP_Pass, Data.Config.Item(0).FTP_Serveur, _
                                          Data.Config.Item(0).Export_Directory, Data.Config.Item(0).FTP_Directory)
                End If

            End If
        End If


    End Sub
    'Aide des mots-clés remplacés par Replace_DiffTags (titre diffusé et fichier d'export)
    Friend Const AIDE_DIFFTAGS As String = _
        "Pour cela, utilisez un des mots-clés suivants :" & vbCrLf & _
        "     {{TITRE}} sera remplacé par le titre de la musique en diffusion" & vbCrLf & _
        "     {{ARTISTE}} sera remplacé par l'artiste de la musique en diffusion" & vbCrLf & _
        "     {{ALBUM}} sera remplacé par l'album de l'artiste en diffusion" & vbCrLf & _
        "     {{TITRE_SUIVANT}} sera remplacé par le titre du fichier à suivre" & vbCrLf & _
        "     {{ARTISTE_SUIVANT}} sera remplacé par l'artiste du fichier à suivre" & vbCrLf & _
        "     {{ALBUM_SUIVANT}} sera remplacé par l'album du fichier à suivre" & vbCrLf & _
        "     Tout autre texte ne sera pas modifié." & vbCrLf & vbCrLf

    'Modification de la méthode utilisée par la diffusion pour les tags
    Private Function Replace_DiffTags(ByVal texte As String) As String
        ' The current values come from the row playing on the current channel.
        texte = texte.Replace("{{TITRE}}", currentRow(currentChannel).Cells(0).Value)
        texte = texte.Replace("{{ARTISTE}}", currentRow(currentChannel).Cells(1).Value)
        texte = texte.Replace("{{ALBUM}}", currentRow(currentChannel).Cells(2).Value)
        ' The "next" values come from the first non-jingle row from index 1 on; placeholders left
        ' over when there is none are filled with "Inconnu" below.
        For i As Integer = 1 To playlist.Rows.Count - 1
            If playlist.Rows(i).Cells(5).Value = False Then
                texte = texte.Replace("{{TITRE_SUIVANT}}", playlist.Rows(i).Cells(0).Value)
                texte = texte.Replace("{{ARTISTE_SUIVANT}}", playlist.Rows(i).Cells(1).Value)
                texte = texte.Replace("{{ALBUM_SUIVANT}}", playlist.Rows(i).Cells(2).Value)
                Exit For
            End If
        Next

        texte = texte.Replace("{{TITRE_SUIVANT}}", "Inconnu")
        texte = texte.Replace("{{ARTISTE_SUIVANT}}", "Inconnu")
        texte = texte.Replace("{{ALBUM_SUIVANT}}", "Inconnu")

        Return texte
    End Function
#End Region

    ''' <summary>
    ''' IdEvent is zero-based while the list text is one-based: IdEvent 2 removes the first entry
    ''' that starts with "Evènement n°3".
    ''' </summary>
    Private Sub Remove_RowEventsInWait(ByVal IdEvent As Integer)
        Dim i As Integer
        For i = 0 To lb_played.Items.Count - 1
            If lb_played.Items.Item(i).ToString.StartsWith("Evènement n°" & IdEvent + 1) Then
                lb_played.Items.RemoveAt(i)
                Exit For
            End If
        Next
        i = 0
    End Sub

    ''' <summary>
    ''' Appends one random opening ad jingle, coloured Bisque and flagged as a jingle in column 5 so
    ''' it is never sent as a title or picked as the next song.
    ''' </summary>
    Private Sub Add_DecroPub()
        i81 = Data.FilesDecro.Count

        If i81 > 0 Then
            'Choix aléatoire du fichier

            Randomize()
            ' Maps Rnd onto 0 to count - 1: with 4 files and Rnd 0.6, Int(2.4 + 1) - 1 = 2.
            i81 = CInt(Int((i81 * Rnd()) + 1)) - 1

            'Ajout du fichier à la playlist
            Add_To_Playlist(Data.FilesDecro.Item(CInt(i81)).Decro_Fichier, -1, True, -1, True)

            'Colorisation de la ligne ajoutée
            playlist.Rows(playlist.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Bisque
            playlist.Rows(playlist.Rows.Count - 1).Cells(5).Value = True

        End If

    End Sub

    ''' <summary>
    ''' Appends numSpot distinct ads drawn at random, each marked like the opening jingle. A draw
    ''' removes its file from a temporary copy of the list, so no spot repeats; once the copy is
    ''' empty the remaining passes add nothing.
    ''' </summary>
    Private Sub Add_SpotsPub(ByVal numSpot As Integer)
        ' Errors are skipped, so a failing add does not stop the other spots.
        On Error Resume Next
        listeSpots = New ListView
        For i81 = 0 To Data.FilesSpots.Count - 1
            listeSpots.Items.Add(Data.FilesSpots.Item(i81).Spot_Fichier)
        Next
        'Choix du fichier

        Randomize()

        'Ajout du nombre de spots voulus
        For i81 = 1 To numSpot
            If listeSpots.Items.Count > 0 Then
                indexSpot = CInt(Int((listeSpots.Items.Count * Rnd()) + 1)) - 1
                'Ajout du fichier à la playlist
                Add_To_Playlist(listeSpots.Items(CInt(indexSpot)).Text, -1, True, -1, True)

                'Colorisation de la ligne ajoutée
                playlist.Rows(playlist.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Bisque
                playlist.Rows(playlist.Rows.Count - 1).Cells(5).Value = True

                listeSpots.Items.RemoveAt(indexSpot)
            End If
        Next
        listeSpots.Dispose()
        listeSpots = Nothing
    End Sub

    ''' <summary>
    ''' Same draw as Add_DecroPub, taken from the closing ad files.
    ''' </summary>
    Private Sub Add_RaccroPub()
        i81 = Data.FilesRaccro.Count

        If i81 > 0 Then
            'Choix aléatoire du fichier

            Randomize()
            i81 = CInt(Int((i81 * Rnd()) + 1)) - 1

            'Ajout du fichier à la playlist
            Add_To_Playlist(Data.FilesRaccro.Item(CInt(i81)).Raccro_Fichier, -1, True, -1, True)

            'Colorisation de la ligne ajoutée
            playlist.Rows(playlist.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Bisque
            playlist.Rows(playlist.Rows.Count - 1).Cells(5).Value = True

        End If
    End Sub
#End Region

#Region " Affichage fenêtres"
    'Menu Fichier
    Private Sub Show_BDD()
        ' Shows the window if hidden, otherwise brings it forward, so only one copy is ever opened
        ' from here.
        If Not Frm_Bdd.Visible Then
            Frm_Bdd.Show()
        Else
            Frm_Bdd.Focus()
        End If
    End Sub

    'Menu Outils
    Private Sub Show_Diffusion()
        If Not Frm_Diffusion.Visible Then
            Frm_Diffusion.Show()
        Else
            Frm_Diffusion.Focus()
        End If
    End Sub

    Private Sub Show_Rotation()
        If Not Frm_RotationRules.Visible Then
            Frm_RotationRules.Show()
        Else
            Frm_RotationRules.Focus()
        End If
    End Sub

    Private Sub Show_Evenements()
        If Not Frm_Evenements.Visible Then
            Frm_Evenements.Show()
        Else
            Frm_Evenements.Focus()
        End If
    End Sub

    Private Sub Show_Pub()
        If Not Frm_PlagesPub.Visible Then
            Frm_PlagesPub.Show()
        Else
            Frm_PlagesPub.Focus()
        End If
    End Sub

    ''' <summary>
    ''' One handler per window serves the toolbar button and both menu entries.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click, BaseDeDonnéesToolStripMenuItem.Click, BaseDeDonnéesToolStripMenuItem1.Click
        Show_BDD()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, RotationsToolStripMenuItem.Click, RèglesDeRotationToolStripMenuItem.Click
        Show_Rotation()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click, EvènementsHorairesToolStripMenuItem.Click, EvènementsHorairesToolStripMenuItem1.Click
        Show_Evenements()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click, PlagesDePublicitéToolStripMenuItem.Click, PlagesDePublicitéToolStripMenuItem1.Click
        Show_Pub()
    End Sub

    'Menu Micro : la fenêtre du micro
    Private Sub MicroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicroToolStripMenuItem.Click
        If Not Frm_Mic.Visible Then
            Frm_Mic.Show()
        Else
            Frm_Mic.Focus()
        End If
    End Sub

    'Raccourci Micro (Ctrl+M) : micro ouvert ou coupé, comme le clic sur lbl_state_mic
    Private Sub MicroToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicroToolStripMenuItem1.Click
        Active_Mic()
    End Sub


#End Region

#Region " Gestion des cartouches"
    ''' <summary>
    ''' Takes the part after the first "_" and drops its first four characters: "Titre_Cart3" gives
    ''' "3", converted to 3, minus 1 gives index 2.
    ''' </summary>
    Private Function Get_NumCart(ByVal ControlName As String) As Integer
        partiesNom = ControlName.Split("_")
        Return partiesNom(1).Substring(4) - 1
    End Function

    ''' <summary>
    ''' With clear True the slot is emptied and its file forgotten; with False the file is kept, the
    ''' panel turns IndianRed and shows its full length. In both cases the stream is then stopped,
    ''' removed from the mixer and freed.
    ''' </summary>
    Private Sub Clear_Cart(ByVal Cartouche As Integer, Optional ByVal clear As Boolean = True)
        If clear = True Then
            TableLayoutPanel3.Controls("Cartouche" & Cartouche + 1).Controls("Titre_Cart" & Cartouche + 1).Text = "Vide"
            TableLayoutPanel3.Controls("Cartouche" & Cartouche + 1).Controls("Temps_Cart" & Cartouche + 1).Text = "00:00:00"
            CartFiles(Cartouche) = Nothing
            TableLayoutPanel3.Controls("Cartouche" & Cartouche + 1).BackColor = Color.Transparent
        Else
            TableLayoutPanel3.Controls("Cartouche" & Cartouche + 1).BackColor = Color.IndianRed
            ' The length is read before the stream is freed below; once freed it has no length to
            ' read.
            TableLayoutPanel3.Controls("Cartouche" & Cartouche + 1).Controls("Temps_Cart" & Cartouche + 1).Text = Utils.FixTimespan(Bass.BASS_ChannelBytes2Seconds(Cartouches(Cartouche), _
                                                                                                                                                                    Bass.BASS_ChannelGetLength(Cartouches(Cartouche))), "MMSSF")
        End If
        Bass.BASS_ChannelStop(Cartouches(Cartouche))
        BassMix.BASS_Mixer_ChannelRemove(Cartouches(Cartouche))
        Bass.BASS_StreamFree(Cartouches(Cartouche))
    End Sub

    Private Sub Load_CartFile(ByVal Cartouche As Integer, Optional ByVal Fichier As String = Nothing, Optional ByVal Force As Boolean = False)
        ' Asks before replacing a cartridge that is playing; answering No leaves it untouched.
        If Bass.BASS_ChannelIsActive(Cartouches(Cartouche)) = BASSActive.BASS_ACTIVE_PLAYING Then
            If MessageBox.Show("Attention !" & vbCrLf & "Cette cartouche est actuellement en lecture. Voulez vous vraiment charger un fichier ?", _
                               "Avertissement", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then _
            Exit Sub
        End If
        ' A forced load with no file name does nothing and shows no dialog.
        If Fichier = Nothing And Force = True Then
            Exit Sub
        End If

        ' The dialog is created even when a file is given, because its FileName carries the path
        ' to the steps below.
        ofd = New OpenFileDialog
        If Fichier = Nothing Then

            ofd.Multiselect = False
            ofd.Title = "Chargement de la cartouche " & Cartouche + 1
            ofd.Filter = extensions
            ofd.FileName = Nothing
        Else
            ofd.FileName = Fichier
        End If


        If Fichier = Nothing Then
            If ofd.ShowDialog() = Windows.Forms.DialogResult.Cancel Then GoTo L1
        End If

        ' The old stream is released before the new file name is stored.
        Clear_Cart(Cartouche, True)

        CartFiles(Cartouche) = ofd.FileName
        ' Opened as a decode-only stream just to measure its length, then freed; no stream for
        ' playing is created here.
        tempChannel = Load_File(CartFiles(Cartouche), BASSFlag.BASS_STREAM_DECODE)

        TableLayoutPanel3.Controls("Cartouche" & Cartouche + 1).Controls("Temps_Cart" & Cartouche + 1).Text = Utils.FixTimespan(Bass.BASS_ChannelBytes2Seconds(tempChannel, Bass.BASS_ChannelGetLength(tempChannel)), "MMSSF")
        Bass.BASS_StreamFree(tempChannel)
        TableLayoutPanel3.Controls("Cartouche" & Cartouche + 1).Controls("Titre_Cart" & Cartouche + 1).Text = IO.Path.GetFileNameWithoutExtension(ofd.FileName)
        TableLayoutPanel3.Controls("Cartouche" & Cartouche + 1).BackColor = Color.Gainsboro
' Cancel jumps here so the dialog is still disposed.
L1:
        ofd.Dispose()
        ofd = Nothing
        GC.Collect()

    End Sub
#End Region

End Class
