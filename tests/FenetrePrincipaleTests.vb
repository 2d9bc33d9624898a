Imports System.Net
Imports System.Reflection
Imports MyRadiomatisme
Imports Un4seen.Bass

''' <summary>Fenêtre principale : playlist, lecture, cartouches, vu-mètres, DAMP et options.</summary>
Public Class FenetrePrincipaleTests

    ''' <summary>Arrête la lecture (sans fondu) sur les deux canaux, vide la playlist et remet le volume et le DAMP d'origine.</summary>
    Private Shared Function Preparer() As Frm_Main
        Dim f = Programme.Principale
        ' A fade time of 0 makes every stop and skip in these tests immediate.
        f.Nud_FadeTime.Value = 0
        ' The Suivant caption means something is playing, so Button2 stops it first.
        If f.Button1.Text = "Suivant" Then f.Button2.PerformClick()
        ' Un titre quitté par Suivant finit son fondu sur l'autre canal : on le coupe aussi.
        For Each canal In f.Channels
            Bass.BASS_ChannelStop(canal)
        Next
        ' Resets what every test depends on: an empty playlist, loop and DAMP off, volume 90 and
        ' the cartridge tab shown.
        f.playlist.Rows.Clear()
        f.cb_loop.Checked = False
        f.cb_DAMP.Checked = False
        f.VolBar.Value = 90
        f.TabControl_Conf.SelectedTab = f.TabPage3
        ' A short pause lets the stop take effect before the test body runs.
        Programme.Attendre(150)
        Return f
    End Function

    ''' <summary>Déclenche un évènement d'un contrôle comme le ferait l'utilisateur (OnDragDrop, OnMouseDown...).</summary>
    Private Shared Sub Declencher(ByVal ctl As Control, ByVal methode As String, ByVal args As EventArgs)
        ' The On* methods of a control are protected. They are reached by name through
        ' Programme.Appeler rather than called directly.
        Programme.Appeler(ctl, methode, args)
    End Sub

    Private Shared Function Titres(ByVal f As Frm_Main) As String
        ' Cell 0 is the title. Joining the titles with commas turns each order check into a single
        ' string comparison.
        Return String.Join(",", f.playlist.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
    End Function

    Private Shared Function Position(ByVal f As Frm_Main) As Long
        ' Reads the byte position through currentChannel, because a skip moves playback to the
        ' other entry of Channels.
        Return Bass.BASS_ChannelGetPosition(f.Channels(f.currentChannel))
    End Function

    <Fact>
    Public Sub La_playlist_s_ordonne_par_Monter_Descendre_et_Supprimer()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               For Each n In {"pa", "pb", "pc"}
                                   f.Add_To_Playlist(Programme.CreerWav(n & ".wav", 0, 1, 0))
                               Next
                               Assert.Equal("pa,pb,pc", Titres(f))
                               Dim total = f.lbl_temps_pl.Text
                               f.playlist.ClearSelection()
                               ' Only pc is selected. Button11 moves the selection up one row per
                               ' click, so two clicks bring it from index 2 to the top.
                               f.playlist.Rows(2).Selected = True
                               f.Button11.PerformClick()
                               f.Button11.PerformClick()
                               Assert.Equal("pc,pa,pb", Titres(f))
                               ' The next-up label follows the first playlist row, here pc, whose
                               ' name serves as both title and artist.
                               Assert.Equal("pc - pc", f.a_suivre.Text)
                               ' A third move up while already at the top leaves the order
                               ' unchanged.
                               f.Button11.PerformClick()
                               Assert.Equal("pc,pa,pb", Titres(f))
                               ' Button10 moves pc one row down, between pa and pb.
                               f.Button10.PerformClick()
                               Assert.Equal("pa,pc,pb", Titres(f))
                               f.playlist.ClearSelection()
                               f.playlist.Rows(0).Selected = True
                               f.playlist.Rows(2).Selected = True
                               ' Button16 deletes every selected row at once: pa and pb go, pc
                               ' stays, and the total time label changes with them.
                               f.Button16.PerformClick()
                               Assert.Equal("pc", Titres(f))
                               Assert.NotEqual(total, f.lbl_temps_pl.Text)
                           End Sub)
    End Sub

    <Fact>
    Public Sub Un_depot_sur_la_playlist_ajoute_sons_et_playlists_et_ignore_le_reste()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               Dim son = Programme.CreerWav("da.wav", 0, 1, 0)
                               ' An m3u in the sounds folder holding one absolute entry after the
                               ' #EXTM3U header.
                               Dim m3u = Path.Combine(Programme.Dossier, "Sons", "liste.m3u")
                               File.WriteAllText(m3u, "#EXTM3U" & vbCrLf & Programme.CreerWav("db.wav", 0, 1, 0) & vbCrLf)
                               Dim texte = Path.Combine(Programme.Dossier, "Sons", "note.txt")
                               ' A text file that the drop must skip.
                               File.WriteAllText(texte, "x")
                               ' Un .pls d'un autre dossier : entrée absolue gardée telle quelle, entrée relative jointe à son dossier.
                               Programme.CreerWav(Path.Combine("pl", "dd.wav"), 0, 1, 0)
                               Dim pls = Path.Combine(Programme.Dossier, "Sons", "pl", "liste.pls")
                               File.WriteAllText(pls, "[playlist]" & vbCrLf & "File1=" & Programme.CreerWav("dc.wav", 0, 1, 0) & vbCrLf & "File2=dd.wav" & vbCrLf)
                               ' DragEnter with a mix of sound, text and playlist must still
                               ' accept the drop as a copy.
                               Dim arrivee = Depot(son, texte, m3u)
                               Declencher(f.playlist, "OnDragEnter", arrivee)
                               Assert.Equal(DragDropEffects.Copy, arrivee.Effect)
                               ' The drop also brings the pls. Expected order: da, then db from
                               ' the m3u, then dc and dd from the pls, with note.txt left out.
                               Declencher(f.playlist, "OnDragDrop", Depot(son, texte, m3u, pls))
                               Assert.Equal("da,db,dc,dd", Titres(f))
                               ' Every added row must point at an existing file in cell 11 and
                               ' have a positive end in cell 8.
                               Assert.True(f.playlist.Rows.Cast(Of DataGridViewRow).All(Function(r) File.Exists(CStr(r.Cells(11).Value)) AndAlso CInt(r.Cells(8).Value) > 0))
                           End Sub)
    End Sub

    <Fact>
    Public Sub Une_playlist_web_et_un_flux_s_ajoutent_entiers()
        ' A local address on a free port, served by the HttpListener below.
        Dim adresse = "http://" & IPAddress.Loopback.ToString & ":" & Programme.PortLibre() & "/"
        Dim entrees = Programme.CreerWav("wa.wav", 0, 1, 0) & vbCrLf & vbCrLf & Programme.CreerWav("wb.wav", 0, 1, 0) & vbCrLf
        Dim http As New HttpListener
        http.Prefixes.Add(adresse)
        http.Start()
        ' La playlist web a une ligne vide entre ses deux entrées.
        http.BeginGetContext(Sub(r)
                                 Dim c = http.EndGetContext(r)
                                 Dim corps = Text.Encoding.UTF8.GetBytes(entrees)
                                 c.Response.OutputStream.Write(corps, 0, corps.Length)
                                 c.Response.Close()
                             End Sub, Nothing)
        Try
            Programme.Executer(Sub()
                                   Dim f = Preparer()
                                   ' The URL ending in liste.m3u is downloaded and its two entries
                                   ' are added; the blank line between them adds nothing.
                                   f.Add_To_Playlist(adresse & "liste.m3u")
                                   Assert.Equal("wa,wb", Titres(f))
                                   ' Un flux lu jusqu'à son arrêt (durée 0) n'est pas un jingle : il sera annoncé.
                                   f.Add_To_Playlist("http://127.0.0.1:9/direct", Durée:=0)
                                   ' Row 2 is the stream. Cell 5, the jingle flag, stays False for
                                   ' a duration of 0, and the stream counter label shows 1.
                                   Assert.False(CBool(f.playlist.Rows(2).Cells(5).Value))
                                   Assert.Equal("1", f.lbl_nbr_flux.Text)
                                   f.playlist.Rows.Clear()
                               End Sub)
        Finally
            ' Close sits in Finally, so the listener's prefix is released even when the test
            ' fails.
            http.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Lecture_Suivant_puis_Stopper()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               f.Add_To_Playlist(Programme.CreerWav("la.wav", 0, 5, 0))
                               f.Add_To_Playlist(Programme.CreerWav("lb.wav", 0, 5, 0))
                               ' Button1 starts the first row. Its caption becomes Suivant,
                               ' en_diff shows la, and a_suivre shows the row waiting behind it.
                               f.Button1.PerformClick()
                               Assert.Equal("Suivant", f.Button1.Text)
                               Assert.Equal("la - la", f.en_diff.Text)
                               Assert.Equal("lb - lb", f.a_suivre.Text)
                               Programme.Attendre(600)
                               ' 44100 * 4 * 3 \ 10 is 52920 with integer division. After 600 ms,
                               ' the position must sit between that and 176400 bytes.
                               Assert.InRange(Position(f), 44100 * 4 * 3 \ 10, 44100 * 4)
                               ' The history list gets a new first entry that begins with a
                               ' bracketed time.
                               Assert.StartsWith("[", CStr(f.lb_played.Items(0)))
                               ' Suivant moves on to lb and takes it out of the playlist, which is
                               ' then empty.
                               f.Button1.PerformClick()
                               Assert.Equal("lb - lb", f.en_diff.Text)
                               Assert.Equal(0, f.playlist.Rows.Count)
                               Programme.Attendre(300)
                               Assert.True(Position(f) > 0)
                               ' Button2 puts the caption back to Lecture, shows Aucun fichier and
                               ' clears the current row of the channel.
                               f.Button2.PerformClick()
                               Assert.Equal("Lecture", f.Button1.Text)
                               Assert.Equal("Aucun fichier", f.en_diff.Text)
                               Assert.Null(f.currentRow(f.currentChannel))
                           End Sub)
    End Sub

    <Fact>
    Public Sub Suivant_sans_titre_a_suivre_arrete_et_Lecture_sur_playlist_vide_ne_lance_rien()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               ' On an empty playlist, Lecture starts nothing and gives the reason
                               ' in the status label.
                               f.Button1.PerformClick()
                               Assert.Equal("Lecture", f.Button1.Text)
                               Assert.Equal("La playlist est vide.", f.lbl_statut.Text)
                               f.Add_To_Playlist(Programme.CreerWav("sa.wav", 0, 5, 0))
                               f.Button1.PerformClick()
                               Assert.Equal("Suivant", f.Button1.Text)
                               ' With no next title, Suivant stops playback instead of leaving the
                               ' current title running.
                               f.Button1.PerformClick()
                               Assert.Equal("Lecture", f.Button1.Text)
                               Assert.Equal("Aucun fichier", f.en_diff.Text)
                           End Sub)
    End Sub

    <Fact>
    Public Sub En_boucle_Suivant_passe_quand_meme_au_titre_suivant()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               ' The menu item toggles cb_loop; the same click later turns it back
                               ' off.
                               f.LoopToolStripMenuItem.PerformClick()
                               Assert.True(f.cb_loop.Checked)
                               f.Add_To_Playlist(Programme.CreerWav("ba.wav", 0, 5, 0))
                               f.Add_To_Playlist(Programme.CreerWav("bb.wav", 0, 5, 0))
                               f.Button1.PerformClick()
                               ' Even with loop on, Suivant plays bb rather than repeating ba.
                               f.Button1.PerformClick()
                               Assert.Equal("bb - bb", f.en_diff.Text)
                               Assert.Equal(0, f.playlist.Rows.Count)
                               f.LoopToolStripMenuItem.PerformClick()
                               Assert.False(f.cb_loop.Checked)
                           End Sub)
    End Sub

    <Fact>
    Public Sub Un_clic_sur_la_barre_de_progression_deplace_la_lecture()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               f.Add_To_Playlist(Programme.CreerWav("pr.wav", 0, 10, 0))
                               f.Button1.PerformClick()
                               Dim longueur = Bass.BASS_ChannelGetLength(f.Channels(f.currentChannel))
                               ' A left click at half the bar width must seek to the middle of the
                               ' stream, within 44100 bytes either side of half its byte length.
                               Declencher(f.pb_progress, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, f.pb_progress.Width \ 2, 5, 0))
                               Assert.InRange(Position(f), longueur \ 2 - 44100, longueur \ 2 + 44100)
                               Programme.Attendre(400)
                               ' After 400 ms more playback, the bar should read a little above
                               ' its midpoint, between 4900 and 5600.
                               Assert.InRange(f.pb_progress.Value, 4900, 5600)
                           End Sub)
    End Sub

    <Fact>
    Public Sub Une_cartouche_deposee_se_lit_s_arrete_et_se_vide()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               Dim son = Programme.CreerWav("jingle.wav", 0, 3, 0)
                               ' Dropping a file on the second cartridge's title loads slot index
                               ' 1 of CartFiles and Cartouches.
                               Declencher(f.Titre_Cart2, "OnDragDrop", Depot(son))
                               Assert.Equal("jingle", f.Titre_Cart2.Text)
                               ' Cartridge time is shown as minutes, seconds and tenths, so 3 s
                               ' reads 00:03.0.
                               Assert.Equal("00:03.0", f.Temps_Cart2.Text)
                               Assert.Equal(son, f.CartFiles(1))
                               f.PlayCart2.PerformClick()
                               ' Playing turns the cartridge green. An output meter above 10000
                               ' shows the cartridge sound reaches the output.
                               Assert.Equal(Color.LightGreen, f.Cartouche2.BackColor)
                               Programme.Attendre(500)
                               Assert.Equal(BASSActive.BASS_ACTIVE_PLAYING, Bass.BASS_ChannelIsActive(f.Cartouches(1)))
                               Assert.True(f.pb_out.Value > 10000)
                               ' A second click on the same button stops the cartridge and turns
                               ' its panel red.
                               f.PlayCart2.PerformClick()
                               Assert.Equal(Color.IndianRed, f.Cartouche2.BackColor)
                               Assert.Equal(BASSActive.BASS_ACTIVE_STOPPED, Bass.BASS_ChannelIsActive(f.Cartouches(1)))
                               ' Emptying the slot resets the title to Vide and clears the stored
                               ' file path.
                               f.ViderCart2.PerformClick()
                               Assert.Equal("Vide", f.Titre_Cart2.Text)
                               Assert.Null(f.CartFiles(1))
                           End Sub)
    End Sub

    <Fact>
    Public Sub Les_vu_metres_suivent_le_son_puis_retombent()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               f.Add_To_Playlist(Programme.CreerWav("vu.wav", 0, 5, 0))
                               f.Button1.PerformClick()
                               Programme.Attendre(500)
                               ' Son de 16000 joué au volume 90 : 14400 environ.
                               Assert.InRange(f.pb_plm.Value, 13000, 16000)
                               Assert.InRange(f.pb_out.Value, 13000, 16000)
                               f.Button2.PerformClick()
                               Programme.Attendre(400)
                               ' After the stop, both meters must fall back to exactly 0 within
                               ' 400 ms.
                               Assert.Equal(0, f.pb_plm.Value)
                               Assert.Equal(0, f.pb_out.Value)
                           End Sub)
    End Sub

    <Fact>
    Public Sub Le_DAMP_amplifie_un_son_faible_et_s_affiche()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               ' Volume 30 gives DAMP a weak signal to work on. The menu item sets
                               ' cb_DAMP.
                               f.VolBar.Value = 30
                               f.DAMPToolStripMenuItem.PerformClick()
                               Assert.True(f.cb_DAMP.Checked)
                               f.Add_To_Playlist(Programme.CreerWav("faible.wav", 0, 5, 0))
                               f.Button1.PerformClick()
                               Programme.Attendre(1500)
                               ' Son de 16000 au volume 30 : 4800, que le DAMP remonte vers 16384 (x3,4 au plus).
                               Assert.InRange(f._gainAud.Gain, 1.3, 3.42)
                               ' 4800 x 1.3 = 6240, so the playlist meter must read above what the
                               ' volume alone would give.
                               Assert.True(f.pb_plm.Value > 4800 * 1.3)
                               ' While DAMP is on, the label shows the current gain with two
                               ' decimals.
                               Assert.Equal("Amplification actuelle : x" & Format(f._gainAud.Gain, "0.00"), f.lbl_damp_curamp.Text)
                           End Sub)
    End Sub

    <Fact>
    Public Sub Le_DAMP_baisse_vite_un_son_trop_fort_et_ne_fait_rien_quand_il_est_arrete()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               f.cb_DAMP.Checked = True
                               f.Add_To_Playlist(Programme.CreerWav("fort.wav", 0, 5, 0))
                               f.Button1.PerformClick()
                               ' Starting from a gain of 3 checks how fast DAMP brings an
                               ' overloaded signal down.
                               f._gainAud.Gain = 3
                               Programme.Attendre(500)
                               ' 14400 x 3 sature : le gain redescend vers x1,14 (14400 amené à 16384).
                               Assert.InRange(f._gainAud.Gain, 1.0, 1.5)
                               f.Button2.PerformClick()
                               ' With DAMP off, the gain stays at exactly 1.0 even for a weak
                               ' sound at volume 30, and the label shows x1 with no decimals.
                               f.cb_DAMP.Checked = False
                               f.VolBar.Value = 30
                               f.Add_To_Playlist(Programme.CreerWav("faible2.wav", 0, 5, 0))
                               f.Button1.PerformClick()
                               Programme.Attendre(1000)
                               Assert.Equal(1.0, f._gainAud.Gain)
                               Assert.Equal("Amplification actuelle : x1", f.lbl_damp_curamp.Text)
                           End Sub)
    End Sub

    <Fact>
    Public Sub Les_menus_d_acces_rapide_choisissent_l_onglet_et_Vider_la_liste_vide_l_historique()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               ' OptionsToolStripMenuItem1 and OptionsToolStripMenuItem both lead
                               ' to TabPage2, while the events and cartridge items lead to
                               ' TabPage4 and TabPage3.
                               f.OptionsToolStripMenuItem1.PerformClick()
                               Assert.Same(f.TabPage2, f.TabControl_Conf.SelectedTab)
                               f.EvènementsToolStripMenuItem.PerformClick()
                               Assert.Same(f.TabPage4, f.TabControl_Conf.SelectedTab)
                               f.CartoucheurToolStripMenuItem.PerformClick()
                               Assert.Same(f.TabPage3, f.TabControl_Conf.SelectedTab)
                               f.OptionsToolStripMenuItem.PerformClick()
                               Assert.Same(f.TabPage2, f.TabControl_Conf.SelectedTab)
                               f.EvènementsToolStripMenuItem.PerformClick()
                               f.lb_played.Items.Add("[00:00:00]  x - y")
                               ' Button21 empties the played-titles history.
                               f.Button21.PerformClick()
                               Assert.Equal(0, f.lb_played.Items.Count)
                           End Sub)
    End Sub

    <Fact>
    Public Sub Appliquer_enregistre_la_carte_son_pour_le_prochain_demarrage()
        Programme.Executer(Sub()
                               Dim f = Preparer()
                               f.OptionsToolStripMenuItem1.PerformClick()
                               Dim avant = f.cb_soundcards.SelectedIndex
                               ' Selects the last sound card entry, and Button13 applies it.
                               f.cb_soundcards.SelectedIndex = f.cb_soundcards.Items.Count - 1
                               f.Button13.PerformClick()
                               ' The stored index is one less than the list position: with 3
                               ' entries, choosing index 2 stores 1. The status label says the
                               ' change waits for the next start.
                               Assert.Equal(f.cb_soundcards.Items.Count - 2, CInt(f.Data.Config(0).Conf_Soundcard))
                               Assert.Contains("prochain démarrage", f.lbl_statut.Text)
                               ' Reloading the database shows the choice was written to disk, not
                               ' only kept in memory.
                               MRM_Database.Load_Database()
                               Assert.Equal(f.cb_soundcards.Items.Count - 2, CInt(f.Data.Config(0).Conf_Soundcard))
                               ' Restores and reapplies the original card, so the saved
                               ' configuration ends as it began.
                               f.cb_soundcards.SelectedIndex = avant
                               f.Button13.PerformClick()
                           End Sub)
    End Sub

End Class
