''' <summary>
''' Edits the database entries of a batch of tracks, one grid row at a time, and lets the user
''' preview a local file through BASS to pick its start, end and hook times. Rows passed in through
''' Fichiers are copied into dgv_files on load. Each selection change goes through Change_File,
''' which first offers to save pending edits for the row recorded in currentIndex, then frees the
''' old preview stream, opens the new one and fills the controls with Loading set so that no handler
''' treats the fill as an edit. Any later edit clears Saved, and Save_Parameters writes the controls
''' into the matching Frm_Main.Data.Musiques entry, saves the database and copies the stored values
''' back into the grid row. While a preview plays, the main mix is lowered unless output is muted,
''' and a timer drives the progress bar and time label; Stop_Test restores the mix and frees the
''' stream on row change and on close.
''' </summary>
Public Class Frm_EditFiles

    ''' <summary>
    ''' Rows supplied by the caller before the form loads; cells 0 to 11 hold title, artist, album,
    ''' genre, year, jingle flag, jingle-over-music flag, start, end, hook, category and file path,
    ''' and dgv_files keeps the same layout.
    ''' </summary>
    Public Fichiers As DataGridViewSelectedRowCollection
    ''' <summary>
    ''' Loop counter shared by Form_Load, Load_Editing_Files and Save_Parameters; Save_Parameters
    ''' still reads it after its loop to find the entry it matched.
    ''' </summary>
    Private i1 As Integer
    Private progression As Long, positionOctets As Long
    ''' <summary>
    ''' BASS handle of the preview stream. It is set to 0 after Stop_Test(True), and for http rows
    ''' it stays that way because no stream is opened.
    ''' </summary>
    Private testChannel As Integer

    Private parties() As String
    ''' <summary>
    ''' Grid row whose values are in the controls, -1 until Change_File runs once; saves target this
    ''' row even after the selection has moved on.
    ''' </summary>
    Private currentIndex As Integer = -1
    Private separateurs() As Char = New Char() {":"c, "."c} 'Le . est pour pas que les millisecondes soient pas prises en compte

    ''' <summary>
    ''' True while Change_File fills the controls, so the change handlers neither mark the row
    ''' unsaved nor clamp the times.
    ''' </summary>
    Private Loading As Object = False
    Private Saved As Object = True
    ''' <summary>
    ''' Set once the user answers OK in the save prompt; after that, switching rows and closing save
    ''' without asking, for as long as the form stays open.
    ''' </summary>
    Private autoSave As Boolean = False
    Private res As DialogResult
    Private frmyna As Frm_DialogYesNoAlways

    'DIFFÉRENTES PROCÉDURES

    Private Sub Load_Editing_Files(ByVal files As DataGridViewSelectedRowCollection, ByVal cat As String)
        ' With no rows passed in, the grid stays empty, no row is loaded and the form is shown
        ' anyway.
        If Fichiers.Count <> 0 Then
            ' Sous Mono, la ligne ajoutée est sélectionnée avant de recevoir ses valeurs : le premier
            ' titre est chargé une fois la liste remplie, comme le fait la sélection sous Windows.
            RemoveHandler dgv_files.SelectionChanged, AddressOf dgv_files_SelectionChanged
            For i1 = 0 To (Fichiers.Count - 1)
                With Fichiers.Item(i1)
                    dgv_files.Rows.Add( _
                                        .Cells(0).Value, _
                                        .Cells(1).Value, _
                                        .Cells(2).Value, _
                                        .Cells(3).Value, _
                                        .Cells(4).Value, _
                                        .Cells(5).Value, _
                                        .Cells(6).Value, _
                                        .Cells(7).Value, _
                                        .Cells(8).Value, _
                                        .Cells(9).Value, _
                                        .Cells(10).Value, _
                                        .Cells(11).Value)
                End With
                ' Lets the UI repaint between row additions when many rows are copied.
                System.Windows.Forms.Application.DoEvents()
            Next
            AddHandler dgv_files.SelectionChanged, AddressOf dgv_files_SelectionChanged
            ' Loads whichever row ended up selected, since the handler was detached while that
            ' selection happened.
            Change_File()
        End If
        Me.Show()
    End Sub

    Private Sub Change_File()
        Dim index As Integer
        If dgv_files.SelectedRows.Count > 0 Then
            ' The selection has already moved at this point, so Save_Parameters writes to
            ' currentIndex, the row being left, not the newly selected one.
            If Saved = False Then
                If autoSave = False Then
                    frmyna = New Frm_DialogYesNoAlways("Attention !" & vbNewLine & vbNewLine & "Vous n'avez pas sauvé les modifications effectuées sur ce fichier, voulez-vous les sauver maintenant (toute modification non sauvée sera perdue) ?", "Sauvegarde")
                    res = frmyna.ShowDialog
                    ' Yes saves once, OK saves and turns on autoSave, and any other answer drops
                    ' the edits because the new row's values overwrite the controls and Saved is
                    ' reset below.
                    If res = Windows.Forms.DialogResult.Yes Or res = Windows.Forms.DialogResult.OK Then
                        Save_Parameters()
                        If res = Windows.Forms.DialogResult.OK Then
                            autoSave = True
                        End If
                    End If
                    frmyna.Dispose()
                    frmyna = Nothing
                Else
                    Save_Parameters()
                End If
            End If
            ' Frees the previous row's stream before a new one is opened, so handles do not pile
            ' up, and restores the mix volume.
            Stop_Test(True)
            Loading = True
            Dim i As Integer
            With dgv_files.SelectedRows(0)
                ' Network paths get no preview stream; only local files are opened for testing.
                If Not .Cells(11).Value.ToString.StartsWith("http://") Then
                    testChannel = Frm_Main.Load_File(dgv_files.SelectedRows(0), Un4seen.Bass.BASSFlag.BASS_DEFAULT)
                End If
                title.Text = (.Cells(0).Value)
                artist.Text = (.Cells(1).Value)
                alb.Text = (.Cells(2).Value)
                gnr.Text = (.Cells(3).Value)
                year.Text = (.Cells(4).Value)
                cb_jingle.Checked = (.Cells(5).Value)
                cb_jinglehovermusic.Checked = (.Cells(6).Value)

                ' Cells 7 to 9 hold seconds, formatted as "HH:MM:SS.FF" and split into four spin
                ' boxes; for example, 3723.45 gives 01, 02, 03 and 45.
                Set_HMS(start_heure, start_minute, start_seconde, start_milliseconde, Un4seen.Bass.Utils.FixTimespan(.Cells(7).Value, "HHMMSSFF"))
                Set_HMS(fin_heure, fin_minute, fin_seconde, fin_milliseconde, Un4seen.Bass.Utils.FixTimespan(.Cells(8).Value, "HHMMSSFF"))
                Set_HMS(hook_heure, hook_minute, hook_seconde, hook_milliseconde, Un4seen.Bass.Utils.FixTimespan(.Cells(9).Value, "HHMMSSFF"))


                ' Finds the row's category in the combo box; if it is not listed, index keeps its
                ' default of 0 and the first category is selected.
                For i = 0 To (cbCategories.Items.Count - 1)
                    If cbCategories.Items(i) = .Cells(10).Value Then
                        index = i
                        Exit For
                    End If
                Next
                cbCategories.SelectedIndex = index


                fic.Text = (.Cells(11).Value)

                ' URL rows cannot be previewed, so the preview buttons and the start and hook
                ' fields are disabled, while the end hours and the path stay editable; local rows
                ' get the reverse for the path.
                If .Cells(11).Value.ToString.StartsWith("http://") Then
                    Active_Panel3(False)
                    fin_heure.Enabled = True
                    Label9.Enabled = True
                    fic.Enabled = True
                Else
                    Active_Panel3(True)
                    fic.Enabled = False
                End If


                Lbl_TestTime.Text = "00:00:00.00"

                ' Remembered so that Save_Parameters updates this row even once the selection has
                ' moved on.
                currentIndex = .Index

            End With
            ' Filling the controls raised change events only while Loading was set, so the row
            ' starts out clean.
            Saved = True
            Loading = False
        End If
    End Sub

    Private Function Time_To_Seconds(ByVal Hour As Integer, ByVal Minute As Integer, ByVal Second As Integer, ByVal Milliseconds As Integer) As Decimal
        ' The fourth argument counts hundredths, hence the division by 100; for example, 1 h 2 min
        ' 3 s 45 gives 3600 + 120 + 3 + 0.45 = 3723.45.
        Return CDec((((Hour * 3600 + Minute * 60 + Second)) + (Milliseconds / 100)))
    End Function

    Private Sub Save_Parameters()
        For i1 = 0 To (Frm_Main.Data.Musiques.Count - 1)
            ' The entry is matched on the grid row's old path and category, not on the edited
            ' controls, because both of those can be changed here; the first match wins.
            If Frm_Main.Data.Musiques.Item(i1).Mus_Fichier = dgv_files.Rows(currentIndex).Cells(11).Value AndAlso Frm_Main.Data.Musiques.Item(i1).Mus_Cat = dgv_files.Rows(currentIndex).Cells(10).Value Then
                With Frm_Main.Data.Musiques.Item(i1)
                    .Mus_Titre = title.Text.Trim
                    .Mus_Artiste = artist.Text.Trim
                    .Mus_Album = alb.Text.Trim
                    .Mus_Fichier = fic.Text.Trim
                    .Mus_Genre = gnr.Text.Trim
                    .Mus_Année = year.Text.Trim
                    .Mus_IsJingle = cb_jingle.Checked
                    .Mus_JingleHoverMusic = cb_jinglehovermusic.Checked
                    ' Times are stored as decimal seconds, hundredths included, the same form the
                    ' grid cells are read back from in Change_File.
                    .Mus_Debut = Time_To_Seconds(start_heure.Value, start_minute.Value, start_seconde.Value, start_milliseconde.Value)
                    .Mus_Fin = Time_To_Seconds(fin_heure.Value, fin_minute.Value, fin_seconde.Value, fin_milliseconde.Value)
                    .Mus_Hook = Time_To_Seconds(hook_heure.Value, hook_minute.Value, hook_seconde.Value, hook_milliseconde.Value)
                    .Mus_Cat = cbCategories.SelectedItem
                    ' This second assignment wins, so the stored path is fic.Text exactly as
                    ' typed, without the trim applied above.
                    .Mus_Fichier = fic.Text
                    .Mus_Cat = cbCategories.SelectedItem
                End With
                Exit For
            End If
        Next
        'Plus qu'à sauver et mettre à jour la liste
        MRM_Database.Save_Database()
        ' Copies the stored values back into the edited row so that the next save on it matches by
        ' the new path and category.
        With dgv_files.Rows(currentIndex)
            .Cells(0).Value = Frm_Main.Data.Musiques.Item(i1).Mus_Titre
            .Cells(1).Value = Frm_Main.Data.Musiques.Item(i1).Mus_Artiste
            .Cells(2).Value = Frm_Main.Data.Musiques.Item(i1).Mus_Album
            .Cells(3).Value = Frm_Main.Data.Musiques.Item(i1).Mus_Genre
            .Cells(4).Value = Frm_Main.Data.Musiques.Item(i1).Mus_Année
            .Cells(5).Value = Frm_Main.Data.Musiques.Item(i1).Mus_IsJingle
            .Cells(6).Value = Frm_Main.Data.Musiques.Item(i1).Mus_JingleHoverMusic
            .Cells(7).Value = Frm_Main.Data.Musiques.Item(i1).Mus_Debut
            .Cells(8).Value = Frm_Main.Data.Musiques.Item(i1).Mus_Fin
            .Cells(9).Value = Frm_Main.Data.Musiques.Item(i1).Mus_Hook
            .Cells(10).Value = Frm_Main.Data.Musiques.Item(i1).Mus_Cat
            .Cells(11).Value = Frm_Main.Data.Musiques.Item(i1).Mus_Fichier
        End With

        ' Setting the grid cells does not raise the control handlers, so nothing clears Saved
        ' again after this line.
        Saved = True



    End Sub

    ''' <summary>
    ''' Shifts the Tag of every row pointing past a removed position down by one; with index 3, Tags
    ''' 2, 4 and 5 become 2, 3 and 4.
    ''' </summary>
    Private Sub MAJ_Indexes(ByVal index As Integer)
        For i As Integer = 0 To (dgv_files.Rows.Count - 1)
            If dgv_files.Rows.Item(i).Tag > index Then
                dgv_files.Rows.Item(i).Tag -= 1
            End If
        Next
        Frm_Bdd.MajNumFiles()
    End Sub

    ''' <summary>
    ''' Unload frees the stream for a row change or close; without it, the stream is kept and
    ''' rewound to 0 for another play.
    ''' </summary>
    Private Sub Stop_Test(Optional ByVal Unload As Boolean = False)
        Me.Timer_Time.Stop()
        If Frm_Main.cb_MuteOut.Checked = False Then
            ' Brings the main mix back to full volume over 400 ms, after Play_Pause lowered it; if
            ' output is muted it is forced to 0 instead.
            Un4seen.Bass.Bass.BASS_ChannelSlideAttribute(modAudio.ChannelMix, Un4seen.Bass.BASSAttribute.BASS_ATTRIB_VOL, 1, 400)
        Else
            Un4seen.Bass.Bass.BASS_ChannelSetAttribute(modAudio.ChannelMix, Un4seen.Bass.BASSAttribute.BASS_ATTRIB_VOL, 0)
        End If
        Un4seen.Bass.Bass.BASS_ChannelStop(testChannel)
        Me.Button5.Text = "Lecture"
        tb_progress.Value = 0
        If Unload = True Then
            Un4seen.Bass.Bass.BASS_StreamFree(testChannel)
            testChannel = 0
        Else
            Un4seen.Bass.Bass.BASS_ChannelSetPosition(testChannel, 0)
            Lbl_TestTime.Text = "00:00:00.00"
        End If
    End Sub

    ''' <summary>
    ''' Button5's caption acts as the play state. forced starts playback whatever the caption says,
    ''' which the seek buttons use after moving the position.
    ''' </summary>
    Private Sub Play_Pause(Optional ByVal forced As Boolean = False)

        If Me.Button5.Text = "Lecture" Or forced = True Then
            If Frm_Main.cb_MuteOut.Checked = False Then
                ' Lowers the main mix to 0.1 over 400 ms so the preview can be heard over it.
                Un4seen.Bass.Bass.BASS_ChannelSlideAttribute(modAudio.ChannelMix, Un4seen.Bass.BASSAttribute.BASS_ATTRIB_VOL, 0.1, 400)
            End If
            ' Passing False resumes from the current position instead of restarting, so a pause or
            ' seek is kept.
            Un4seen.Bass.Bass.BASS_ChannelPlay(testChannel, False)
            Me.Timer_Time.Start()
            Me.Button5.Text = "Pause"

        ElseIf Me.Button5.Text = "Pause" Then
            If Frm_Main.cb_MuteOut.Checked = False Then
                Un4seen.Bass.Bass.BASS_ChannelSlideAttribute(modAudio.ChannelMix, Un4seen.Bass.BASSAttribute.BASS_ATTRIB_VOL, 1, 400)
            End If
            Un4seen.Bass.Bass.BASS_ChannelPause(testChannel)
            Me.Timer_Time.Stop()
            Me.Button5.Text = "Lecture"

        End If
    End Sub

    ''' <summary>
    ''' Expects exactly four parts split on ':' and '.', as produced by the "HHMMSSFF" format;
    ''' "00:03:25.50" sets 0, 3, 25 and 50.
    ''' </summary>
    Private Sub Set_HMS(ByRef heures As NumericUpDown, ByRef minutes As NumericUpDown, ByRef secondes As NumericUpDown, ByRef millisecondes As NumericUpDown, ByVal texteTemps As String)
        parties = texteTemps.Split(separateurs)
        heures.Value = CDec(parties(0))
        minutes.Value = CDec(parties(1))
        secondes.Value = CDec(parties(2))
        millisecondes.Value = CDec(parties(3))
    End Sub

    ''' <summary>
    ''' Turns the preview buttons, the progress bar, the start and hook hour, minute and second
    ''' fields and their labels on or off together.
    ''' </summary>
    Private Sub Active_Panel3(ByVal Actived As Boolean)
        Button5.Enabled = Actived
        Button6.Enabled = Actived
        Button7.Enabled = Actived
        Button8.Enabled = Actived
        Button9.Enabled = Actived
        start_heure.Enabled = Actived
        start_minute.Enabled = Actived
        start_seconde.Enabled = Actived
        hook_heure.Enabled = Actived
        hook_minute.Enabled = Actived
        hook_seconde.Enabled = Actived
        tb_progress.Enabled = Actived
        Label8.Enabled = Actived
        Label10.Enabled = Actived
        Label12.Enabled = Actived
        Label13.Enabled = Actived
        Label14.Enabled = Actived
        Label18.Enabled = Actived
        Label19.Enabled = Actived
        Label20.Enabled = Actived
    End Sub

    'GESTION DES ACTIONS

    Private Sub Frm_EditFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Clears the grid before refilling it, with the category list built first so that
        ' Change_File can find each row's category.
        dgv_files.Rows.Clear()

        Try
            cbCategories.Items.Clear()
            ' If reading the categories fails, the combo box is left with the entries added before
            ' the failure and loading goes on.
            For i1 = 0 To (Frm_Main.Data.Categories.Count - 1)
                cbCategories.Items.Add(Frm_Main.Data.Categories.Item(i1).Cat_Nom)
            Next
        Catch
        End Try
        Load_Editing_Files(Fichiers, Frm_Bdd.currentCat)

    End Sub

    Private Sub Frm_EditFiles_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Same save prompt as in Change_File; the stream is freed and the database saved on every
        ' close, whatever the answer.
        If Saved = False Then
            If autoSave = False Then
                frmyna = New Frm_DialogYesNoAlways("Attention !" & vbNewLine & vbNewLine & "Vous n'avez pas sauvé les modifications effectuées sur ce fichier, voulez-vous sauver avant de quitter (toute modification non sauvée sera perdue) ?", "Sauvegarde")
                res = frmyna.ShowDialog
                If res = Windows.Forms.DialogResult.Yes Or res = Windows.Forms.DialogResult.OK Then
                    Save_Parameters()
                    If res = Windows.Forms.DialogResult.OK Then
                        autoSave = True
                    End If
                End If
                frmyna.Dispose()
                frmyna = Nothing
            Else
                Save_Parameters()
            End If
        End If
        Stop_Test(True)
        MRM_Database.Save_Database()
    End Sub

    Private Sub Frm_EditFiles_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Hides the tooltip that the jingle help buttons show at cb_jingle, so that it does not
        ' stay behind while the form moves.
        If ToolTip.Active = True Then
            ToolTip.Hide(cb_jingle)
        End If
    End Sub

    Private Sub dgv_files_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv_files.SelectionChanged
        Change_File()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ToolTip.ToolTipTitle = "Aide de My Radiomatisme"
        ToolTip.ToolTipIcon = ToolTipIcon.Info
        ToolTip.Show("Vous pouvez éditer les informations concernant les titres de votre base de données." & vbNewLine & "Ces modifications ne seront effectives que sur la base de données (les fichiers ne seront pas affectés)." & vbNewLine & vbNewLine & "Vous pouvez sauvegarder à tout moment en cliquant sur le bouton ""Appliquer""," & vbNewLine & "ou en changeant de titre à éditer (une boîte de dialogue s'affichera alors)." & vbNewLine & "Vous avez aussi la possibilité de sauvegarder automatiquement les changements, en sélectionnant ""Toujours""" & vbNewLine & "lorsque la boîte de dialogue s'affiche." & vbNewLine & vbNewLine & "Cliquez sur ce message pour le masquer.", Label2)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Apply only writes when an edit is pending.
        If Saved = False Then
            Save_Parameters()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ToolTip.ToolTipTitle = "Aide de My Radiomatisme"
        ToolTip.ToolTipIcon = ToolTipIcon.Info
        ToolTip.Show("Si vous cochez cette case, le fichier sera lu comme un Jingle." & vbNewLine & "Il ne sera pas soumis aux paramètres d'enchaînement pour être lu en entier." & vbNewLine & vbNewLine & "Cliquez sur ce message pour le masquer.", cb_jingle)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Play_Pause()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Stop_Test()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Copies the current preview position into the start fields. That raises their change
        ' events, which clamp start to end and mark the row unsaved.
        Set_HMS(start_heure, start_minute, start_seconde, start_milliseconde, Un4seen.Bass.Utils.FixTimespan(Un4seen.Bass.Bass.BASS_ChannelBytes2Seconds(testChannel, Un4seen.Bass.Bass.BASS_ChannelGetPosition(testChannel)), "HHMMSSFF"))
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Set_HMS(fin_heure, fin_minute, fin_seconde, fin_milliseconde, Un4seen.Bass.Utils.FixTimespan(Un4seen.Bass.Bass.BASS_ChannelBytes2Seconds(testChannel, Un4seen.Bass.Bass.BASS_ChannelGetPosition(testChannel)), "HHMMSSFF"))
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Set_HMS(hook_heure, hook_minute, hook_seconde, hook_milliseconde, Un4seen.Bass.Utils.FixTimespan(Un4seen.Bass.Bass.BASS_ChannelBytes2Seconds(testChannel, Un4seen.Bass.Bass.BASS_ChannelGetPosition(testChannel)), "HHMMSSFF"))
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ToolTip.ToolTipTitle = "Aide de My Radiomatisme"
        ToolTip.ToolTipIcon = ToolTipIcon.Info
        ToolTip.Show("Si vous cochez cette case, la lecture de ce fichier se fera simultanément avec" & vbNewLine & "le fichier qui suit." & vbNewLine & "Utile pour les Jingles en Acapella." & vbNewLine & vbNewLine & "Cliquez sur ce message pour le masquer.", cb_jingle)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Seeks to the start time, hundredths included, and forces playback from there.
        Dim time As Decimal = Time_To_Seconds(start_heure.Value, start_minute.Value, start_seconde.Value, start_milliseconde.Value)
        Un4seen.Bass.Bass.BASS_ChannelSetPosition(testChannel, Un4seen.Bass.Bass.BASS_ChannelSeconds2Bytes(testChannel, time))
        Play_Pause(True)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim time As Decimal = Time_To_Seconds(fin_heure.Value, fin_minute.Value, fin_seconde.Value, fin_milliseconde.Value)
        Un4seen.Bass.Bass.BASS_ChannelSetPosition(testChannel, Un4seen.Bass.Bass.BASS_ChannelSeconds2Bytes(testChannel, time))
        Play_Pause(True)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim time As Decimal = Time_To_Seconds(hook_heure.Value, hook_minute.Value, hook_seconde.Value, hook_milliseconde.Value)
        Un4seen.Bass.Bass.BASS_ChannelSetPosition(testChannel, Un4seen.Bass.Bass.BASS_ChannelSeconds2Bytes(testChannel, time))
        Play_Pause(True)
    End Sub

    Private Sub Timer_Time_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Time.Tick
        ' progression is the position in thousandths of the length. For example, 1,000,000 of
        ' 4,000,000 bytes gives 250. At 1000 the preview stops and rewinds.
        progression = (Un4seen.Bass.Bass.BASS_ChannelGetPosition(testChannel) / Un4seen.Bass.Bass.BASS_ChannelGetLength(testChannel)) * 1000
        If progression >= 1000 Then
            Stop_Test(False)
        Else
            ' progression is below 1000 here, so the bar gets a value from 0 to 999.
            tb_progress.Value = progression 'Affichage
            Lbl_TestTime.Text = Un4seen.Bass.Utils.FixTimespan(Un4seen.Bass.Bass.BASS_ChannelBytes2Seconds(testChannel, Un4seen.Bass.Bass.BASS_ChannelGetPosition(testChannel)), "HHMMSSFF")
        End If
    End Sub

    Private Sub tb_progress_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles tb_progress.Scroll
        ' Maps the bar value in thousandths back to bytes; for example, 500 on a 4,000,000-byte
        ' stream seeks to byte 2,000,000.
        positionOctets = (e.NewValue / 1000) * Un4seen.Bass.Bass.BASS_ChannelGetLength(testChannel)
        Un4seen.Bass.Bass.BASS_ChannelSetPosition(testChannel, positionOctets)
        Lbl_TestTime.Text = Un4seen.Bass.Utils.FixTimespan(Un4seen.Bass.Bass.BASS_ChannelBytes2Seconds(testChannel, positionOctets), "HHMMSSFF")
    End Sub

    Private Sub Test_NUDStart()
        If Loading = True Then
            Exit Sub
        End If
        ' The start time, in hours, minutes and seconds, is compared as a whole with the end time
        ' and takes its value when it lies after it. Milliseconds are not compared.
        If Time_To_Seconds(start_heure.Value, start_minute.Value, start_seconde.Value, 0) > Time_To_Seconds(fin_heure.Value, fin_minute.Value, fin_seconde.Value, 0) Then
            ' Setting these fields raises their change events again, but the repeated check then
            ' finds start equal to end and stops.
            start_heure.Value = fin_heure.Value
            start_minute.Value = fin_minute.Value
            start_seconde.Value = fin_seconde.Value
        End If
    End Sub

    Private Sub Test_NUDHook()
        ' This has no Loading check of its own. Its callers check it. Same whole-time rule as
        ' Test_NUDStart.
        If Time_To_Seconds(hook_heure.Value, hook_minute.Value, hook_seconde.Value, 0) > Time_To_Seconds(fin_heure.Value, fin_minute.Value, fin_seconde.Value, 0) Then
            hook_heure.Value = fin_heure.Value
            hook_minute.Value = fin_minute.Value
            hook_seconde.Value = fin_seconde.Value
        End If
    End Sub

    ''' <summary>
    ''' Start edited by hand is pulled back to the end time if it went past it.
    ''' </summary>
    Private Sub Verif_NotHoverMaxStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start_seconde.ValueChanged, start_minute.ValueChanged, start_heure.ValueChanged
        If Loading = True Then
            Exit Sub
        End If
        Test_NUDStart()
    End Sub

    Private Sub Verif_NotHoverMaxHook(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hook_seconde.ValueChanged, hook_minute.ValueChanged, hook_heure.ValueChanged
        If Loading = True Then
            Exit Sub
        End If
        Test_NUDHook()
    End Sub

    ''' <summary>
    ''' Lowering the end time drags start and hook down with it; with end at 00:03:00 and start at
    ''' 00:03:30, start becomes 00:03:00.
    ''' </summary>
    Private Sub Nud_FinValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fin_seconde.ValueChanged, fin_minute.ValueChanged, fin_heure.ValueChanged
        If Loading = True Then
            Exit Sub
        End If
        Test_NUDStart()
        Test_NUDHook()
    End Sub

    'Vérifier que seulement des chiffres sont entrés dans l'année
    Private Sub year_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles year.KeyPress
        ' Digits are accepted, and control keys such as Backspace pass through so the text can
        ' still be edited.
        Select Case (e.KeyChar)

            Case "0"c To "9"c
                e.Handled = False

            Case Else
                ' If the key is not a control character then block the key press.
                If Char.IsControl(e.KeyChar) = True Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Every editable control routes here, so any edit outside Change_File marks the row as needing
    ''' a save.
    ''' </summary>
    Private Sub Save_Changement(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles title.TextChanged, artist.TextChanged, alb.TextChanged, gnr.TextChanged, year.TextChanged, cb_jingle.CheckedChanged, cb_jinglehovermusic.CheckedChanged, start_heure.ValueChanged, start_minute.ValueChanged, start_seconde.ValueChanged, start_milliseconde.ValueChanged, hook_heure.ValueChanged, hook_minute.ValueChanged, hook_seconde.ValueChanged, hook_milliseconde.ValueChanged, fin_heure.ValueChanged, fin_minute.ValueChanged, fin_seconde.ValueChanged, fin_milliseconde.ValueChanged, fic.TextChanged, cbCategories.SelectedIndexChanged
        If Loading = True Then
            Exit Sub
        End If
        Saved = False
    End Sub

End Class
