Imports Un4seen.Bass

Public Class AudioTests

    <Fact>
    Public Sub Un_wav_ajoute_a_ses_reperes_son_titre_et_se_lit()
        Dim fichier = Programme.CreerWav("Artiste - Titre.wav", 1, 5, 1)
        Programme.Executer(Sub()
                               Dim f = Programme.Principale
                               f.playlist.Rows.Clear()
                               f.Add_To_Playlist(fichier)
                               Dim ligne = f.playlist.Rows(0)
                               Assert.Equal("Titre", ligne.Cells(0).Value)
                               Assert.Equal("Artiste", ligne.Cells(1).Value)
                               ' Cell 8 holds the end marker in seconds. Cells 7 and 8 are
                               ' expected near 1 and 6, and the playlist total label must then
                               ' read 00:00:06, matching that end.
                               Assert.InRange(CDbl(ligne.Cells(7).Value), 0.9, 1.1)
                               Assert.InRange(CDbl(ligne.Cells(8).Value), 5.9, 6.1)
                               Assert.Equal("00:00:06", f.lbl_temps_pl.Text)
                               Assert.True(f.Play_Next(ligne))
                               Dim debut = Bass.BASS_ChannelGetPosition(f.Channels(f.currentChannel))
                               Programme.Attendre(600)
                               Dim ensuite = Bass.BASS_ChannelGetPosition(f.Channels(f.currentChannel))
                               ' Positions are in bytes. After the 600 ms wait, the advance must
                               ' lie between 44100 * 4 * 0.3 = 52920 and 44100 * 4 = 176400, which
                               ' shows the channel is really playing and not stalled.
                               Assert.InRange(ensuite - debut, 44100 * 4 * 0.3, 44100 * 4 * 1.0)
                               Assert.Equal("Artiste - Titre", f.en_diff.Text)
                               ' Lancé à une position de son flux (en octets), le titre choisi quitte la playlist.
                               f.Add_To_Playlist(Programme.CreerWav("pos_a.wav", 0, 3, 0))
                               f.Add_To_Playlist(Programme.CreerWav("pos_b.wav", 0, 3, 0))
                               Assert.True(f.Play_Next(f.playlist.Rows(1), 44100 * 4))
                               ' Single also shows that the first Play_Next already removed the
                               ' Titre row. Rows(1) was therefore pos_b, and only pos_a remains.
                               Assert.Equal("pos_a", f.playlist.Rows.Cast(Of DataGridViewRow).Single.Cells(0).Value)
                               ' The second argument of Play_Next is a start offset in bytes, so
                               ' the new channel must begin at or beyond it.
                               Assert.True(Bass.BASS_ChannelGetPosition(f.Channels(f.currentChannel)) >= 44100 * 4)
                               ' Button2 stops playback before the playlist is emptied for the
                               ' next check.
                               f.Button2.PerformClick()
                               f.playlist.Rows.Clear()
                               ' Un silence parcouru jusqu'à son début sans passage fort finit à sa longueur, en secondes.
                               f.Add_To_Playlist(Programme.CreerWav("silence.wav", 0, 0, 44204 / 44100))
                               ' 44204 / 44100 is about 1.0024 s, so the end cell must land inside
                               ' the 1.0 to 1.01 window.
                               Assert.InRange(CDbl(f.playlist.Rows(0).Cells(8).Value), 1.0, 1.01)
                               f.playlist.Rows.Clear()
                           End Sub)
    End Sub

End Class
