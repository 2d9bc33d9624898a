' Runs the main window's cart player, its start-up and shut-down, its option buttons and its help
' menu. Frm_Main_Load does the work in order: Init_Config loads the database and copies the config
' row into the controls, then Init_Bass opens the audio device, then the carts, day names,
' encoders, playlist and rules are loaded, and finally the timers and level meters start.
' Frm_Main_FormClosing goes the other way: it copies the controls and the playlist grid back into
' Data and saves the database. The carts share the CartFiles and Cartouches arrays, indexed 0 to
' 11.
#Region "Imports"

Imports System.IO

Imports Un4seen.Bass
Imports Un4seen.Bass.AddOn.Tags
Imports Un4seen.Bass.AddOn.Mix
Imports Un4seen.Bass.Misc

#End Region

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region "Cartouches"

    ''' <summary>
    ''' The cart index comes from the button's name through late binding: "PlayCart12" becomes "12",
    ''' which is converted to a number, and minus 1 gives index 11.
    ''' </summary>
    Private Sub LireCart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayCart12.Click, PlayCart11.Click, PlayCart10.Click, PlayCart9.Click, PlayCart8.Click, PlayCart7.Click, PlayCart6.Click, PlayCart5.Click, PlayCart4.Click, PlayCart3.Click, PlayCart2.Click, PlayCart1.Click
        Play_Cart(sender.Name.Replace("PlayCart", "") - 1)
    End Sub
    ''' <summary>
    ''' Nothing as the file makes Load_CartFile choose the file itself. The index is taken from the
    ''' name as in LireCart_Click.
    ''' </summary>
    Private Sub ChargerCart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCart12.Click, LoadCart11.Click, LoadCart10.Click, LoadCart9.Click, LoadCart8.Click, LoadCart7.Click, LoadCart6.Click, LoadCart5.Click, LoadCart4.Click, LoadCart3.Click, LoadCart2.Click, LoadCart1.Click
        Load_CartFile(sender.Name.Replace("LoadCart", "") - 1, Nothing, False)
    End Sub
    ''' <summary>
    ''' True is passed here, and Play_Cart passes False when it stops a playing cart.
    ''' </summary>
    Private Sub ViderCart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViderCart12.Click, ViderCart11.Click, ViderCart10.Click, ViderCart9.Click, ViderCart8.Click, ViderCart7.Click, ViderCart6.Click, ViderCart5.Click, ViderCart4.Click, ViderCart3.Click, ViderCart2.Click, ViderCart1.Click
        Clear_Cart(sender.Name.Replace("ViderCart", "") - 1, True)
    End Sub

    ''' <summary>
    ''' Works as a toggle: a cart that is playing is stopped by Clear_Cart. Otherwise its file is
    ''' opened again as a decode stream and the handle is given to AddChannel. An empty slot does
    ''' nothing.
    ''' </summary>
    Private Sub Play_Cart(ByVal Cartouche As Integer)

        ' Cartouches(Cartouche) holds the stream handle from the last launch, so this asks BASS
        ' whether that stream is still playing.
        If Bass.BASS_ChannelIsActive(Cartouches(Cartouche)) = BASSActive.BASS_ACTIVE_PLAYING Then
            Clear_Cart(Cartouche, False)
        Else
            If CartFiles(Cartouche) <> Nothing Then
                ' A new stream is created at each launch, which replaces the handle stored for
                ' this cart.
                Cartouches(Cartouche) = Load_File(CartFiles(Cartouche), BASSFlag.BASS_STREAM_DECODE)
                If Bass.BASS_ChannelIsActive(Cartouches(Cartouche)) = BASSActive.BASS_ACTIVE_PLAYING Then
                    TableLayoutPanel3.Controls("Cartouche" & Cartouche + 1).BackColor = Color.LightGreen
                End If
                AddChannel(Cartouches(Cartouche))
            End If
        End If

    End Sub

    Private Sub Cartouches_Drag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Temps_Cart1.DragEnter, Temps_Cart2.DragEnter, Temps_Cart3.DragEnter, Temps_Cart4.DragEnter, Temps_Cart5.DragEnter, Temps_Cart6.DragEnter, Temps_Cart7.DragEnter, Temps_Cart8.DragEnter, Temps_Cart9.DragEnter, Temps_Cart10.DragEnter, Temps_Cart11.DragEnter, Temps_Cart12.DragEnter, Titre_Cart1.DragEnter, Titre_Cart2.DragEnter, Titre_Cart3.DragEnter, Titre_Cart4.DragEnter, Titre_Cart5.DragEnter, Titre_Cart6.DragEnter, Titre_Cart7.DragEnter, Titre_Cart8.DragEnter, Titre_Cart9.DragEnter, Titre_Cart10.DragEnter, Titre_Cart11.DragEnter, Titre_Cart12.DragEnter
        ' Only file drops are accepted, and only the first dropped file's extension is checked. It
        ' is lower-cased before the lookup in extensions, which Frm_Main_Load fills last.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim fichiers As String() = e.Data.GetData(DataFormats.FileDrop)
            If extensions.Contains(Path.GetExtension(fichiers(0).ToLower)) Then
                e.Effect = DragDropEffects.Copy
            Else
                e.Effect = DragDropEffects.None
            End If
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
    Private Sub Cartouches_Drop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Temps_Cart1.DragDrop, Temps_Cart2.DragDrop, Temps_Cart3.DragDrop, Temps_Cart4.DragDrop, Temps_Cart5.DragDrop, Temps_Cart6.DragDrop, Temps_Cart7.DragDrop, Temps_Cart8.DragDrop, Temps_Cart9.DragDrop, Temps_Cart10.DragDrop, Temps_Cart11.DragDrop, Temps_Cart12.DragDrop, Titre_Cart1.DragDrop, Titre_Cart2.DragDrop, Titre_Cart3.DragDrop, Titre_Cart4.DragDrop, Titre_Cart5.DragDrop, Titre_Cart6.DragDrop, Titre_Cart7.DragDrop, Titre_Cart8.DragDrop, Titre_Cart9.DragDrop, Titre_Cart10.DragDrop, Titre_Cart11.DragDrop, Titre_Cart12.DragDrop

        ' Get_NumCart turns the label's name into the cart index that Load_CartFile expects. Only
        ' the first dropped file is loaded.
        numCart = Get_NumCart(sender.Name)
        fichiersCartDeposes = e.Data.GetData(DataFormats.FileDrop)
        Load_CartFile(numCart, fichiersCartDeposes(0), False)

    End Sub
    ''' <summary>
    ''' The status text tells the user that the left button starts or stops the cart and any other
    ''' button loads a file into it.
    ''' </summary>
    Private Sub Cartouches_Click(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Temps_Cart1.MouseDown, Temps_Cart2.MouseDown, Temps_Cart3.MouseDown, Temps_Cart4.MouseDown, Temps_Cart5.MouseDown, Temps_Cart6.MouseDown, Temps_Cart7.MouseDown, Temps_Cart8.MouseDown, Temps_Cart9.MouseDown, Temps_Cart10.MouseDown, Temps_Cart11.MouseDown, Temps_Cart12.MouseDown, Titre_Cart1.MouseDown, Titre_Cart2.MouseDown, Titre_Cart3.MouseDown, Titre_Cart4.MouseDown, Titre_Cart5.MouseDown, Titre_Cart6.MouseDown, Titre_Cart7.MouseDown, Titre_Cart8.MouseDown, Titre_Cart9.MouseDown, Titre_Cart10.MouseDown, Titre_Cart11.MouseDown, Titre_Cart12.MouseDown

        numCart = Get_NumCart(sender.Name)

        If e.Button = Windows.Forms.MouseButtons.Left Then
            Play_Cart(numCart)
        Else
            Load_CartFile(numCart, Nothing, False)
        End If
    End Sub

    ''' <summary>
    ''' Adds one line per played title to a log file for each day. The line holds the time, cells 0
    ''' and 1 of the current row, and cell 11 in brackets.
    ''' </summary>
    Private Sub LogCurrentFile()
        ' Any error, such as a missing folder or file, skips that statement, so a failed write
        ' drops the line without notice.
        On Error Resume Next

        If Data.Config(0).Log_isActive = True Then

            ' A backslash is added only when the folder lacks one. The name is day-month-year,
            ' with day and month padded to two digits.
            If Data.Config(0).Log_Directory.EndsWith("\") Then
                fichlog = Data.Config(0).Log_Directory & Format(DateTime.Today.Day, "00") & "-" & Format(DateTime.Today.Month, "00") & "-" & DateTime.Today.Year & ".txt"
            Else
                fichlog = Data.Config(0).Log_Directory & "\" & Format(DateTime.Today.Day, "00") & "-" & Format(DateTime.Today.Month, "00") & "-" & DateTime.Today.Year & ".txt"
            End If

            ' The path is built even when the folder is empty, but nothing is written in that
            ' case.
            If Data.Config(0).Log_Directory <> "" Then
                File.AppendAllText(fichlog, Format(DateTime.Now.Hour, "00") & ":" & Format(DateTime.Now.Minute, "00") & ":" & Format(DateTime.Now.Second, "00") & "     =>      " & Me.currentRow(Me.currentChannel).Cells(0).Value & " - " & Me.currentRow(Me.currentChannel).Cells(1).Value & " (" & Me.currentRow(Me.currentChannel).Cells(11).Value & ")" & vbNewLine)
            End If
        End If
    End Sub

#End Region

#Region "Frm_Main_x Events"

    Private Sub Frm_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Lets the timers and audio callbacks set control properties from other threads without
        ' raising an exception.
        Control.CheckForIllegalCrossThreadCalls = False

        ' The main window stays hidden while the start-up form shows the progress of each Init
        ' step.
        Me.Hide()
        Frm_Initialisation.Show()

        ' Silent check: the status-bar notice and its separator are shown only when a newer
        ' version was found.
        LabelTSSMAJ.Visible = Verify_MAJ(True)
        ToolStripStatusLabel3.Visible = LabelTSSMAJ.Visible
        LabelTSSMAJ.Text = "Une nouvelle version est disponible (" & next_ver & ")"

        ' Must run before Init_Bass, which reads Conf_Soundcard from the config row that this
        ' loads.
        Init_Config()

        ' Init_Bass returns Nothing on success and the error message on failure. On failure, Yes
        ' restarts the application and any other answer ends it.
        Static err_mbox As String = Init_Bass()

        If err_mbox <> Nothing Then
            Frm_DialogRebootQuit.Message = err_mbox
            If Frm_DialogRebootQuit.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                Application.Restart()
                Exit Sub
            Else
                End
            End If
        End If

        If Directory.Exists(My.Application.Info.DirectoryPath & "\Database Save") = False Then
            Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Database Save")
        End If

        ' The date string is in the culture's short format, and its slashes become dashes so it
        ' can be used in a file name. There is one backup per day, and the latest start of the day
        ' replaces it.
        Static orDate As String = DateTime.Now.Date
        If File.Exists(My.Application.Info.DirectoryPath & "\Database Save\Database_" & orDate.Replace("/", "-") & ".mrm") = True Then _
            File.Delete(My.Application.Info.DirectoryPath & "\Database Save\Database_" & orDate.Replace("/", "-") & ".mrm")

        Try
            ' A failed copy, for example when no database exists yet, is ignored and start-up goes
            ' on.
            File.Copy(My.Application.Info.DirectoryPath & "\Database\Database.mrm", My.Application.Info.DirectoryPath & "\Database Save\Database_" & orDate.Replace("/", "-") & ".mrm")
        Catch : End Try

        ' Eleven line feeds make twelve empty lines, one for each cart.
        If Data.Config(0).Cartouches_Liste = Nothing Then
            Data.Config(0).Cartouches_Liste = vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf
        End If

        Load_Cartouches(Data.Config(0).Cartouches_Liste)

        ' Sous Mono, une fenêtre montrée réduite depuis son Load attend sans fin d'être affichée.
        If Type.GetType("Mono.Runtime") Is Nothing Then WindowState = FormWindowState.Minimized
        Me.Show()

        ' Fills NumToDay and NumToMonth, which Label_Day reads below.
        Init_Jours()

        Verify_Encodeurs()

        Loading_Playlist()
        Loading_Rules(Data.Config(0).Conf_Rule)

        Timer_Rotation.Start()
        Timer_Events.Start()
        Timer_Publicite.Start()
        Timer_InfosDiffusion.Start()
        Timer_Position.Start()
        Timer_Cartouche.Start()
        Timer_Enchaine.Start()
        Timer_MAJ.Start()
        Timer_BDDSecurity.Start()

        TimerFree.Interval = 1000
        TimerFree.Start()
        TimerSecurity.Interval = 1000
        TimerSecurity.Start()

        ' Peak meters on ChanAud and on ChannelMix refresh every 0.05 s. A gain of 1.0 leaves the
        ' level as it is.
        _plmAud = New DSP_PeakLevelMeter(ChanAud, 0) With {.CalcRMS = False, .UpdateTime = 0.05F}
        _plmAud.Start()

        _gainAud = New DSP_Gain(ChanAud, 0) With {.Gain = 1.0}
        _gainAud.Start()

        _plmOut = New DSP_PeakLevelMeter(ChannelMix, 0) With {.CalcRMS = False, .UpdateTime = 0.05F}
        _plmOut.Start()

        Label_Day.Text = NumToDay(DateTime.Now.DayOfWeek) & " " & DateTime.Now.Day
        ' The French ordinal applies only to the first day of the month, which reads "Lundi 1er
        ' Janvier" followed by the year.
        If DateTime.Now.Day = 1 Then Label_Day.Text &= "er"
        Label_Day.Text &= " " & NumToMonth(DateTime.Now.Month) & " " & DateTime.Now.Year

        ' Clears the start-up flag only once everything above has been loaded.
        isLoading = False
        lbl_statut.Text = "Cartoucheur : clic droit pour charger un fichier ; clic gauche pour lancer/stopper la cartouche"

        WindowState = FormWindowState.Normal
        GC.Collect()
        Frm_Initialisation.Close()
        Me.Show()

        ' Drag-and-drop on the carts checks the dropped file against this list of extensions.
        extensions = MRM_Lib.Get_Filter

    End Sub

    Private Sub Frm_Main_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any error during shutdown skips that statement, so the database save at the end is still
        ' tried.
        On Error Resume Next

        ' When called without event args, the shutdown goes ahead with no prompt.
        If e IsNot Nothing Then
            ' The prompt comes while either channel plays, unless mustStop is set.
            If _
            mustStop = False And _
            (Bass.BASS_ChannelIsActive(Channels(0)) = BASSActive.BASS_ACTIVE_PLAYING Or _
            Bass.BASS_ChannelIsActive(Channels(1)) = BASSActive.BASS_ACTIVE_PLAYING) _
            Then
                If MessageBox.Show("Attention !" & vbNewLine & vbNewLine & "My Radiomatisme est en train de diffuser." & vbNewLine & "Si vous fermez le logiciel maintenant, la diffusion sera interrompue." & vbNewLine & vbNewLine & "Voulez-vous vraiment quitter ?", "Fermeture de My Radiomatisme", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        End If

        Timer_Position.Stop()
        Timer_Events.Stop()
        Timer_Enchaine.Stop()
        Timer_Rotation.Stop()
        Timer_InfosDiffusion.Stop()
        Timer_Position.Stop()

        ' Playback is stopped before the two streams and BASS itself are freed.
        Me.Stopper_Lecture(0)

        Bass.BASS_StreamFree(Channels(0))
        Bass.BASS_StreamFree(Channels(1))
        Bass.BASS_Free()

        'Set Vars to not in wait
        For i101 = 0 To Data.Evenements.Count - 1
            ' Saved events no longer carry a waiting state into the next start.
            Data.Evenements(i101).Evt_InWait = False
        Next

        'Re-Write table from datagridview
        For i101 = 0 To playlist.Rows.Count - 1

            With playlist.Rows(i101)
                ' Loading_Playlist empties Data.Playlist after filling the grid, so this writes
                ' the grid's twelve columns back into the table that gets saved.
                Data.Playlist.AddPlaylistRow(.Cells(0).Value, .Cells(1).Value, .Cells(2).Value, .Cells(3).Value, .Cells(4).Value, .Cells(5).Value, .Cells(6).Value, .Cells(7).Value, .Cells(8).Value, .Cells(9).Value, .Cells(10).Value, .Cells(11).Value)
            End With

        Next

        With Data.Config(0)
            .Aud_Loop = cb_loop.Checked
            .Aud_Mute = cb_MuteOut.Checked
            .Aud_Vol = VolBar.Value
            .Mic_Vol = Frm_Mic.MicBar.Value
            .Mic_Gain = Frm_Mic.tb_gain_mic.Value
            .Conf_FadeOut = Nud_FadeTime.Value
            .Conf_FilesInPl = nud_NumFilesPl.Value
            .DAMP_Actived = cb_DAMP.Checked
            ' Reverses Init_Bass: list entry 0, "Carte son par défaut", is stored as -1, and entry
            ' n is stored as device n-1.
            .Conf_Soundcard = cb_soundcards.SelectedIndex - 1
            .Conf_Rule = lbl_rot_rules.Text
            .Log_Directory = txtLogDirectory.Text.Trim
            .Log_isActive = cbLogFiles.Checked

            .Cartouches_Liste = ""
            ' Each of the twelve paths is followed by a line feed, so an empty cart saves as an
            ' empty line. Load_Cartouches reads back only the first twelve lines.
            For t = 0 To 11
                .Cartouches_Liste &= CartFiles(t) & vbLf
            Next
        End With

        MRM_Database.Save_Database()

    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        'La fermeture passe par Frm_Main_FormClosing (question si diffusion, sauvegardes)
        Me.Close()
    End Sub

#End Region

#Region "Options : journal, export et FTP"

    ''' <summary>
    ''' The dialog opens on the folder already typed in. A cancel keeps it.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        'Dossier des fichiers journaliers des titres diffusés
        fbd = New FolderBrowserDialog()
        fbd.Description = "Sélectionnez le dossier d'enregistrement des fichiers diffusés"
        fbd.SelectedPath = txtLogDirectory.Text
        If fbd.ShowDialog = DialogResult.OK Then
            txtLogDirectory.Text = fbd.SelectedPath
        End If
        fbd.Dispose()
        fbd = Nothing
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        'Fichier réécrit à chaque titre (txtExportDirectory en garde le chemin complet)
        Dim sfd As New SaveFileDialog
        sfd.Title = "Fichier d'export du titre en diffusion"
        sfd.Filter = "Fichiers texte (*.txt)|*.txt|Tous les fichiers (*.*)|*.*"
        ' No overwrite prompt, since the export file is meant to be rewritten.
        sfd.OverwritePrompt = False
        sfd.FileName = txtExportDirectory.Text
        If sfd.ShowDialog = DialogResult.OK Then
            txtExportDirectory.Text = sfd.FileName
        End If
        sfd.Dispose()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Shown from the playlist's top left corner: Mono keeps no tip on screen, and the Options tab lies at the
        ' right edge of the window.
        ToolTip.ToolTipTitle = "Aide de My Radiomatisme"
        ToolTip.ToolTipIcon = ToolTipIcon.Info
        ToolTip.Show("A chaque changement de titre, le fichier de destination est réécrit avec la syntaxe de remplacement." & vbCrLf & _
                     AIDE_DIFFTAGS & _
                     "Exemple : {{ARTISTE}} - {{TITRE}}" & vbCrLf & vbCrLf & _
                     "Cliquez sur ce message pour le masquer.", playlist, 0, 0)
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        'Serveur FTP où le fichier d'export est envoyé (lu par ExportToFile et FtpUpload)
        Dim serveur As String = InputBox("Serveur FTP (ex. : ftp.monsite.fr:21) :", "Configuration FTP", Data.Config(0).FTP_Serveur).Trim
        ' InputBox gives "" on cancel: the FTP settings are then left as they were.
        If serveur = "" Then Exit Sub
        Dim utilisateur As String = InputBox("Nom d'utilisateur FTP :", "Configuration FTP", Data.Config(0).FTP_User).Trim
        ' The password is not trimmed, so any spaces stay part of it.
        Dim motdepasse As String = InputBox("Mot de passe FTP :", "Configuration FTP", Data.Config(0).FTP_Pass)
        Dim dossier As String = InputBox("Dossier sur le serveur (ex. : /www/) :", "Configuration FTP", Data.Config(0).FTP_Directory).Trim
        ' FtpUpload joins server, folder and file name as they stand, so the folder starts and ends with "/".
        If Not dossier.StartsWith("/") Then dossier = "/" & dossier
        If Not dossier.EndsWith("/") Then dossier &= "/"
        With Data.Config(0)
            .FTP_Serveur = serveur
            .FTP_User = utilisateur
            .FTP_Pass = motdepasse
            .FTP_Directory = dossier
        End With
        ' The current title is exported again at once, with the new settings.
        ExportToFile()
    End Sub

#End Region

#Region "Menu Aide"

    Private Sub AideÀLutilisationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AideÀLutilisationToolStripMenuItem.Click
        MRM_Lib.Ouvrir_Page("http://forum.example/forum/")
    End Sub

    Private Sub SiteDeMyRadiomatismeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteDeMyRadiomatismeToolStripMenuItem.Click
        MRM_Lib.Ouvrir_Page("http://downloads.example/")
    End Sub

    Private Sub VérifierLesMisesÀJourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VérifierLesMisesÀJourToolStripMenuItem.Click
        ' Not silent, so a message box reports a new version, the current version, or a failed
        ' check.
        LabelTSSMAJ.Visible = Verify_MAJ(False)
        ToolStripStatusLabel3.Visible = LabelTSSMAJ.Visible
        LabelTSSMAJ.Text = "Une nouvelle version est disponible (" & next_ver & ")"
    End Sub

    Private Sub AProposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AProposToolStripMenuItem.Click
        MessageBox.Show("My Radiomatisme" & vbNewLine & "Version " & My.Application.Info.Version.ToString & vbNewLine & vbNewLine & My.Application.Info.Description, "A propos de My Radiomatisme", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

#Region "Initialisations"

    ''' <summary>
    ''' DayOfWeek counts from Sunday as 0. Months are filled from index 1, so they match
    ''' DateTime.Month, and slot 0 is left unused.
    ''' </summary>
    Private Sub Init_Jours()

        NumToDay(0) = "Dimanche"
        NumToDay(1) = "Lundi"
        NumToDay(2) = "Mardi"
        NumToDay(3) = "Mercredi"
        NumToDay(4) = "Jeudi"
        NumToDay(5) = "Vendredi"
        NumToDay(6) = "Samedi"
        NumToMonth(1) = "Janvier"
        NumToMonth(2) = "Février"
        NumToMonth(3) = "Mars"
        NumToMonth(4) = "Avril"
        NumToMonth(5) = "Mai"
        NumToMonth(6) = "Juin"
        NumToMonth(7) = "Juillet"
        NumToMonth(8) = "Août"
        NumToMonth(9) = "Septembre"
        NumToMonth(10) = "Octobre"
        NumToMonth(11) = "Novembre"
        NumToMonth(12) = "Décembre"

    End Sub

    ''' <summary>
    ''' Has no Return on success, so it yields Nothing there, which Frm_Main_Load takes to mean no
    ''' error.
    ''' </summary>
    Private Function Init_Bass()

        Try
            Frm_Initialisation.lblState.Text = "Chargement de la librairie audio..."
            Frm_Initialisation.pbProgress.Value = 0
            Application.DoEvents()

            BassNet.Registration("radio.user@mail.example", "BASS_REGISTRATION_KEY")

            Dim SoundCardToUse As Integer = Data.Config(0).Conf_Soundcard
            ' Values below -1 are replaced by device 1. -1 asks BASS for the default device.
            If SoundCardToUse < -1 Then SoundCardToUse = 1

            ' Because of the LATENCY flag, BASS measures the device. Its minimum buffer plus 100
            ' ms becomes the playback buffer, and its latency becomes the update period.
            If Bass.BASS_Init(SoundCardToUse, 44100, BASSInit.BASS_DEVICE_LATENCY, IntPtr.Zero) = False Then
                Throw New Exception("La librairie audio n'a pas pu s'initialiser correctement.")
            Else
                Dim bi As BASS_INFO = Bass.BASS_GetInfo()
                Bass.BASS_SetConfig(BASSConfig.BASS_CONFIG_BUFFER, bi.minbuf + 100)
                Bass.BASS_SetConfig(BASSConfig.BASS_CONFIG_UPDATEPERIOD, bi.latency)
            End If
            Frm_Initialisation.pbProgress.Value = 25
            Application.DoEvents()
            InitializeMixer()

            Frm_Initialisation.pbProgress.Value = 50
            Application.DoEvents()

            Frm_Initialisation.pbProgress.Value = 75
            Application.DoEvents()

            ' Entry 0 stands for the default device, and device d is at position d+1. For example,
            ' the stored -1 selects entry 0.
            cb_soundcards.Items.Clear()
            cb_soundcards.Items.Add("Carte son par défaut")
            Dim inf() As BASS_DEVICEINFO = Bass.BASS_GetDeviceInfos()
            For i = 0 To inf.Length - 1
                cb_soundcards.Items.Add(inf(i).name)
            Next
            cb_soundcards.SelectedIndex = SoundCardToUse + 1

        Catch ex As Exception
            ' The error is logged and its message returned for the restart-or-quit dialog.
            Logger.LogMessage("Erreur d'initialisation audio : """ & ex.Message & """")
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Only the first twelve lines are loaded, and a shorter list fills fewer carts.
    ''' </summary>
    Private Sub Load_Cartouches(ByVal liste As String)
        'Charge dans les cartouches les fichiers de la liste (une ligne par cartouche, vide = cartouche vide)
        Dim fichiers() As String = liste.Split(vbLf)
        For i As Integer = 0 To Math.Min(11, fichiers.Length - 1)
            Load_CartFile(i, fichiers(i), True)
        Next
    End Sub

    Private Sub Verify_Encodeurs()
        'Vérifie la présence des encodeurs de la diffusion Internet dans le dossier Encodeurs
        For i As Integer = 0 To encodeurs.Length - 1
            Frm_Initialisation.lblState.Text = "Vérification des encodeurs (" & encodeurs_liste(i) & ")..."
            Frm_Initialisation.pbProgress.Value = values_encodeurs_loading(i)
            Application.DoEvents()
            If Not File.Exists(My.Application.Info.DirectoryPath & "\Encodeurs\" & encodeurs(i)) Then
                Logger.LogMessage("Encodeur " & encodeurs_liste(i) & " introuvable : " & encodeurs(i))
            End If
        Next
    End Sub

    Private Function Verify_MAJ(ByVal silent As Boolean) As Boolean
        'Lit le numéro de la dernière version dans le dossier de mise à jour (échec de la requête = pas de mise à jour)
        Dim derniere As Version = Nothing
        Dim reponse As String = MRM_Lib.Get_request(My.Settings.MAJ_Dossier & "version.txt")
        ' AndAlso stops at the first failing test. There is a new version only when the file's
        ' trimmed text parses and is strictly higher than the running version.
        Dim nouvelle As Boolean = reponse <> Nothing AndAlso Version.TryParse(reponse.Trim, derniere) AndAlso derniere > My.Application.Info.Version
        ' next_ver keeps its old value when nothing newer is found.
        If nouvelle Then next_ver = derniere.ToString
        If Not silent Then
            If nouvelle Then
                MessageBox.Show("Une nouvelle version de My Radiomatisme est disponible (" & next_ver & ")." & vbNewLine & "Cliquez sur le message de la barre d'état pour l'installer.", "Mise à jour de My Radiomatisme", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf derniere Is Nothing Then
                MessageBox.Show("Impossible de vérifier les mises à jour.", "Mise à jour de My Radiomatisme", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Vous utilisez la dernière version de My Radiomatisme (" & My.Application.Info.Version.ToString & ").", "Mise à jour de My Radiomatisme", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        Return nouvelle
    End Function

    Private Sub Loading_Playlist()
        ' An error on one row moves on to the next statement, so a bad row does not stop the load.
        On Error Resume Next

        'Reload playlist

        Frm_Initialisation.lblState.Text = "Chargement de la playlist..."
        Frm_Initialisation.pbProgress.Value = 0
        Application.DoEvents()

        ' With an empty table i12 is -1 and the loop does not run.
        i12 = Data.Playlist.Count - 1

        For i11 = 0 To i12

            With Data.Playlist(i11)
                valeursLigne = CheckForDBNull(.ItemArray)
                playlist.Rows.Add(valeursLigne)
                ' Column 10 holds the category. An unknown category gives -1, which FromArgb turns
                ' into opaque white.
                playlist.Rows(playlist.Rows.Count - 1).DefaultCellStyle.BackColor = Color.FromArgb(GetColorByCat(valeursLigne(10)))
            End With

            ' Guards against dividing by zero with a single row. For example, with 5 rows i12 is
            ' 4, and row 2 shows 50.
            If i12 <> 0 Then
                Frm_Initialisation.pbProgress.Value = i11 / i12 * 100
            End If
            Application.DoEvents()
        Next

        ' From here on the grid is the only copy of the playlist until Frm_Main_FormClosing writes
        ' it back.
        Data.Playlist.Clear()

    End Sub

    ''' <summary>
    ''' Compares category names without regard to case, and the first match returns column 1 as an
    ''' ARGB integer. It overwrites the shared valeursLigne field, so the caller must read what it
    ''' needs from it before calling.
    ''' </summary>
    Private Function GetColorByCat(ByVal Categorie As String) As Integer

        For i51 = 0 To Data.Categories.Count - 1
            valeursLigne = Data.Categories(i51).ItemArray
            If Categorie.ToLower = valeursLigne(0).ToString.ToLower Then
                Return Integer.Parse(valeursLigne(1))
            End If
        Next

        Return -1

    End Function

    Private Sub Init_Config()
        ' Any error here but the database's is ignored and execution continues with the next
        ' statement.
        On Error Resume Next

        Frm_Initialisation.lblState.Text = "Vérification de la base de données..."
        Frm_Initialisation.pbProgress.Value = 0
        Application.DoEvents()

        ' Cleared first, so Err.Number below reflects only the two database calls.
        Err.Clear()
        MRM_Database.Verify_Database()
        MRM_Database.Load_Database()
        ' A database that cannot be created or read stops the start before anything is written
        ' over it; the dialog offers to restart or to quit.
        If Err.Number <> 0 Then
            Frm_DialogRebootQuit.Message = Err.Description
            If Frm_DialogRebootQuit.ShowDialog() = Windows.Forms.DialogResult.Yes Then Application.Restart()
            End
        End If

        'Check if files exists
        i12 = Data.Musiques.Count - 1

        ' From the last row, since Delete removes the row at once and the next one takes its index.
        For i11 = i12 To 0 Step -1

            valeursLigne = CheckForDBNull(Data.Musiques(i11).ItemArray)

            ' Music entries whose file (column 11) no longer exists are removed from the table; streams are kept.
            If Not valeursLigne(11).ToString.ToLower.StartsWith("http://") AndAlso File.Exists(valeursLigne(11)) = False Then
                Data.Musiques(i11).Delete()
            End If

            If i12 <> 0 Then
                ' Counts up as rows are checked from the end. For example, with i12 = 4, row 4
                ' shows 0 and row 0 shows 100.
                Frm_Initialisation.pbProgress.Value = (i12 - i11) / i12 * 100
            End If
            Application.DoEvents()

        Next

        'Load config
        If Data.Config.Count = 0 Then
            ' A fresh database gets a default row that is saved to disk at once. Its positions
            ' match the reads below: 0 loop off, 2 volume 90, 3 mic 35, 4 gain 3, 8 fade 0.5, 9
            ' five files, 15 the export template, and the last value twelve empty carts.
            Data.Config.AddConfigRow(False, False, 90, 35, 3, 0, True, 1, 0.5, 5, "Aucune", False, "", False, "", "{{ARTISTE}} - {{TITRE}}", False, "", "", "", "", vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf)
            Data.WriteXml(My.Application.Info.DirectoryPath & "\Database\Database.mrm", XmlWriteMode.IgnoreSchema)
        End If

        With Data.Config(0)
            valeursLigne = CheckForDBNull(.ItemArray)
            Me.cb_loop.Checked = valeursLigne(0)
            Me.cb_MuteOut.Checked = valeursLigne(1)
            Me.VolBar.Value = valeursLigne(2)

            Frm_Mic.MicBar.Value = valeursLigne(3)
            Frm_Mic.tb_gain_mic.Value = valeursLigne(4)

            Me.Nud_FadeTime.Value = valeursLigne(8)
            Me.nud_NumFilesPl.Value = valeursLigne(9)
            Me.cb_DAMP.Checked = valeursLigne(6)
            Me.cbLogFiles.Checked = valeursLigne(11)
            Me.txtLogDirectory.Text = valeursLigne(12)

            Me.cbExportTitle.Checked = valeursLigne(13)
            Me.txtExportDirectory.Text = valeursLigne(14)
            Me.txtExportTags.Text = valeursLigne(15)
            ' The FTP option and its settings button can be used only while title export is on.
            Me.cbExportToFTP.Enabled = Me.cbExportTitle.Checked
            Me.Button20.Enabled = Me.cbExportTitle.Checked
            Me.cbExportToFTP.Checked = valeursLigne(16)
        End With

        ' The Rotations folder is created on the first start when it does not exist.
        If Directory.Exists(My.Application.Info.DirectoryPath & "\Rotations") = False Then
            Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Rotations")
        End If

    End Sub

#End Region

End Class
