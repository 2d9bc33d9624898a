' Handles microphone capture through BASS. Ticking cb_Mic starts a 44.1 kHz mono recording on the
' saved card, attaches a gain DSP and a peak meter stored on Frm_Main, and lowers the player's
' current channel. Unticking undoes all of this and restores the player from Frm_Main.VolBar. A
' card change goes through the same checkbox to restart capture. Card, mic volume and gain are
' kept in Frm_Main.Data.Config(0).
Imports Un4seen.Bass
Imports Un4seen.Bass.Misc
Imports ProgBar

Public Class Frm_Mic

    Public Sub Start_Mic()
        ' While the mic is on, the player volume becomes the lower of Aud_Vol and Mic_Vol. For
        ' example, Aud_Vol 80 and Mic_Vol 30 slide it to 0.3 over 500 ms, while Aud_Vol 40 and
        ' Mic_Vol 60 pull MicBar and Mic_Vol down to 40 and slide it to 0.4.
        If Frm_Main.Data.Config(0).Aud_Vol >= Frm_Main.Data.Config(0).Mic_Vol Then
            Bass.BASS_ChannelSlideAttribute(Frm_Main.Channels(Frm_Main.currentChannel), BASSAttribute.BASS_ATTRIB_VOL, Frm_Main.Data.Config(0).Mic_Vol / 100, 500)
        Else
            Me.MicBar.Value = Frm_Main.Data.Config(0).Aud_Vol
            Frm_Main.Data.Config(0).Mic_Vol = Me.MicBar.Value
            Bass.BASS_ChannelSlideAttribute(Frm_Main.Channels(Frm_Main.currentChannel), BASSAttribute.BASS_ATTRIB_VOL, Frm_Main.Data.Config(0).Aud_Vol / 100, 500)
        End If

        Bass.BASS_RecordInit(Frm_Main.Data.Config(0).Mic_Card)
        ' With no record callback the channel just captures, at 44100 Hz in mono.
        ChanRec = Bass.BASS_RecordStart(44100, 1, BASSFlag.BASS_DEFAULT, Nothing, IntPtr.Zero)
        AddChannel(ChanRec)
        ' The channel stays at full volume, so the mic level is set only by the gain DSP below,
        ' which starts from tb_gain_mic.
        Bass.BASS_ChannelSetAttribute(ChanRec, BASSAttribute.BASS_ATTRIB_VOL, 1.0F)
        Frm_Main._gainMic = New DSP_Gain(ChanRec, 0)
        Frm_Main._gainMic.Gain = Me.tb_gain_mic.Value
        Frm_Main._gainMic.Start()
        Frm_Main._plmMic = New DSP_PeakLevelMeter(ChanRec, 0)
        Frm_Main._plmMic.Start()

        Me.cb_Mic.Checked = True
        Me.cb_Mic.Text = "Couper le micro"
        Frm_Main.micIsActive = True
        Frm_Main.lbl_state_mic.Text = "Micro on"
        Frm_Main.lbl_state_mic.ForeColor = Color.Green
        GC.Collect()
    End Sub

    Public Sub Stop_Mic()
        ' The peak meter and channel are released before BASS_RecordFree, while the recording
        ' channel still exists.
        Frm_Main._plmMic.Stop()
        Frm_Main._plmMic.Dispose()
        RemoveChannel(ChanRec)
        Bass.BASS_RecordFree()
        ' The player goes back to the main volume bar, not to Aud_Vol.
        Bass.BASS_ChannelSlideAttribute(Frm_Main.Channels(Frm_Main.currentChannel), BASSAttribute.BASS_ATTRIB_VOL, Frm_Main.VolBar.Value / 100, 500)
        Me.cb_Mic.Checked = False
        Frm_Main._gainMic.Stop()
        Frm_Main._gainMic.Dispose()
        ' This clears the mic level bar, which would otherwise hold its last reading.
        Me.pb_mic.Value = 0
        Me.cb_Mic.Checked = False
        Me.cb_Mic.Text = "Activer le micro"
        Frm_Main.micIsActive = False
        Frm_Main.lbl_state_mic.Text = "Micro off"
        Frm_Main.lbl_state_mic.ForeColor = Color.Brown
        GC.Collect()
    End Sub

    Private Sub cb_Mic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Mic.CheckedChanged
        If cb_Mic.Checked = True Then
            Start_Mic()
        Else
            Stop_Mic()
        End If
    End Sub

    Dim i As Integer
    Dim selectedCard As Integer = 0
    Private Sub cb_cartes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_cartes.SelectedIndexChanged
        ' selectedCard starts at 0, so selecting card 0 at load does nothing, while any other
        ' saved card is initialised here.
        If cb_cartes.SelectedIndex > -1 AndAlso Me.selectedCard <> cb_cartes.SelectedIndex Then
            ' A microphone that is on is switched off before its card is freed, and on again after.
            Dim actif As Boolean = cb_Mic.Checked
            If actif Then cb_Mic.Checked = False
            Bass.BASS_RecordFree()
            ' If the new card fails to start, Mic_Card keeps the old number, so the restart below
            ' records from the old card.
            If Bass.BASS_RecordInit(Me.cb_cartes.SelectedIndex) = False Then
                MessageBox.Show("Une erreur est survenue lors du changement de carte.")
            Else
                Me.selectedCard = Me.cb_cartes.SelectedIndex
                Frm_Main.Data.Config(0).Mic_Card = Me.selectedCard
            End If
            If actif Then cb_Mic.Checked = True
        End If
    End Sub

    Private Sub tb_gain_mic_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_gain_mic.Scroll
        ' While the mic is off, the new gain is neither applied nor saved, but Start_Mic reads it
        ' from the trackbar.
        If cb_Mic.Checked = True Then
            Frm_Main._gainMic.Gain = Me.tb_gain_mic.Value
            Frm_Main.Data.Config(0).Mic_Gain = Me.tb_gain_mic.Value
        End If
    End Sub

    Private Sub MicBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MicBar.Scroll
        If cb_Mic.Checked = True Then
            Frm_Main.Data.Config(0).Mic_Vol = Me.MicBar.Value
            ' Raising the mic bar above Aud_Vol saves the value but leaves the player volume
            ' unchanged.
            If Frm_Main.Data.Config(0).Aud_Vol >= Frm_Main.Data.Config(0).Mic_Vol Then
                Bass.BASS_ChannelSlideAttribute(Frm_Main.Channels(Frm_Main.currentChannel), BASSAttribute.BASS_ATTRIB_VOL, Frm_Main.Data.Config(0).Mic_Vol / 100, 500)
            End If
        End If
    End Sub

    Private Sub Frm_Mic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim info As BASS_DEVICEINFO() = Bass.BASS_RecordGetDeviceInfos()
        ' Devices are added in BASS order, so a list index equals the device number passed to
        ' BASS_RecordInit.
        For i = 0 To info.Length - 1
            cb_cartes.Items.Add(info(i).name)
        Next
        ' A saved card that is no longer listed leaves the choice empty.
        If Frm_Main.Data.Config(0).Mic_Card < cb_cartes.Items.Count Then cb_cartes.SelectedIndex = Frm_Main.Data.Config(0).Mic_Card
        Me.MicBar.Value = Frm_Main.Data.Config(0).Mic_Vol
        Me.tb_gain_mic.Value = Frm_Main.Data.Config(0).Mic_Gain
    End Sub

    Private Sub Frm_Mic_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Fermée par l'utilisateur, la fenêtre est seulement cachée : Frm_Main enregistre en quittant le
        ' volume et le gain lus sur ses curseurs, qu'une nouvelle fenêtre remettrait aux valeurs de départ.
        If e.CloseReason = CloseReason.UserClosing Then
            ' Only a close by the user is cancelled, and other close reasons let the form close
            ' normally.
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

End Class
