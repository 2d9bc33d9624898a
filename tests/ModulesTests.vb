Imports MyRadiomatisme

''' <summary>Modules : base de données, règles de rotation, évènements, plages de publicité et micro.</summary>
Public Class ModulesTests

#Region "Outils"

    ''' <summary>Dès que s'ouvre une fenêtre modale de titre donné (dans les 20 s), lui applique l'action.</summary>
    Private Shared Sub Quand(ByVal titre As String, ByVal action As Action(Of Form))
        ' Polls every 100 ms on the UI thread, so the tick still runs while a modal dialog's
        ' message loop is active. It must therefore be set up before the click that opens the
        ' dialog, because that click does not return until the dialog closes.
        Dim t As New Timer With {.Interval = 100}
        ' Gives up after 20 seconds. A dialog that never appears then stops the timer instead of
        ' leaving it polling for the rest of the run.
        Dim fin = Date.Now.AddSeconds(20)
        AddHandler t.Tick, Sub()
            Dim fm = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso x.Text = titre)
            ' On a match or a timeout, the timer is stopped and disposed before the action runs.
            ' The action therefore runs at most once, even if it takes longer than the 100 ms
            ' interval.
            If fm IsNot Nothing OrElse Date.Now > fin Then
                t.Stop()
                t.Dispose()
                If fm IsNot Nothing Then action(fm)
            End If
        End Sub
        t.Start()
    End Sub

    ''' <summary>Répond à une InputBox ou une MessageBox : texte saisi (s'il y a lieu) puis bouton cliqué.</summary>
    Private Shared Sub Repondre(ByVal titre As String, ByVal bouton As String, Optional ByVal texte As String = Nothing)
        ' Like every use of Quand, this is called before the click that opens the InputBox or
        ' MessageBox. The text goes into the first TextBox in Tout's order, and the button is
        ' matched on its exact caption, such as "OK", "Oui", "Yes" or "Cancel".
        Quand(titre, Sub(fm)
                         If texte IsNot Nothing Then Tout(fm).OfType(Of TextBox).First.Text = texte
                         Tout(fm).OfType(Of Button).First(Function(b) b.Text = bouton).PerformClick()
                     End Sub)
    End Sub

    ''' <summary>
    ''' Flattens every descendant depth first, with each control placed before its own children.
    ''' That order is what "First" in Repondre relies on when a form nests its text box inside
    ''' panels.
    ''' </summary>
    Private Shared Function Tout(ByVal c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each e As Control In c.Controls
            l.Add(e)
            l.AddRange(Tout(e))
        Next
        Return l
    End Function

    ''' <summary>Appelle une méthode privée de la fenêtre principale (gestionnaires des minuteries).</summary>
    Private Shared Sub Appeler(ByVal nom As String, ParamArray ByVal args() As Object)
        Programme.Appeler(Programme.Principale, nom, args)
    End Sub

    ''' <summary>Clic sur un contrôle sans PerformClick (image).</summary>
    Private Shared Sub Cliquer(ByVal cible As Control)
        ' Raises Click on controls that have no PerformClick, such as the category colour
        ' PictureBox.
        Programme.Appeler(cible, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Dépose des fichiers sur un contrôle, comme un glisser-déposer de l'explorateur.</summary>
    Private Shared Sub Deposer(ByVal cible As Control, ByVal ParamArray fichiers() As String)
        Programme.Appeler(cible, "OnDragDrop", Programme.Depot(fichiers))
    End Sub

#End Region

#Region "Base de données"

    ''' <summary>
    ''' The category and its titles are built only through the database window, then checked against
    ''' the data reloaded from disk. The first half opens the window with Button4 and the second
    ''' half with the menu item, so both entry points are covered.
    ''' </summary>
    <Fact>
    Public Sub Une_categorie_et_ses_titres_deposes_sont_enregistres_puis_relus()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            Dim bdd = Global.MyRadiomatisme.My.MyProject.Forms.Frm_Bdd
            ' For file a, the import is expected to detect a start near 0.5 s and an end near 2.5
            ' s (0.5 + 2). These are checked below with a tolerance of 0.1 s either way.
            Dim a = Programme.CreerWav("bdd_a.wav", 0.5, 2, 0.5)
            Dim b = Programme.CreerWav("bdd_b.wav", 0, 1, 0)
            f.Button4.PerformClick()
            Assert.True(bdd.Visible)
            bdd.TabControl1.SelectedIndex = 1
            ' Registered before Button1, which shows the InputBox that names the new category.
            Repondre("MyRadiomatisme", "OK", "Rock BDD") ' InputBox sans titre : celui du programme
            bdd.Button1.PerformClick()
            bdd.TabControl1.SelectedIndex = 2
            ' The category is selected before the drop so the dropped files are filed under it.
            bdd.cb_cats.SelectedItem = "Rock BDD"
            Deposer(bdd.dgv_musiques, a, b)
            Assert.Equal(2, bdd.dgv_musiques.Rows.Count)
            bdd.Close()

            ' Reloading replaces the in-memory tables, so the assertions that follow prove the
            ' category and titles reached the database file.
            MRM_Database.Load_Database()
            Assert.Single(f.Data.Categories.Rows.Cast(Of Dts_Config.CategoriesRow).Where(Function(c) c.Cat_Nom = "Rock BDD"))
            Dim titres = f.Data.Musiques.Rows.Cast(Of Dts_Config.MusiquesRow).Where(Function(m) m.Mus_Cat = "Rock BDD").ToList
            ' The drop order a then b must survive saving and reloading.
            Assert.Equal({a, b}, titres.Select(Function(m) m.Mus_Fichier))
            Assert.InRange(CDbl(titres(0).Mus_Debut), 0.4, 0.6)
            Assert.InRange(CDbl(titres(0).Mus_Fin), 2.4, 2.6)

            f.BaseDeDonnéesToolStripMenuItem.PerformClick()
            ' The window was closed above, so the default instance is fetched again. My.Forms
            ' hands out a new instance once the old one is disposed.
            bdd = Global.MyRadiomatisme.My.MyProject.Forms.Frm_Bdd
            Assert.True(bdd.Visible)
            bdd.TabControl1.SelectedIndex = 2
            bdd.cb_cats.SelectedItem = "Rock BDD"
            Assert.Equal(2, bdd.dgv_musiques.Rows.Count)
            bdd.Close()
        End Sub)
    End Sub

    ''' <summary>
    ''' Rows are injected straight into the dataset. The editor is then driven from inside Quand,
    ''' because Button6 shows it modally and blocks until it closes.
    ''' </summary>
    <Fact>
    Public Sub Un_titre_modifie_dans_l_editeur_est_enregistre_apres_la_question_de_sauvegarde()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            Dim a = Programme.CreerWav("edit_a.wav", 0.5, 3, 0.5)
            Dim b = Programme.CreerWav("edit_b.wav", 0, 1, 0)
            f.Data.Categories.AddCategoriesRow("Edition", "-1")
            ' The ninth argument, 3.5, is the stored end. The editor is expected to show it as
            ' fin_seconde 3, which is the 3D read back into lu.
            f.Data.Musiques.AddMusiquesRow("A", "", "", "", "", "False", "False", 0.5D, 3.5D, 0, "Edition", a, "1970,1,1", "1970,1,1")
            f.Data.Musiques.AddMusiquesRow("B", "", "", "", "", "False", "False", 0, 1, 0, "Edition", b, "1970,1,1", "1970,1,1")
            f.Button4.PerformClick()
            Dim bdd = Global.MyRadiomatisme.My.MyProject.Forms.Frm_Bdd
            bdd.TabControl1.SelectedIndex = 2
            bdd.cb_cats.SelectedItem = "Edition"
            bdd.dgv_musiques.SelectAll()
            Dim lu As New List(Of Object)
            ' Everything read from the editor goes into lu and is compared after Button6 returns.
            ' An assertion failing inside the dialog would leave the modal form open.
            Quand("Edition de fichiers", Sub(fm)
                                             Dim ed = DirectCast(fm, Frm_EditFiles)
                                             ' Grid column 11 holds the file path, so rows are
                                             ' found by file rather than by position.
                                             Dim ligne = Function(fichier As String) ed.dgv_files.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(11).Value = fichier)
                                             ed.dgv_files.ClearSelection()
                                             ligne(a).Selected = True
                                             ' These are the values shown for A before the edit:
                                             ' title "A" and end seconds 3.
                                             lu.AddRange({ed.title.Text, ed.fin_seconde.Value})
                                             ed.title.Text = "Titre modifié"
                                             ed.Button5.PerformClick()
                                             Programme.Attendre(1200)
                                             ed.Button9.PerformClick()
                                             ' Registered before the selection change below, which
                                             ' is what raises the "Sauvegarde" question about A's
                                             ' unsaved edit; "Oui" keeps it.
                                             Repondre("Sauvegarde", "Oui")
                                             ed.dgv_files.ClearSelection()
                                             ligne(b).Selected = True
                                             ' After moving to B, the title box shows "B" and A's
                                             ' row already carries "Titre modifié" in column 0.
                                             lu.AddRange({ed.title.Text, ligne(a).Cells(0).Value})
                                             ' Début et crochet avant la fin, mais aux secondes plus grandes que les siennes :
                                             ' changer la fin les laisse tels quels.
                                             ed.fin_minute.Value = 1
                                             ' The end is 1 min 5 s = 65 s, so start 50 s and hook
                                             ' 40 s both lie before it. This holds even though
                                             ' their seconds fields exceed the end's 5, so both
                                             ' read back as 50 and 40.
                                             ed.start_seconde.Value = 50
                                             ed.hook_seconde.Value = 40
                                             ed.fin_seconde.Value = 5
                                             lu.AddRange({ed.start_seconde.Value, ed.hook_seconde.Value})
                                             ' Registered before Close, which asks again. "Non"
                                             ' discards B's changes.
                                             Repondre("Sauvegarde", "Non")
                                             ed.Close()
                                         End Sub)
            bdd.Button6.PerformClick()
            Assert.Equal({"A", 3D, "B", "Titre modifié", 50D, 40D}, lu)
            bdd.Close()

            ' After reload, A keeps its new title and its 0.5 s start. Its hook must fall between
            ' 1.0 and 2.5 s.
            MRM_Database.Load_Database()
            Dim m = f.Data.Musiques.Rows.Cast(Of Dts_Config.MusiquesRow).Single(Function(x) x.Mus_Fichier = a)
            Assert.Equal("Titre modifié", m.Mus_Titre)
            Assert.InRange(CDbl(m.Mus_Hook), 1.0, 2.5)
            Assert.Equal(0.5, CDbl(m.Mus_Debut))
        End Sub)
    End Sub

    ''' <summary>
    ''' Covers the whole category life cycle. The steps run in order: remove one title, rename,
    ''' recolour, check that Cancel changes nothing, then delete. Each step checks both the dataset
    ''' and the playlist row that refers to the category.
    ''' </summary>
    <Fact>
    Public Sub Une_categorie_renommee_coloree_puis_supprimee_emporte_ses_titres_et_ses_lignes_de_playlist()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            Dim a = Programme.CreerWav("jazz_a.wav", 0, 1, 0)
            Dim b = Programme.CreerWav("jazz_b.wav", 0, 1, 0)
            ' Lists the file paths of a category from the in-memory table. It is re-evaluated on
            ' each call, so it reflects every change made since.
            Dim titres = Function(cat As String) f.Data.Musiques.Rows.Cast(Of Dts_Config.MusiquesRow).Where(Function(m) m.Mus_Cat = cat).Select(Function(m) m.Mus_Fichier).ToList
            f.Data.Categories.AddCategoriesRow("Jazz", "-1")
            f.Data.Musiques.AddMusiquesRow("A", "", "", "", "", "False", "False", 0, 1, 0, "Jazz", a, "1970,1,1", "1970,1,1")
            f.Data.Musiques.AddMusiquesRow("B", "", "", "", "", "False", "False", 0, 1, 0, "Jazz", b, "1970,1,1", "1970,1,1")
            f.playlist.Rows.Clear()
            ' A single playlist row with the category in cell 10 and the file in cell 11. The
            ' rename, colour and delete steps must all update or remove this row.
            f.playlist.Rows.Add("A", "", "", "", "", False, False, 0, 1, 0, "Jazz", a)
            f.BaseDeDonnéesToolStripMenuItem1.PerformClick()
            Dim bdd = Global.MyRadiomatisme.My.MyProject.Forms.Frm_Bdd
            bdd.TabControl1.SelectedIndex = 2
            bdd.cb_cats.SelectedItem = "Jazz"
            bdd.dgv_musiques.ClearSelection()
            ' Only B is selected, so Button5 must remove that title alone and leave A in Jazz.
            bdd.dgv_musiques.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(11).Value = b).Selected = True
            bdd.Button5.PerformClick()
            Assert.Equal({a}, titres("Jazz"))

            bdd.TabControl1.SelectedIndex = 1
            bdd.list_cats.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(0).Value = "Jazz").Selected = True
            ' Registered before Button2, which opens the rename InputBox for the category selected
            ' just above.
            Repondre("Renommer une catégorie", "OK", "Jazz manouche")
            bdd.Button2.PerformClick()
            Assert.Equal({a}, titres("Jazz manouche"))
            ' The rename also rewrites the category cell of rows already in the playlist.
            Assert.Equal("Jazz manouche", f.playlist.Rows(0).Cells(10).Value)
            bdd.list_cats.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(0).Value = "Jazz manouche").Selected = True
            ' The dialog's colour is preset and "OK" accepts it unchanged. The expected value is
            ' therefore exactly SteelBlue, stored as its ARGB integer in Cat_Fond.
            bdd.ColorDialog1.Color = Color.SteelBlue
            Repondre("Color", "OK")
            Cliquer(bdd.Pb_BackCat)
            Assert.Equal(Color.SteelBlue.ToArgb, CInt(f.Data.Categories.Rows.Cast(Of Dts_Config.CategoriesRow).Single(Function(c) c.Cat_Nom = "Jazz manouche").Cat_Fond))
            Assert.Equal(Color.SteelBlue.ToArgb, f.playlist.Rows(0).DefaultCellStyle.BackColor.ToArgb)
            ' La couleur est enregistrée aussitôt, et « Annuler » n'en pose aucune.
            Dim base As New Dts_Config
            ' The database file is read into a separate dataset, so the check sees what is on disk
            ' rather than the live tables.
            base.ReadXml(Path.Combine(Programme.Dossier, "Database", "Database.mrm"), XmlReadMode.IgnoreSchema)
            Assert.Equal(Color.SteelBlue.ToArgb, CInt(base.Categories.Rows.Cast(Of Dts_Config.CategoriesRow).Single(Function(c) c.Cat_Nom = "Jazz manouche").Cat_Fond))
            ' Black is preset but the dialog is cancelled. The row must stay SteelBlue.
            bdd.ColorDialog1.Color = Color.Black
            Repondre("Color", "Cancel")
            Cliquer(bdd.Pb_BackCat)
            Assert.Equal(Color.SteelBlue.ToArgb, f.playlist.Rows(0).DefaultCellStyle.BackColor.ToArgb)

            ' Deleting the category empties the playlist of its row, and after reload neither its
            ' titles nor its name remain.
            bdd.Button3.PerformClick()
            Assert.Equal(0, f.playlist.Rows.Count)
            bdd.Close()
            MRM_Database.Load_Database()
            Assert.Empty(titres("Jazz manouche"))
            Assert.DoesNotContain("Jazz manouche", f.Data.Categories.Rows.Cast(Of Dts_Config.CategoriesRow).Select(Function(c) c.Cat_Nom))
        End Sub)
    End Sub

    <Fact>
    Public Sub Un_flux_ajoute_a_une_categorie_est_enregistre_avec_sa_duree()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            f.Data.Categories.AddCategoriesRow("Flux", "-1")
            f.Button4.PerformClick()
            Dim bdd = Global.MyRadiomatisme.My.MyProject.Forms.Frm_Bdd
            bdd.TabControl1.SelectedIndex = 2
            bdd.cb_cats.SelectedItem = "Flux"
            ' Registered before Button7, which shows the stream dialog.
            Quand("Ajout d'un flux", Sub(fm)
                                         Dim flux = DirectCast(fm, Frm_AddFlux)
                                         flux.TextBox1.Text = "http://127.0.0.1:9/direct"
                                         ' 3 minutes must be stored as an end of 180 seconds (3 ×
                                         ' 60).
                                         flux.nud_minute.Value = 3
                                         flux.OK_Button.PerformClick()
                                     End Sub)
            bdd.Button7.PerformClick()
            bdd.Close()
            MRM_Database.Load_Database()
            Dim m = f.Data.Musiques.Rows.Cast(Of Dts_Config.MusiquesRow).Single(Function(x) x.Mus_Cat = "Flux")
            Assert.Equal("http://127.0.0.1:9/direct", m.Mus_Fichier)
            Assert.Equal(180, CInt(m.Mus_Fin))
        End Sub)
    End Sub

#End Region

#Region "Règles de rotation"

    ''' <summary>Deux catégories de deux titres chacune ; rend les fichiers de chaque catégorie.</summary>
    Private Shared Function DeuxCategories(ByVal a As String, ByVal b As String) As Dictionary(Of String, String())
        ' Each category gets two one-second WAV files, named after it with suffixes 1 and 2. Their
        ' titles are the file names without extension. The result maps each category name to its
        ' two paths.
        Dim f = Programme.Principale
        Dim r As New Dictionary(Of String, String())
        For Each cat In {a, b}
            f.Data.Categories.AddCategoriesRow(cat, "-1")
            r(cat) = {Programme.CreerWav(cat & "1.wav", 0, 1, 0), Programme.CreerWav(cat & "2.wav", 0, 1, 0)}
            For Each w In r(cat)
                f.Data.Musiques.AddMusiquesRow(Path.GetFileNameWithoutExtension(w), "", "", "", "", "False", "False", 0, 1, 0, cat, w, "1970,1,1", "1970,1,1")
            Next
        Next
        Return r
    End Function

    ''' <summary>
    ''' The rotation timer is stopped for the whole test, so the playlist changes only when
    ''' Timer_Rotation_Tick is called explicitly below.
    ''' </summary>
    <Fact>
    Public Sub Une_regle_ecrite_dans_sa_fenetre_est_enregistree_activee_appliquee_puis_supprimee()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            Dim fichiers = DeuxCategories("RotA", "RotB")
            ' Une seule règle, active, dans le dossier : l'abandon d'une création la laisse active.
            Dim dossier = Directory.CreateDirectory(Path.Combine(Programme.Dossier, "Playlists")).FullName
            ' Removing every .mrp leaves "Autre rotation" as the only rule file. After the later
            ' deletion, it is therefore the rule the list falls back to.
            For Each mrp In Directory.GetFiles(dossier, "*.mrp")
                File.Delete(mrp)
            Next
            File.WriteAllLines(Path.Combine(dossier, "Autre rotation.mrp"), {"Clear_Pl()"})
            f.Loading_Rules("Autre rotation")
            f.Timer_Rotation.Stop()
            f.Button3.PerformClick()
            Dim rr = Global.MyRadiomatisme.My.MyProject.Forms.Frm_RotationRules
            Assert.True(rr.Visible)
            ' Cancelling the name prompt must leave the already loaded rule untouched.
            Repondre("Nouvelle règle de rotation", "Cancel")
            rr.Button9.PerformClick()
            Assert.Equal({"Clear_Pl()"}, f.rules)
            Repondre("Nouvelle règle de rotation", "OK", "Test rotation")
            rr.Button9.PerformClick()
            rr.cb_rules.SelectedItem = "Test rotation"
            ' Registered before Button12, which opens the category chooser; RotA is picked there.
            Quand("Choisissez une catégorie", Sub(fm)
                                                  Dim choix = DirectCast(fm, Frm_RotationChooseCat)
                                                  choix.cb_cats.SelectedItem = "RotA"
                                                  choix.Button1.PerformClick()
                                              End Sub)
            ' This sequence of buttons edits the rule's lines. Its net result is checked through
            ' the saved file: exactly Clear_Pl() then From_Cat(RotA).
            rr.Button12.PerformClick()
            rr.Button1.PerformClick()
            rr.Button5.PerformClick()
            rr.lb_rules.SelectedIndex = 2
            rr.Button13.PerformClick()
            rr.Button13.PerformClick()
            rr.lb_rules.ClearSelected()
            rr.lb_rules.SelectedIndex = 2
            rr.Button16.PerformClick()
            rr.Button7.PerformClick()
            Dim regle = Path.Combine(Programme.Dossier, "Playlists", "Test rotation.mrp")
            Assert.Equal({"Clear_Pl()", "From_Cat(RotA)"}, File.ReadAllLines(regle))

            rr.bt_Active.PerformClick()
            Assert.Equal("Test rotation", f.lbl_rot_rules.Text)
            ' A RotB title is queued so the first tick has something for Clear_Pl() to remove.
            f.Add_To_Playlist(fichiers("RotB")(0))
            ' The two ticks show the rule's lines taking effect in order. After the first the
            ' playlist is empty, and after the second it holds one row from RotA.
            Appeler("Timer_Rotation_Tick", Nothing, EventArgs.Empty)
            Assert.Equal(0, f.playlist.Rows.Count)
            Appeler("Timer_Rotation_Tick", Nothing, EventArgs.Empty)
            Assert.Equal("RotA", f.playlist.Rows.Cast(Of DataGridViewRow).Single.Cells(10).Value)

            ' Une ligne non enregistrée, puis une nouvelle règle : le « Oui » à la question l'enregistre.
            rr.Button5.PerformClick()
            Repondre("Nouvelle règle de rotation", "OK", "Test rotation bis")
            Repondre("Règles de rotation", "Yes")
            rr.Button9.PerformClick()
            Assert.Equal({"Clear_Pl()", "From_Cat(RotA)", "Clear_Pl()"}, File.ReadAllLines(regle))
            ' The second rule file is deleted so it does not become a rule that later steps or
            ' tests could pick up.
            File.Delete(Path.Combine(dossier, "Test rotation bis.mrp"))
            rr.cb_rules.SelectedItem = "Test rotation"

            ' Après la suppression, la liste montre la règle restante, qui devient courante.
            Repondre("Avertissement", "Yes")
            rr.Button10.PerformClick()
            Assert.False(File.Exists(regle))
            Assert.Equal("Aucune", f.lbl_rot_rules.Text)
            Assert.Null(f.rules)
            Assert.Equal({"Clear_Pl()"}, rr.lb_rules.Items.Cast(Of String))
            ' The playlist is emptied and the rotation timer restarted, so later tests start from
            ' the usual state.
            rr.Close()
            f.playlist.Rows.Clear()
            f.Timer_Rotation.Start()
        End Sub)
    End Sub

    ''' <summary>
    ''' The rule has a header line, Clear_Pl(), an Add_File of a known title and two From_Cat(RempB)
    ''' lines. With nud_NumFilesPl at 3, six ticks must end at exactly three rows: the known title,
    ''' then two RempB titles.
    ''' </summary>
    <Fact>
    Public Sub La_regle_active_remplit_la_playlist_jusqu_au_nombre_de_fichiers_voulu()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            Dim fichiers = DeuxCategories("RempA", "RempB")
            Dim seul = Programme.CreerWav("regle_seul.wav", 0, 1, 0)
            Directory.CreateDirectory(Path.Combine(Programme.Dossier, "Playlists"))
            File.WriteAllLines(Path.Combine(Programme.Dossier, "Playlists", "Remplissage.mrp"), {"#PLAYLIST GENERALE", "Clear_Pl()", "Add_File(" & seul & ")", "From_Cat(RempB)", "From_Cat(RempB)"})
            f.Timer_Rotation.Stop()
            f.Loading_Rules("Remplissage")
            f.nud_NumFilesPl.Value = 3
            f.Add_To_Playlist(seul)
            For n = 1 To 6
                Appeler("Timer_Rotation_Tick", Nothing, EventArgs.Empty)
            Next
            Dim lignes = f.playlist.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(11).Value)).ToList
            Assert.Equal(3, lignes.Count)
            Assert.Equal(seul, lignes(0))
            ' From_Cat ne prend que dans sa catégorie (le tirage, lui, peut reprendre un titre après quatre essais).
            Assert.All(lignes.Skip(1), Sub(l) Assert.Contains(l, fichiers("RempB")))
            ' Loading "Aucune" and restarting the timer return the window to the state other tests
            ' expect.
            f.Loading_Rules("Aucune")
            f.playlist.Rows.Clear()
            f.Timer_Rotation.Start()
        End Sub)
    End Sub

    ''' <summary>
    ''' Every title carries a last-broadcast time of now. Two ticks must still add two rows, the
    ''' second from RecA, so the draw must fall back to recent titles rather than adding nothing.
    ''' </summary>
    <Fact>
    Public Sub Le_tirage_reprend_un_titre_passe_dans_l_heure_au_lieu_de_bloquer()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            Dim fichiers = DeuxCategories("RecA", "RecB")
            ' Tous les titres de la base sont passés à l'antenne il y a moins d'une heure.
            For Each m As Dts_Config.MusiquesRow In f.Data.Musiques.Rows
                m.Mus_LastDiff = Date.Now.ToString
            Next
            Directory.CreateDirectory(Path.Combine(Programme.Dossier, "Playlists"))
            File.WriteAllLines(Path.Combine(Programme.Dossier, "Playlists", "Recents.mrp"), {"From_CatRandom()", "From_Cat(RecA)"})
            f.Timer_Rotation.Stop()
            f.playlist.Rows.Clear()
            f.Loading_Rules("Recents")
            Appeler("Timer_Rotation_Tick", Nothing, EventArgs.Empty)
            Appeler("Timer_Rotation_Tick", Nothing, EventArgs.Empty)
            Assert.Equal(2, f.playlist.Rows.Count)
            Assert.Contains(CStr(f.playlist.Rows(1).Cells(11).Value), fichiers("RecA"))
            f.Loading_Rules("Aucune")
            f.playlist.Rows.Clear()
            f.Timer_Rotation.Start()
        End Sub)
    End Sub

#End Region

#Region "Evènements et publicité"

    ''' <summary>Fait passer l'heure donnée (et une seconde de plus) en appelant le gestionnaire de la minuterie.</summary>
    Private Shared Sub Passer(ByVal heure As Date, ByVal minuterie As String)
        ' The handler is called every 100 ms until 1.2 s past the target. The target second is
        ' then seen even if one wait runs long. For a target 2 s away, that means about 32 calls.
        Do While Date.Now < heure.AddSeconds(1.2)
            Appeler(minuterie, Nothing, EventArgs.Empty)
            Programme.Attendre(100)
        Loop
    End Sub

    Private Shared Function Fichiers() As List(Of String)
        ' Column 11 of the playlist holds each row's file path.
        Return Programme.Principale.playlist.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(11).Value)).ToList
    End Function

    ''' <summary>
    ''' Three events share the same time. "Top" is today's, with files a;b. "Autre jour" is on the
    ''' next weekday, for example DayOfWeek 6 gives (6 + 1) Mod 7 = 0. The third event has no files.
    ''' </summary>
    <Fact>
    Public Sub Un_evenement_du_jour_a_son_heure_est_lance_par_sa_minuterie()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            Dim a = Programme.CreerWav("evt_a.wav", 0, 1, 0)
            Dim b = Programme.CreerWav("evt_b.wav", 0, 1, 0)
            Dim autre = Programme.CreerWav("evt_autre.wav", 0, 1, 0)
            Dim heure = Date.Now.AddSeconds(1)
            f.Data.Evenements.Clear()
            ' Files are joined with ";". The time is written as HH:mm:ss, so the event can only
            ' match during that one second.
            f.Data.Evenements.AddEvenementsRow("Top", f.NumToDay(heure.DayOfWeek), heure.ToString("HH:mm:ss"), True, False, False, 0, a & ";" & b, "False", False)
            f.Data.Evenements.AddEvenementsRow("Autre jour", f.NumToDay((heure.DayOfWeek + 1) Mod 7), heure.ToString("HH:mm:ss"), False, False, False, 0, autre, "False", False)
            ' Un évènement dont tous les fichiers ont été retirés échoue sans arrêter la rotation.
            f.Data.Evenements.AddEvenementsRow("Sans fichier", f.NumToDay(heure.DayOfWeek), heure.ToString("HH:mm:ss"), False, False, False, 0, Nothing, "False", False)
            ' The queued title must be gone afterwards: the expected playlist is exactly a then b,
            ' so the event replaces what was queued.
            f.Add_To_Playlist(autre)
            Passer(heure, "Timer_Events_Tick")
            Assert.Equal({a, b}, Fichiers())
            ' The empty event must not leave the rotation timer disabled.
            Assert.True(f.Timer_Rotation.Enabled)
            f.Data.Evenements.Clear()
            f.playlist.Rows.Clear()
        End Sub)
    End Sub

    ''' <summary>
    ''' The event is created only through its window, checked against the reloaded database, fired
    ''' by its timer, then deleted through the window and checked again.
    ''' </summary>
    <Fact>
    Public Sub Un_evenement_cree_dans_sa_fenetre_est_enregistre_charge_sa_regle_a_son_heure_puis_est_supprime()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            Directory.CreateDirectory(Path.Combine(Programme.Dossier, "Playlists"))
            File.WriteAllLines(Path.Combine(Programme.Dossier, "Playlists", "Soirée.mrp"), {"From_CatRandom()"})
            f.Data.Evenements.Clear()
            f.Button8.PerformClick()
            Dim ev = Global.MyRadiomatisme.My.MyProject.Forms.Frm_Evenements
            Assert.True(ev.Visible)
            ev.Button1.PerformClick()
            ev.lv_events.Rows(0).Selected = True
            ' The time is set 3 seconds ahead, leaving room to fill in the form before it arrives.
            Dim heure = Date.Now.AddSeconds(3)
            ev.txtNom.Text = "Soirée"
            ' Day check boxes are looked up by name, "cb_" plus the NumToDay name of the event's
            ' weekday.
            Dim jour = DirectCast(ev.Panel3.Controls("cb_" & f.NumToDay(heure.DayOfWeek)), CheckBox)
            jour.Checked = True
            ev.nud_heure.Value = heure.Hour
            ev.nud_minute.Value = heure.Minute
            ev.nud_seconde.Value = heure.Second
            ' Tab 2 is the rule-loading type. It is stored as Evt_Type "2", with the rule name in
            ' Evt_Param.
            ev.TC_Type.SelectedIndex = 2
            ev.cb_rules.SelectedItem = "Soirée"
            ' Tous les jours décochés, l'évènement se rouvre (puis retrouve son jour).
            jour.Checked = False
            ev.lv_events.ClearSelection()
            ev.lv_events.Rows(0).Selected = True
            Assert.False(jour.Checked)
            jour.Checked = True
            ev.Close()

            MRM_Database.Load_Database()
            Dim e = f.Data.Evenements(0)
            Assert.Equal({"Soirée", f.NumToDay(heure.DayOfWeek), heure.ToString("HH:mm:ss"), "2", "Soirée"}, {e.Evt_Nom, e.Evt_Jours, e.Evt_Heure, CStr(e.Evt_Type), e.Evt_Param})
            f.Timer_Rotation.Stop()
            ' The rotation timer is stopped while the event timer runs, so only the event changes
            ' the active rule, shown in lbl_rot_rules.
            Passer(heure, "Timer_Events_Tick")
            Assert.Equal("Soirée", f.lbl_rot_rules.Text)
            f.Loading_Rules("Aucune")
            f.Timer_Rotation.Start()

            f.EvènementsHorairesToolStripMenuItem.PerformClick()
            ev = Global.MyRadiomatisme.My.MyProject.Forms.Frm_Evenements
            Assert.Equal("Soirée", ev.lv_events.Rows(0).Cells(0).Value)
            ev.lv_events.Rows(0).Selected = True
            ev.Button2.PerformClick()
            ev.Close()
            MRM_Database.Load_Database()
            Assert.Equal(0, f.Data.Evenements.Count)
        End Sub)
    End Sub

    ''' <summary>
    ''' One jingle before, three spots and one jingle after are registered, and a two-spot break is
    ''' scheduled 2 seconds ahead. The playlist must then hold four rows: the before-jingle, two
    ''' distinct spots, then the after-jingle.
    ''' </summary>
    <Fact>
    Public Sub Une_plage_de_publicite_a_son_heure_construit_la_coupure_dans_la_playlist()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            Dim decro = Programme.CreerWav("pub_decro.wav", 0, 1, 0)
            Dim spots = {Programme.CreerWav("pub_spot1.wav", 0, 1, 0), Programme.CreerWav("pub_spot2.wav", 0, 1, 0), Programme.CreerWav("pub_spot3.wav", 0, 1, 0)}
            Dim raccro = Programme.CreerWav("pub_raccro.wav", 0, 1, 0)
            ' All four tables are emptied first, so the window lists exactly the three spots
            ' registered here.
            f.Data.FilesDecro.Clear() : f.Data.FilesSpots.Clear() : f.Data.FilesRaccro.Clear() : f.Data.PlagesPub.Clear()
            f.Data.FilesDecro.AddFilesDecroRow(decro)
            For Each s In spots
                f.Data.FilesSpots.AddFilesSpotsRow(s)
            Next
            f.Data.FilesRaccro.AddFilesRaccroRow(raccro)
            f.Button9.PerformClick()
            Dim pp = Global.MyRadiomatisme.My.MyProject.Forms.Frm_PlagesPub
            Assert.Equal(3, pp.lb_spots.Items.Count)
            Dim heure = Date.Now.AddSeconds(2)
            pp.nud_heures.Value = heure.Hour
            pp.nud_minutes.Value = heure.Minute
            pp.nud_secondes.Value = heure.Second
            pp.nud_nbspots.Value = 2
            pp.Button8.PerformClick()
            ' The schedule list shows each break as its HH:mm:ss time followed by the spot count.
            Assert.Equal(heure.ToString("HH:mm:ss") & " - 2 spot(s)", pp.lb_horaires.Items(0))
            pp.Close()

            f.Add_To_Playlist(decro)
            f.Timer_Rotation.Stop()
            Passer(heure, "Timer_Publicite_Tick")
            f.Timer_Rotation.Start()
            Dim l = Fichiers()
            Assert.Equal(4, l.Count)
            Assert.Equal(decro, l(0))
            Assert.Equal(raccro, l(3))
            ' Intersecting with the spot list counts distinct spots. Two means the break did not
            ' use the same spot twice.
            Assert.Equal(2, l.Skip(1).Take(2).Intersect(spots).Count)
            ' Every row of the break has cell 5 set to true.
            Assert.All(f.playlist.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.True(CBool(r.Cells(5).Value)))
            f.Data.PlagesPub.Clear()
            f.playlist.Rows.Clear()
        End Sub)
    End Sub

#End Region

#Region "Micro"

    <Fact>
    Public Sub Le_micro_ouvert_baisse_la_musique_et_la_rend_a_sa_fermeture()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            ' BASS_ChannelGetLevel packs the left level in the low word and the right in the high
            ' word, so the mask keeps the left level of the channel now playing.
            Dim niveau = Function() Un4seen.Bass.Bass.BASS_ChannelGetLevel(f.Channels(f.currentChannel)) And &HFFFF
            f.playlist.Rows.Clear()
            ' A 30-second file keeps playing across every wait below.
            f.Add_To_Playlist(Programme.CreerWav("micro.wav", 0, 30, 0))
            f.VolBar.Value = 90
            ' Music at 90 and microphone volume at 40 set the expected ratio while the mic is
            ' open: 0.4 / 0.9 ≈ 0.444. It is accepted between about 0.394 and 0.494.
            f.Data.Config(0).Aud_Vol = 90
            f.Data.Config(0).Mic_Vol = 40
            f.Play_Next(f.playlist.Rows(0))
            Programme.Attendre(300)
            Dim avant = niveau()
            f.MicroToolStripMenuItem1.PerformClick()
            ' Each 800 ms wait lets the level settle after the volume change before it is sampled.
            Programme.Attendre(800)
            Assert.True(f.micIsActive)
            Assert.Equal("Micro on", f.lbl_state_mic.Text)
            Dim pendant = niveau()
            f.MicroToolStripMenuItem1.PerformClick()
            Programme.Attendre(800)
            Assert.False(f.micIsActive)
            Dim apres = niveau()
            ' Button2 is clicked before the assertions, so it runs whatever levels were measured.
            f.Button2.PerformClick()
            Assert.InRange(pendant / avant, 0.4 / 0.9 - 0.05, 0.4 / 0.9 + 0.05)
            ' After the mic closes, the level must return to within 5% of the level before it
            ' opened.
            Assert.InRange(apres / avant, 0.95, 1.05)
        End Sub)
    End Sub

    <Fact>
    Public Sub Le_volume_du_micro_regle_dans_sa_fenetre_reste_a_enregistrer_apres_sa_fermeture()
        Programme.Executer(Sub()
            Dim f = Programme.Principale
            ' Une carte enregistrée qui n'existe plus laisse la fenêtre s'ouvrir, sans carte choisie.
            Global.MyRadiomatisme.My.MyProject.Forms.Frm_Mic.Dispose()
            f.Data.Config(0).Mic_Card = 5
            f.MicroToolStripMenuItem.PerformClick()
            ' The saved card is reset right after the window opens, so the unavailable value does
            ' not carry into later tests.
            f.Data.Config(0).Mic_Card = 0
            Dim mic = Global.MyRadiomatisme.My.MyProject.Forms.Frm_Mic
            Assert.True(mic.Visible)
            Assert.Equal(-1, mic.cb_cartes.SelectedIndex)
            mic.cb_Mic.Checked = True
            mic.MicBar.Value = 25
            ' Setting Value alone does not raise Scroll, so OnScroll is called explicitly to make
            ' the window apply the new volume.
            Programme.Appeler(mic.MicBar, "OnScroll", EventArgs.Empty)
            mic.cb_Mic.Checked = False
            Assert.Equal(25, CInt(f.Data.Config(0).Mic_Vol))
            mic.Close()
            ' Valeur que la fermeture du programme enregistre (Frm_Main_FormClosing).
            Assert.Equal(25, Global.MyRadiomatisme.My.MyProject.Forms.Frm_Mic.MicBar.Value)
        End Sub)
    End Sub

#End Region

End Class
