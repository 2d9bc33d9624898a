' Edits the streaming encoder settings held in Frm_Main.Data.Encodeurs, and starts or stops one
' broadcast for each row. Each setup lives in three places that share one index: the table row,
' the grid row and the slot in Frm_Main.broadcast. Adding, loading and deleting must keep all
' three aligned. Selecting a grid row copies its cells into the editors, and each editor's change
' handler writes its value back to both the selected grid cell and the table row. Starting a
' broadcast builds an encoder from the format fields and a SHOUTcast or ICEcast server from the
' connection fields, then wraps them in a BroadCast stored in the row's slot.
Imports Un4seen.Bass
Imports Un4seen.Bass.Misc
Public Class Frm_Diffusion
    ''' <summary>
    ''' Status images for grid cell 0: imgOn marks a row whose broadcast is connected, and imgOff
    ''' marks every other row.
    ''' </summary>
    Dim imgOff As Image = My.Resources.Diff_Off
    Dim imgOn As Image = My.Resources.Diff_On
    ''' <summary>
    ''' ligne and valeurs are shared by every method. Start_Encodeur keeps the selected row index in ligne,
    ''' while loops elsewhere use it as a counter.
    ''' </summary>
    Dim ligne As Integer, valeurs() As Object
    ''' <summary>
    ''' These hold the encoder and server most recently built by Start_Encodeur; the running
    ''' broadcast for each row is kept in Frm_Main.broadcast at that row's index.
    ''' </summary>
    Public serveur As IStreamingServer, encodeur As IBaseEncoder

#Region "Fonctions"
    ''' <summary>
    ''' Loads the selected grid row into the editor panels. Setting each control fires its change
    ''' handler, which writes the same value back to the grid cell and the table row, so the round
    ''' trip leaves the data unchanged. With no selected, filled row, both panels are locked.
    ''' </summary>
    Private Sub Change_Server()
        ' Sous Mono, la ligne ajoutée est sélectionnée avant d'être remplie : Maj_Encodeurs la recharge ensuite.
        If dgv_encodeurs.SelectedRows.Count > 0 AndAlso Not IsNothing(dgv_encodeurs.SelectedRows(0).Cells(1).Value) Then
            With dgv_encodeurs.SelectedRows(0)
                If .Cells(1).Value = "Shoutcast" Then
                    rb_shoutcast.Checked = True
                Else
                    rb_icecast.Checked = True
                End If
                txtAdresse.Text = .Cells(2).Value
                txtPort.Text = .Cells(3).Value
                txtMDP.Text = .Cells(4).Value
                txtMount.Text = .Cells(5).Value
                txtNom.Text = .Cells(6).Value
                txtGenre.Text = .Cells(7).Value
                txtWeb.Text = .Cells(8).Value
                cb_IsPublic.Checked = .Cells(9).Value
                txtIRC.Text = .Cells(10).Value
                txtICQ.Text = .Cells(11).Value
                txtAIM.Text = .Cells(12).Value
                cb_format.Text = .Cells(13).Value
                ' Cell 14 holds only the number, and the combo items carry a " kbps" suffix, so
                ' 128 becomes "128 kbps" to match an item. If no item matches, SelectedIndex stays
                ' -1 and Start_Encodeur refuses to start.
                cb_debit.Text = .Cells(14).Value & " kbps"
                cb_AutoReconnect.Checked = .Cells(15).Value
                nud_ardelay.Value = .Cells(16).Value
                txtTitleFormat1.Text = .Cells(17).Value
                txtTitleFormat2.Text = .Cells(18).Value
                ' Cell 19 stores a combo index rather than a frequency; stored values of 5 or
                ' above are shown as index 4. For example, 7 selects index 4, while 3 selects
                ' index 3.
                cbFreq.SelectedIndex = IIf(.Cells(19).Value >= 5, 4, .Cells(19).Value)
                If .Cells(20).Value = 0 Then
                    rbStereo.Checked = True
                Else
                    rbMono.Checked = True
                End If
                ' The button text and panel lock follow the row's broadcast, so settings of a
                ' connected stream cannot be edited until it is stopped.
                If Not IsNothing(Frm_Main.broadcast(dgv_encodeurs.SelectedRows(0).Index)) Then
                    If Frm_Main.broadcast(dgv_encodeurs.SelectedRows(0).Index).IsConnected = True Then
                        Me.Button4.Text = "Arrêter la diffusion"
                        Me.Panel1.Enabled = False
                        Me.Panel2.Enabled = False
                    Else
                        Me.Button4.Text = "Lancer la diffusion"
                        Me.Panel1.Enabled = True
                        Me.Panel2.Enabled = True
                    End If
                Else
                    Me.Button4.Text = "Lancer la diffusion"
                    Me.Panel1.Enabled = True
                    Me.Panel2.Enabled = True
                End If
            End With
        Else
            Me.Panel1.Enabled = False
            Me.Panel2.Enabled = False
        End If
    End Sub

    'MAJ Encodeurs
    Private Sub Add_Encodeur()
        ' Appends a default setup: Shoutcast at localhost port 8000, MP3 at 128, auto-reconnect
        ' off with delay 5, frequency index 1 and mode 0 (stereo). The table is then saved, and
        ' the grid is rebuilt so the new row appears.
        Frm_Main.Data.Encodeurs.AddEncodeursRow("Shoutcast", "localhost", 8000, _
                                                "changeme", "Votre radio", "Various", _
                                                "", "", True, "", "", "", _
                                                "MP3", 128, False, 5, _
                                                "{{ARTISTE}} - {{TITRE}}", _
                                                "A suivre : {{ARTISTE_SUIVANT}} - {{TITRE_SUIVANT}}", _
                                                1, 0)
        Save_Database()
        Maj_Encodeurs()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the table, one grid row for each table row in the same order, then
    ''' reloads the editors for whatever row is selected.
    ''' </summary>
    Private Sub Maj_Encodeurs()
        dgv_encodeurs.Rows.Clear()
        ' Resizes the broadcast array to one slot per table row while keeping existing BroadCast
        ' objects. With an empty table, the upper bound is -1, which gives an empty array.
        ReDim Preserve Frm_Main.broadcast(Frm_Main.Data.Encodeurs.Count - 1)
        For ligne = 0 To Frm_Main.Data.Encodeurs.Count - 1
            With Frm_Main.Data.Encodeurs(ligne)
                valeurs = CheckForDBNull(.ItemArray)
                ' Table index 13 is the bitrate (grid cell 14). A stored 0 is shown as 128, so the
                ' bitrate combo can find a matching item.
                If valeurs(13) = 0 Then valeurs(13) = 128
                ' Only a slot holding a connected BroadCast shows imgOn; an empty slot or a
                ' disconnected one shows imgOff.
                If Not IsNothing(Frm_Main.broadcast(ligne)) Then
                    If Frm_Main.broadcast(ligne).IsConnected = True Then
                        ' The grid's column order differs from the table's. Table columns 4 to 7
                        ' hold name, genre, web and mount, but grid cells 5 to 8 hold mount, name,
                        ' genre and web, so valeurs(7) is placed before valeurs(4). Every other cell
                        ' is the table index plus one, because cell 0 holds the status image.
                        dgv_encodeurs.Rows.Add(imgOn, valeurs(0), valeurs(1), valeurs(2), valeurs(3), valeurs(7), valeurs(4), valeurs(5), valeurs(6), valeurs(8), valeurs(9), valeurs(10), valeurs(11), valeurs(12), valeurs(13), valeurs(14), valeurs(15), valeurs(16), valeurs(17), valeurs(18), valeurs(19))
                    Else
                        dgv_encodeurs.Rows.Add(imgOff, valeurs(0), valeurs(1), valeurs(2), valeurs(3), valeurs(7), valeurs(4), valeurs(5), valeurs(6), valeurs(8), valeurs(9), valeurs(10), valeurs(11), valeurs(12), valeurs(13), valeurs(14), valeurs(15), valeurs(16), valeurs(17), valeurs(18), valeurs(19))
                    End If
                Else
                    dgv_encodeurs.Rows.Add(imgOff, valeurs(0), valeurs(1), valeurs(2), valeurs(3), valeurs(7), valeurs(4), valeurs(5), valeurs(6), valeurs(8), valeurs(9), valeurs(10), valeurs(11), valeurs(12), valeurs(13), valeurs(14), valeurs(15), valeurs(16), valeurs(17), valeurs(18), valeurs(19))
                End If
            End With
        Next ligne
        ' Clearing and refilling the grid may change the selection, so the editors are reloaded
        ' explicitly at the end.
        Change_Server()
    End Sub
    ''' <summary>
    ''' Copies every grid row back into the table row with the same index, using the grid's cell
    ''' order. It relies on the grid and the table having the same rows in the same order, as
    ''' Maj_Encodeurs builds them.
    ''' </summary>
    Private Sub Save_Encodeurs()
        'Sauvegarder l'intégralité des données dans la base
        For ligne = 0 To dgv_encodeurs.Rows.Count - 1
            With dgv_encodeurs.Rows(ligne)
                Frm_Main.Data.Encodeurs(ligne).Enc_ServType = .Cells(1).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServAdresse = .Cells(2).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServPort = .Cells(3).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServPass = .Cells(4).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServMount = .Cells(5).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServNom = .Cells(6).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServGenre = .Cells(7).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServWeb = .Cells(8).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServIsPublic = .Cells(9).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServIRC = .Cells(10).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServICQ = .Cells(11).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_ServAIM = .Cells(12).Value
                ' Cells 13 to 20 follow the table order shifted by one, so they map straight
                ' across, unlike cells 5 to 8 above.
                Frm_Main.Data.Encodeurs(ligne).Enc_Format = .Cells(13).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_Bitrate = .Cells(14).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_AutoReconnect = .Cells(15).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_AutoReconnectDelay = .Cells(16).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_TitleFormat1 = .Cells(17).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_TitleFormat2 = .Cells(18).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_Freq = .Cells(19).Value
                Frm_Main.Data.Encodeurs(ligne).Enc_Mode = .Cells(20).Value
            End With
            ' Lets the form keep handling window messages while many rows are copied.
            Application.DoEvents()
        Next ligne
        'On sauvegarde dans la base
        Save_Database()
    End Sub
    Private Sub Delete_Encodeur()
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            ' The index is captured before removal, because the selection moves to another row
            ' once this one is removed.
            Dim indexSupprime As Integer = dgv_encodeurs.SelectedRows(0).Index
            'Arretons si il est démarré
            If Not IsNothing(Frm_Main.broadcast(dgv_encodeurs.SelectedRows(0).Index)) AndAlso Frm_Main.broadcast(dgv_encodeurs.SelectedRows(0).Index).IsConnected = True Then Stop_Encodeur(dgv_encodeurs.SelectedRows(0).Index)
            ' La ligne de la grille part d'abord : la sélection qui passe à une autre ligne y écrit
            ' encore selon les index d'avant la suppression.
            dgv_encodeurs.Rows.Remove(dgv_encodeurs.SelectedRows(0))
            ' The table row at the captured index is removed. Grid and table rows share indices,
            ' so this is the same setup as the removed grid row.
            Frm_Main.Data.Encodeurs.RemoveEncodeursRow(Frm_Main.Data.Encodeurs(indexSupprime))
            ' Moves the broadcasts after the removed row down one slot so their indices still
            ' match the grid rows, whether a row is left selected or not. Example: with three rows,
            ' deleting row 0 leaves Rows.Count at 2, so slots 1 and 2 move to 0 and 1.
            For ligne = indexSupprime + 1 To dgv_encodeurs.Rows.Count
                Frm_Main.broadcast(ligne - 1) = Frm_Main.broadcast(ligne)
            Next
            ' Drops the last slot, which the loop above left as a duplicate. For example, a length
            ' of 3 becomes ReDim (1), a length of 2.
            ReDim Preserve Frm_Main.broadcast(Frm_Main.broadcast.Length - 2)
        End If
    End Sub
    'Démarrage de l'encodeur
    Private Sub Start_Encodeur()
        ' The checks run before anything is built: a format, a bitrate and a valid port are all
        ' required. Without a selected row, nothing happens.
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            If cb_format.SelectedIndex = -1 Or cb_debit.SelectedIndex = -1 Then Return
            ' The port must be a number from 1 to 65535; it is checked before the panels are locked.
            Dim port As Integer
            ' Checking the range here also lets CreateServer call Integer.Parse on txtPort.Text
            ' without failing. For example, "0" or "70000" is refused with a message.
            If Not Integer.TryParse(txtPort.Text, port) OrElse port < 1 OrElse port > 65535 Then
                MsgBox("Le port du serveur doit être un nombre de 1 à 65535.")
                Return
            End If
            ' The panels are locked before connecting, and DoEvents repaints them so the locked
            ' state shows while the connection is attempted.
            Me.Panel1.Enabled = False
            Me.Panel2.Enabled = False
            Application.DoEvents()
            ' CreateEncoder returns Nothing for a format text it does not recognise, and
            ' CreateServer returns Nothing when neither server type is checked; in either case the
            ' start stops here.
            encodeur = CreateEncoder(ChannelMix)
            If encodeur Is Nothing Then Return
            ' The encoder looks for its external tools in the Encodeurs folder beside the
            ' application.
            encodeur.EncoderDirectory = My.Application.Info.DirectoryPath & "\Encodeurs\"
            serveur = CreateServer(encodeur)
            If serveur Is Nothing Then Return
            ligne = dgv_encodeurs.SelectedRows(0).Index
            GC.Collect()
            Try
                ' Grows the array so that slot ligne exists when the row has no slot yet.
                If Frm_Main.broadcast.Length <= ligne Then ReDim Preserve Frm_Main.broadcast(ligne)
                ' A new BroadCast replaces whatever object the slot held before, so a previous
                ' stopped broadcast for this row is no longer referenced.
                Frm_Main.broadcast(ligne) = New BroadCast(serveur)
                With Frm_Main.broadcast(ligne)
                    .AutoReconnect = False
                    ' The numeric delay control sets the reconnect timeout.
                    .ReconnectTimeout = Convert.ToInt32(Me.nud_ardelay.Value)
                    'Starting Auto Connection
                    .AutoConnect()
                    'Testing the output for Not Connected
                    If .IsConnected = True Then
                        dgv_encodeurs.SelectedRows(0).Cells(0).Value = imgOn
                        Me.Button4.Text = "Arrêter la diffusion"
                    Else
                        MsgBox("Erreur générale : " & vbCrLf & Frm_Main.broadcast(ligne).Server.LastErrorMessage)
                        Panel1.Enabled = True
                        Panel2.Enabled = True
                    End If
                End With
            Catch ex As Exception
                Panel1.Enabled = True
                Panel2.Enabled = True
                ' The failure is told, and no title is sent for a broadcast that did not start.
                MsgBox("Erreur générale : " & vbCrLf & ex.Message)
                If Not IsNothing(Frm_Main.broadcast) Then
                    Frm_Main.broadcast(ligne).AutoReconnect = False
                End If
                Return
            End Try
            Try
                ' The first title sent is "Vous écoutez " followed by the trimmed station name,
                ' and the display state is then updated. Any error in either step is ignored by
                ' the empty Catch.
                Frm_Main.broadcast(ligne).UpdateTitle("Vous écoutez " & Me.txtNom.Text.Trim, Nothing)
                Frm_Main.MAJ_Diffusion(Frm_Main.DIFFUSION_STATE.DIFFUSION_TITLE_1, False)
            Catch
            End Try
        End If
    End Sub
    'Stop de l'encodeur
    Private Sub Stop_Encodeur(ByVal Index As Integer)
        ' Stops encoding, closes the server connection, and turns off auto-reconnect so the stream
        ' does not come back. The UI then returns to the editable, not-running state. Callers only
        ' call it for a slot that holds a connected BroadCast. Delete_Encodeur calls it before the
        ' grid row is removed, so Rows(Index) still exists.
        Frm_Main.broadcast(Index).StopEncoder()
        Frm_Main.broadcast(Index).Disconnect()
        Frm_Main.broadcast(Index).AutoReconnect = False
        dgv_encodeurs.Rows(Index).Cells(0).Value = imgOff
        Me.Panel1.Enabled = True
        Me.Panel2.Enabled = True
        Me.Button4.Text = "Lancer la diffusion"
        Frm_Main.MAJ_Diffusion(Frm_Main.DIFFUSION_STATE.DIFFUSION_TITLE_1, False)
    End Sub

    ''' <summary>
    ''' Builds an encoder for the given channel from the format combo text. Bitrate and sample rate
    ''' are the numbers before the first space of the selected item; for example, "128 kbps" gives
    ''' 128. Any text other than MP3, OGG or AAC+ returns Nothing.
    ''' </summary>
    Private Function CreateEncoder(ByVal Channel As Integer) As BaseEncoder
        Dim encMP3 As EncoderLAME
        Dim encOGG As EncoderOGG
        Dim encAAC As EncoderWinampAACplus
        If cb_format.Text = "MP3" Then
            encMP3 = New EncoderLAME(Channel)
            encMP3.LAME_Bitrate = Integer.Parse(cb_debit.SelectedItem.Substring(0, cb_debit.SelectedItem.IndexOf(" ")))
            encMP3.InputFile = Nothing
            encMP3.OutputFile = Nothing
            encMP3.LAME_TargetSampleRate = Integer.Parse(cbFreq.SelectedItem.Substring(0, cbFreq.SelectedItem.IndexOf(" ")))
            ' The quality value is passed to LAME as written.
            encMP3.LAME_Quality = 12
            Return encMP3
        ElseIf cb_format.Text = "OGG" Then
            encOGG = New EncoderOGG(Channel)
            encOGG.OGG_Bitrate = Integer.Parse(cb_debit.SelectedItem.Substring(0, cb_debit.SelectedItem.IndexOf(" ")))
            ' Downmix is on when stereo is not checked, so the OGG stream follows the mono choice.
            encOGG.OGG_Downmix = IIf(rbStereo.Checked = False, True, False)
            encOGG.OGG_TargetSampleRate = Integer.Parse(cbFreq.SelectedItem.Substring(0, cbFreq.SelectedItem.IndexOf(" ")))
            Return encOGG
        ElseIf cb_format.Text = "AAC+" Then
            ' The AAC+ encoder reads only the bitrate; it ignores the frequency and the mode.
            encAAC = New EncoderWinampAACplus(Channel)
            encAAC.InputFile = Nothing
            encAAC.OutputFile = Nothing
            encAAC.AACPlus_Bitrate = Integer.Parse(cb_debit.SelectedItem.Substring(0, cb_debit.SelectedItem.IndexOf(" ")))
            Return encAAC
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds the streaming server around the encoder from the connection fields, choosing the type
    ''' from the two radio buttons. SHOUTcast takes the IRC, ICQ and AIM fields but no mount point,
    ''' and ICEcast takes the mount point but not those three fields, matching which editors
    ''' TypeServer_Changed enables.
    ''' </summary>
    Private Function CreateServer(ByVal Encoder As BaseEncoder) As StreamingServer
        If rb_shoutcast.Checked = True Then
            Dim shout As SHOUTcast = New SHOUTcast(Encoder)
            With shout
                .ServerAddress = txtAdresse.Text
                .ServerPort = Integer.Parse(txtPort.Text)
                .Password = txtMDP.Text
                .PublicFlag = cb_IsPublic.Checked
                .StationName = txtNom.Text
                .Genre = txtGenre.Text
                .Url = txtWeb.Text
                .Aim = txtAIM.Text
                .Icq = txtICQ.Text
                .Irc = txtIRC.Text
            End With
            Return shout
        ElseIf rb_icecast.Checked = True Then
            Dim ice As ICEcast = New ICEcast(Encoder)
            With ice
                .ServerAddress = txtAdresse.Text
                .ServerPort = Integer.Parse(txtPort.Text)
                ' The ICEcast login name is always "source"; only the password comes from the
                ' form.
                .Username = "source"
                .Password = txtMDP.Text
                .MountPoint = txtMount.Text
                .PublicFlag = cb_IsPublic.Checked
                .StreamName = txtNom.Text
                .StreamGenre = txtGenre.Text
                .StreamUrl = txtWeb.Text
            End With
            Return ice
        End If
        Return Nothing
    End Function
#End Region

    ''' <summary>
    ''' The panels start locked until a row is selected. VerifyShoutIce runs before the grid is
    ''' filled so the rows show type names rather than stored codes.
    ''' </summary>
    Private Sub Frm_Diffusion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Panel1.Enabled = False
        Me.Panel2.Enabled = False
        VerifyShoutIce()
        Maj_Encodeurs()
    End Sub

    ''' <summary>
    ''' Writes every grid row back into the table and saves it whenever the form closes.
    ''' </summary>
    Private Sub Frm_Diffusion_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Save_Encodeurs()
    End Sub
    Private Sub Frm_Diffusion_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Hides the help tooltip shown against Label19 so it does not stay behind at the old
        ' position after the form moves.
        If ToolTip.Active Then
            ToolTip.Hide(Label19)
        End If
    End Sub

    ''' <summary>
    ''' Rewrites stored server types into names: "0" becomes "Shoutcast" and any other value becomes
    ''' "Icecast". It returns at the first row that already holds either name, leaving the rows
    ''' after it as they are.
    ''' </summary>
    Private Sub VerifyShoutIce()
        For ligne = 0 To Frm_Main.Data.Encodeurs.Count - 1
            With Frm_Main.Data.Encodeurs(ligne)
                If .Enc_ServType = "Shoutcast" Or .Enc_ServType = "Icecast" Then Return
                If .Enc_ServType = "0" Then
                    .Enc_ServType = "Shoutcast"
                Else
                    .Enc_ServType = "Icecast"
                End If
            End With
        Next ligne
    End Sub

    ''' <summary>
    ''' Each selection change reloads the editors from the newly selected row.
    ''' </summary>
    Private Sub dgv_encodeurs_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_encodeurs.SelectionChanged
        Change_Server()
    End Sub
    'MAJ Encodeurs
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Add_Encodeur()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Delete_Encodeur()
    End Sub
    'Afficher un petit tooltip pour expliquer les balises
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ToolTip.ToolTipTitle = "Aide de My Radiomatisme"
        ToolTip.ToolTipIcon = ToolTipIcon.Info
        ' The tag list shown between the two sentences comes from Frm_Main.AIDE_DIFFTAGS.
        ToolTip.Show("Le titre en diffusion peut être ""taggé"" avec les informations du titre." & vbCrLf & _
                     Frm_Main.AIDE_DIFFTAGS & _
                     "Cliquez sur ce message pour le masquer.", Me.Label19)
    End Sub
    ''' <summary>
    ''' Toggles the selected row's broadcast: it stops when the slot holds a connected BroadCast and
    ''' starts otherwise. With no selection, Start_Encodeur is called but does nothing.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            If Not IsNothing(Frm_Main.broadcast(dgv_encodeurs.SelectedRows(0).Index)) Then
                If Frm_Main.broadcast(dgv_encodeurs.SelectedRows(0).Index).IsConnected = False Then
                    Call Start_Encodeur()
                Else : Call Stop_Encodeur(dgv_encodeurs.SelectedRows(0).Index)
                End If
            Else : Call Start_Encodeur()
            End If
        Else : Call Start_Encodeur()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Closing goes through FormClosing, which saves all settings.
        Me.Close()
    End Sub
    'Afficher un petit tooltip pour expliquer les deux champs de texte
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ToolTip.ToolTipTitle = "Aide de My Radiomatisme"
        ToolTip.ToolTipIcon = ToolTipIcon.Info
        ' The help text explains the two title message fields.
        ToolTip.Show("Selon les règles imposées par les sociétés de protection des droits d'auteurs, il se peut que vous" & vbCrLf & _
                     "soyez contraint de modifier toutes les 30 secondes le message de diffusion." & vbCrLf & _
                     "C'est ce que cette fonction vous permet de faire, en affichant le message 1 et le message 2" & vbCrLf & _
                     "à 20 secondes d'intervale." & vbCrLf & vbCrLf & _
                     "Si vous ne souhaitez pas activer cette fonction, laissez le champ du message 2 vide." & vbCrLf & vbCrLf & _
                     "Cliquez sur ce message pour le masquer.", Me.Label19)
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, so one click runs it twice. Each run reads
    ''' rb_shoutcast.Checked, so both runs write the same type and set the same enabled fields.
    ''' </summary>
    Private Sub TypeServer_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_shoutcast.CheckedChanged, rb_icecast.CheckedChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            If rb_shoutcast.Checked = True Then
                dgv_encodeurs.SelectedRows(0).Cells(1).Value = "Shoutcast"
                Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServType = "Shoutcast"
                Me.txtMount.Enabled = False
                Me.txtIRC.Enabled = True
                Me.txtICQ.Enabled = True
                Me.txtAIM.Enabled = True
            Else
                dgv_encodeurs.SelectedRows(0).Cells(1).Value = "Icecast"
                Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServType = "Icecast"
                Me.txtMount.Enabled = True
                Me.txtIRC.Enabled = False
                Me.txtICQ.Enabled = False
                Me.txtAIM.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each editor below writes its value to the selected grid cell and to the table row with the
    ''' same index. This keeps the grid current for Save_Encodeurs and keeps the table current for
    ''' Save_Database.
    ''' </summary>
    Private Sub txtAdresse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAdresse.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(2).Value = txtAdresse.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServAdresse = txtAdresse.Text
        End If
    End Sub

    ''' <summary>
    ''' Accepts digits and control characters such as Backspace and blocks every other key. The text
    ''' can still become non-numeric through paste, which txtPort_TextChanged and Start_Encodeur
    ''' handle.
    ''' </summary>
    Private Sub txtPort_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPort.KeyPress
        Select Case e.KeyChar
            Case "0"c To "9"c : e.Handled = False
            Case Else
                If Char.IsControl(e.KeyChar) Then
                    e.Handled = False
                Else : e.Handled = True
                End If
        End Select
    End Sub
    Private Sub txtPort_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPort.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            ' The grid keeps the raw text, while the table gets a number.
            dgv_encodeurs.SelectedRows(0).Cells(3).Value = txtPort.Text
            If Not Integer.TryParse(txtPort.Text, Nothing) Then
                ' An empty port, or pasted text that is not a number, is stored as 0.
                Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServPort = 0
            Else : Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServPort = Int(txtPort.Text)
            End If
        End If
    End Sub

    Private Sub txtMDP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMDP.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(4).Value = txtMDP.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServPass = txtMDP.Text
        End If
    End Sub

    Private Sub txtMount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMount.TextChanged
        ' Keeps the mount point in the form "/name". A missing leading slash is added and a
        ' trailing one is removed. For example, "radio/" becomes "/radio/" and then "/radio".
        ' Setting Text inside this handler fires it again, so each fix runs through the same
        ' checks. Empty text becomes "/" with the caret placed after the slash.
        If Not txtMount.Text.StartsWith("/") Then
            txtMount.Text = "/" & txtMount.Text
            txtMount.Select(txtMount.Text.Length - 1, 0)
        End If
        If txtMount.Text.Length > 1 Then
            If txtMount.Text.EndsWith("/") Then
                txtMount.Text = txtMount.Text.Substring(0, txtMount.Text.Length - 1)
            End If
        Else : txtMount.Select(1, 0)
        End If

        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(5).Value = txtMount.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServMount = txtMount.Text
        End If


    End Sub

    Private Sub txtNom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNom.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(6).Value = txtNom.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServNom = txtNom.Text
        End If
    End Sub

    Private Sub txtGenre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGenre.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(7).Value = txtGenre.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServGenre = txtGenre.Text
        End If
    End Sub

    Private Sub txtWeb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWeb.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(8).Value = txtWeb.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServWeb = txtWeb.Text
        End If
    End Sub

    Private Sub cb_IsPublic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_IsPublic.CheckedChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(9).Value = cb_IsPublic.Checked
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServIsPublic = cb_IsPublic.Checked
        End If
    End Sub

    Private Sub txtIRC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIRC.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(10).Value = txtIRC.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServIRC = txtIRC.Text
        End If
    End Sub

    Private Sub txtICQ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtICQ.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(11).Value = txtICQ.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServICQ = txtICQ.Text
        End If
    End Sub

    Private Sub txtAIM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAIM.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(12).Value = txtAIM.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_ServAIM = txtAIM.Text
        End If
    End Sub

    Private Sub cb_format_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_format.SelectedIndexChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            ' The grid and the table store the item text itself.
            dgv_encodeurs.SelectedRows(0).Cells(13).Value = cb_format.Items(cb_format.SelectedIndex)
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_Format = cb_format.Items(cb_format.SelectedIndex)
        End If
        ' The frequency combo is disabled for the third format item. CreateEncoder reads it only
        ' for MP3 and OGG.
        cbFreq.Enabled = sender.SelectedIndex <> 2
    End Sub

    Private Sub cb_debit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_debit.SelectedIndexChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            ' Only the number is stored; for example, "128 kbps" gives 128. Change_Server adds the
            ' suffix back when it loads the row.
            dgv_encodeurs.SelectedRows(0).Cells(14).Value = Integer.Parse(cb_debit.SelectedItem.Substring(0, cb_debit.SelectedItem.IndexOf(" ")))
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_Bitrate = Integer.Parse(cb_debit.SelectedItem.Substring(0, cb_debit.SelectedItem.IndexOf(" ")))
        End If
    End Sub

    Private Sub cb_AutoReconnect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_AutoReconnect.CheckedChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(15).Value = cb_AutoReconnect.Checked
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_AutoReconnect = cb_AutoReconnect.Checked
        End If
    End Sub

    Private Sub nud_ardelay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_ardelay.ValueChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            ' The grid keeps the decimal from the control, while the table gets it converted to a
            ' 16-bit integer.
            dgv_encodeurs.SelectedRows(0).Cells(16).Value = Me.nud_ardelay.Value
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_AutoReconnectDelay = Convert.ToInt16(nud_ardelay.Value)
        End If
    End Sub
    ''' <summary>
    ''' The two title templates may contain the tags listed by the Button3 tooltip.
    ''' </summary>
    Private Sub txtTitleFormat1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTitleFormat1.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(17).Value = txtTitleFormat1.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_TitleFormat1 = txtTitleFormat1.Text
        End If
    End Sub

    Private Sub txtTitleFormat2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTitleFormat2.TextChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            dgv_encodeurs.SelectedRows(0).Cells(18).Value = txtTitleFormat2.Text
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_TitleFormat2 = txtTitleFormat2.Text
        End If
    End Sub

    ''' <summary>
    ''' Only rbMono's change is handled, and its Checked state alone decides the value written.
    ''' </summary>
    Private Sub rbMono_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMono.CheckedChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            ' 0 pour stéréo, 1 pour mono, comme Change_Server le relit.
            dgv_encodeurs.SelectedRows(0).Cells(20).Value = IIf(rbMono.Checked, 1, 0)
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_Mode = IIf(rbMono.Checked, 1, 0)
        End If
    End Sub

    Private Sub cbFreq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFreq.SelectedIndexChanged
        If dgv_encodeurs.SelectedRows.Count > 0 Then
            ' The combo index is stored rather than the frequency. Change_Server selects it again,
            ' showing 5 or above as index 4.
            dgv_encodeurs.SelectedRows(0).Cells(19).Value = cbFreq.SelectedIndex
            Frm_Main.Data.Encodeurs(dgv_encodeurs.SelectedRows(0).Index).Enc_Freq = cbFreq.SelectedIndex
        End If
    End Sub
End Class
