' Keeps the categories and tracks of Frm_Main.Data in step with two views: list_cats on tab 1 for
' categories, and cb_cats with dgv_musiques for the tracks of one category. MAJ_Categories refills
' whichever view is shown. Choosing a category in cb_cats leads to MAJ_Musiques, which loads that
' category's tracks. Every add path (file dialog, folder scan, drag and drop or stream address)
' writes the same values to the grid and to Musiques, then calls Save_Database and MajNumFiles. A
' category must be selected in cb_cats first, since each new track takes its category from that
' selection.
Option Explicit On
Imports Un4seen

''' <summary>
''' Database form with categories, each with a playlist background colour, and the tracks in each
''' category. Every change is written to Frm_Main.Data and saved at once. Rows already in
''' Frm_Main.playlist are patched to match.
''' </summary>
Public Class Frm_Bdd
    ''' <summary>
    ''' The loop counters are shared fields, so a method called inside a loop must not use that
    ''' loop's counter. This is why the batch add counts with iFichier/iDernierFichier: the
    ''' per-file add and MajNumFiles use neither.
    ''' </summary>
    Private i1, iMusique, iDerniereSelection, nbSupprimees, dureeFlux, iPlaylist, iFichier, iDernierFichier As Integer
    ''' <summary>
    ''' Row buffer filled by CheckForDBNull. For a category, index 0 is the name and 1 the stored
    ''' colour. For a track, 10 is the category and 11 the file path or address, matching the grid
    ''' columns of the same numbers.
    ''' </summary>
    Private valeurs() As Object
    ''' <summary>
    ''' Sum of column 8 over every row of dgv_musiques, rebuilt from zero by MajNumFiles.
    ''' </summary>
    Private dureeTotale As Long
    ''' <summary>
    ''' Category that MAJ_Musiques last loaded; picking the same name again while the grid has rows
    ''' skips the reload.
    ''' </summary>
    Public currentCat As String
    Private nomCategorie As String
    Private ofd As OpenFileDialog
    Private fbd As FolderBrowserDialog
    ''' <summary>
    ''' Holds the tags of one file or address at a time; each add path opens it, copies its fields
    ''' into grid and table, and closes it before the next.
    ''' </summary>
    Private tags As MRM_Tags
    ''' <summary>
    ''' Set to True only while a batch add or a track deletion runs.
    ''' </summary>
    Private isRunning As Boolean

    ''' <summary>
    ''' With forCats, rebuilds list_cats in the order of Categories, which Pb_BackCat_Click and
    ''' list_cats_SelectionChanged rely on when they use a grid row index as a table index.
    ''' Otherwise it rebuilds cb_cats only when nothing is selected or forceMAJ is set. Selecting
    ''' index 0 then raises cb_cats_SelectedIndexChanged, which loads the first category's tracks
    ''' into the grid just cleared.
    ''' </summary>
    Private Sub MAJ_Categories(Optional ByVal forCats As Boolean = True, Optional ByVal forceMAJ As Boolean = False)
        If forCats Then
            ' Sous Mono, la grille lève SelectionChanged avant d'ôter ses lignes : la ligne 0 que le
            ' gestionnaire resélectionnerait resterait sélectionnée hors de la grille.
            RemoveHandler list_cats.SelectionChanged, AddressOf list_cats_SelectionChanged
            list_cats.Rows.Clear()
            AddHandler list_cats.SelectionChanged, AddressOf list_cats_SelectionChanged
            For i1 = 0 To Frm_Main.Data.Categories.Count - 1
                With Frm_Main.Data.Categories(i1)
                    valeurs = CheckForDBNull(.ItemArray)
                    list_cats.Rows.Add(valeurs(0))
                    ' The colour is stored as ARGB text; a new category gets "-1", which is
                    ' 0xFFFFFFFF, so opaque white.
                    list_cats.Rows(list_cats.Rows.Count - 1).DefaultCellStyle.BackColor = Color.FromArgb(CInt(valeurs(1)))
                End With
            Next
        Else
            If cb_cats.SelectedIndex = -1 Or forceMAJ Then
                cb_cats.Items.Clear()
                cb_cats.Text = Nothing
                dgv_musiques.Rows.Clear()
                For i1 = 0 To Frm_Main.Data.Categories.Count - 1
                    With Frm_Main.Data.Categories(i1)
                        valeurs = CheckForDBNull(.ItemArray)
                        cb_cats.Items.Add(valeurs(0))
                    End With
                Next
                If cb_cats.Items.Count > 0 Then cb_cats.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' A cancelled or blank InputBox gives an empty name and nothing happens. Names are compared
    ''' ignoring case, so "Rock" is refused when "rock" exists. cbcats_MAJ also puts the name into
    ''' cb_cats, so the tracks tab lists it without a forced refresh.
    ''' </summary>
    Private Sub Add_Categorie(Optional ByVal cbcats_MAJ As Boolean = False)
        nomCategorie = InputBox("Entrer le nom de la catégorie : ", "", "")
        nomCategorie = nomCategorie.Trim
        If Not nomCategorie = "" Then
            For i1 = 0 To Frm_Main.Data.Categories.Count - 1
                valeurs = CheckForDBNull(Frm_Main.Data.Categories(i1).ItemArray)
                If valeurs(0).ToString.ToLower = nomCategorie.ToLower Then
                    MessageBox.Show("Cette catégorie existe déjà." & vbCrLf & "Veuillez choisir un autre nom.", "Catégories")
                    Exit Sub
                End If
            Next
            Frm_Main.Data.Categories.AddCategoriesRow(nomCategorie, CStr(-1))
            If cbcats_MAJ Then cb_cats.Items.Add(nomCategorie)
            Save_Database()
            MAJ_Categories()
        End If
    End Sub

    ''' <summary>
    ''' Answering Yes to the duplicate warning jumps back to renommer and prompts again; No leaves
    ''' everything unchanged. The playlist, Categories and Musiques are all updated before the grid
    ''' is refilled, because each loop finds its rows by comparing with list_cats.SelectedRows(0),
    ''' which holds the old name until MAJ_Categories runs.
    ''' </summary>
    Private Sub Rename_Categorie()
        If list_cats.SelectedRows.Count > 0 Then
renommer:
            nomCategorie = InputBox("Entrer le nouveau nom pour la catégorie :", "Renommer une catégorie", CStr(list_cats.SelectedRows(0).Cells(0).Value))
            nomCategorie = nomCategorie.Trim
            ' An identical name ends the rename; an empty one fails the next test and changes
            ' nothing.
            If list_cats.SelectedRows(0).Cells(0).Value = nomCategorie Then Exit Sub
            If Not nomCategorie = "" Then
                For i1 = 0 To Frm_Main.Data.Categories.Count - 1
                    valeurs = CheckForDBNull(Frm_Main.Data.Categories(i1).ItemArray)
                    If valeurs(0).ToString.ToLower = nomCategorie.ToLower Then
                        If MessageBox.Show("La catégorie éxiste déjà." & vbCrLf & _
                                        "Voulez-vous choisir un autre nom ?", "Catégories", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                            GoTo renommer
                        Else
                            Exit Sub
                        End If
                    End If
                Next
                ' Playlist column 10 holds the category name; the match ignores case, like the
                ' table loops below.
                For i1 = 0 To Frm_Main.playlist.Rows.Count - 1
                    If Frm_Main.playlist.Rows(i1).Cells(10).Value.ToString.ToLower = _
                       list_cats.SelectedRows(0).Cells(0).Value.ToString.ToLower Then
                        Frm_Main.playlist.Rows(i1).Cells(10).Value = nomCategorie
                        Application.DoEvents()
                    End If
                Next
                ' Only the first match is renamed, since Add_Categorie and this method keep names
                ' unique ignoring case.
                For i1 = 0 To Frm_Main.Data.Categories.Count - 1
                    valeurs = CheckForDBNull(Frm_Main.Data.Categories(i1).ItemArray)
                    If valeurs(0).ToString.ToLower = list_cats.SelectedRows(0).Cells(0).Value.ToString.ToLower Then
                        Frm_Main.Data.Categories(i1).Cat_Nom = nomCategorie
                        Exit For
                    End If
                    Application.DoEvents()
                Next
                ' Every track of the old category is moved, not only the first.
                For i1 = 0 To Frm_Main.Data.Musiques.Count - 1
                    valeurs = CheckForDBNull(Frm_Main.Data.Musiques(i1).ItemArray)
                    If valeurs(10).ToString.ToLower = list_cats.SelectedRows(0).Cells(0).Value.ToString.ToLower Then
                        Frm_Main.Data.Musiques(i1).Mus_Cat = nomCategorie
                    End If
                    Application.DoEvents()
                Next
                Save_Database()
                MAJ_Categories()
                ' Forced, so cb_cats drops the old name even while it has a selection; this also
                ' clears dgv_musiques and reloads the first category.
                MAJ_Categories(False, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the tracks first, then the playlist rows, then the category itself. Each step
    ''' compares with the selected grid row, which keeps the name until MAJ_Categories refills the
    ''' grid.
    ''' </summary>
    Private Sub Supprimer_Categorie()
        If list_cats.SelectedRows.Count > 0 Then
            nbSupprimees = 0
            For i1 = 0 To Frm_Main.Data.Musiques.Count - 1
                ' nbSupprimees counts the rows deleted so far. The index i1 - nbSupprimees expects
                ' each Delete to take its row out of the table, so the next row moves into the same
                ' index.
                If Frm_Main.Data.Musiques(i1 - nbSupprimees).Mus_Cat.ToLower = list_cats.SelectedRows(0).Cells(0).Value.ToString.ToLower Then
                    Frm_Main.Data.Musiques(i1 - nbSupprimees).Delete()
                    nbSupprimees += 1
                End If
                Application.DoEvents()
            Next
            Frm_Main.Timer_Rotation.Stop()
            ' The For bound is computed once, so after removals i1 can pass the last row; the next
            ' test then ends the loop. After a removal, i1 -= 1 makes the loop look again at the
            ' same index, where the next row has moved. Example: with rows A and B both in the
            ' category, A is removed at 0, i1 goes back to -1 and then to 0, and B is removed
            ' there.
            For i1 = 0 To Frm_Main.playlist.Rows.Count - 1
                If i1 > Frm_Main.playlist.Rows.Count - 1 Then Exit For
                If Frm_Main.playlist.Rows(i1).Cells(10).Value.ToString.ToLower = _
                   list_cats.SelectedRows(0).Cells(0).Value.ToString.ToLower Then
                    Frm_Main.playlist.Rows.Remove(Frm_Main.playlist.Rows(i1))
                    i1 -= 1
                    Application.DoEvents()
                End If
            Next
            Frm_Main.Timer_Rotation.Start()
            For i1 = 0 To Frm_Main.Data.Categories.Count - 1
                If Frm_Main.Data.Categories(i1).Cat_Nom.ToLower = list_cats.SelectedRows(0).Cells(0).Value.ToString.ToLower Then
                    ' Only one category row is deleted, since names are unique ignoring case.
                    Frm_Main.Data.Categories(i1).Delete()
                    Exit For
                End If
                Application.DoEvents()
            Next
            Save_Database()
            MAJ_Categories()
            MAJ_Categories(False, True)
        End If
    End Sub

    ''' <summary>
    ''' Cancel leaves the tables untouched. The filter's first entry is Frm_Main.extensions, and
    ''' AddToMusicList still skips any chosen file whose extension is not in that text. No progress
    ''' is shown for this batch.
    ''' </summary>
    Private Sub Add_Files()
        If cb_cats.SelectedIndex > -1 Then
            ofd = New OpenFileDialog
            ofd.Filter = Frm_Main.extensions & "|" & _
                         "Playlists|" & Frm_Main.extensions_playlist
            ofd.Multiselect = True
            ofd.FileName = Nothing
            If ofd.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
                isRunning = True
                AddToMusicList(ofd.FileNames)
                isRunning = False
                Save_Database()
                MajNumFiles()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The duration comes from Frm_AddFlux and goes to column 8, the value MajNumFiles adds up,
    ''' while column 7 stays 0. Tags are read from the address itself.
    ''' </summary>
    Private Sub Add_URL()
        If cb_cats.SelectedIndex > -1 Then
            If Frm_AddFlux.ShowDialog = Windows.Forms.DialogResult.OK Then
                dureeFlux = Frm_AddFlux.Durée
                tags = New MRM_Tags(Frm_AddFlux.Adresse, 0)
                ' Grid and table get the same values in the same order; the table takes the two
                ' flags as text and has two extra trailing fields.
                dgv_musiques.Rows.Add(tags.Titre, _
                                      tags.Artiste, _
                                      tags.Album, _
                                      tags.Genre, _
                                      tags.Année, _
                                      False, _
                                      False, _
                                      0, _
                                      dureeFlux, _
                                      0, _
                                      cb_cats.Items(cb_cats.SelectedIndex), _
                                      Frm_AddFlux.Adresse)

                Frm_Main.Data.Musiques.AddMusiquesRow(tags.Titre, _
                              tags.Artiste, _
                              tags.Album, _
                              tags.Genre, _
                              tags.Année, _
                              CStr(False), _
                              CStr(False), _
                              0, _
                              dureeFlux, _
                              0, _
                              CStr(cb_cats.Items(cb_cats.SelectedIndex)), _
                              Frm_AddFlux.Adresse, _
                              "1970,1,1", "1970,1,1")
                tags.Close(True)
                tags = Nothing
                Save_Database()
                MajNumFiles()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads only for a non-blank name that differs from currentCat, or when the grid is empty,
    ''' or when isForced is set. Example: picking the category already shown with 40 rows does
    ''' nothing, while Button6_Click forces a reload after editing. A track belongs to the category
    ''' only by exact, case-sensitive equality.
    ''' </summary>
    Public Sub MAJ_Musiques(ByVal Catégorie As String, Optional ByVal isForced As Boolean = False)
        If Not Catégorie.Trim = "" AndAlso (Not Catégorie = currentCat Or dgv_musiques.Rows.Count = 0 Or isForced) Then
            dgv_musiques.Rows.Clear()
            ' The label is shown, and DoEvents lets it paint before the loop, which does not
            ' yield.
            lblWaitPlease.Show()
            Application.DoEvents()
            For i1 = 0 To Frm_Main.Data.Musiques.Count - 1
                With Frm_Main.Data.Musiques(i1)
                    If .Mus_Cat = Catégorie Then
                        valeurs = CheckForDBNull(.ItemArray)
                        ' Une valeur par colonne de la grille (13) : Mono refuse les valeurs en trop.
                        dgv_musiques.Rows.Add(valeurs(0), _
                                              valeurs(1), _
                                              valeurs(2), _
                                              valeurs(3), _
                                              valeurs(4), _
                                              valeurs(5), _
                                              valeurs(6), _
                                              valeurs(7), _
                                              valeurs(8), _
                                              valeurs(9), _
                                              valeurs(10), _
                                              valeurs(11), _
                                              valeurs(12))
                    End If
                End With
            Next
            lblWaitPlease.Hide()
            MajNumFiles()
            currentCat = Catégorie
        End If
    End Sub

    ''' <summary>
    ''' Writes values into the first cells of one dgv_musiques row, cell i taking values(i). A
    ''' negative index is ignored. An index past the last row, or more values than columns, throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub MAJ_OneRow(ByVal index As Integer, ByVal values() As String)
        If index >= 0 Then
            For i As Integer = 0 To values.Length - 1
                dgv_musiques.Rows(index).Cells(i).Value = values(i)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each pass works on SelectedRows(0) and then removes that row from the grid, so the next
    ''' selected row becomes SelectedRows(0); the count is taken beforehand because it shrinks. The
    ''' table row removed is the first one with the same path in column 11 and the same category in
    ''' column 10. Two grid rows for one file in one category therefore remove one table row each.
    ''' </summary>
    Private Sub Supprimer_Musique()
        If cb_cats.SelectedIndex > -1 Then
            LblNumFiles.ForeColor = Color.Red
            LblNumFiles.Text = "Suppression en cours..."
            isRunning = True
            iDerniereSelection = dgv_musiques.SelectedRows.Count - 1
            For i1 = 0 To iDerniereSelection
                For iMusique = 0 To Frm_Main.Data.Musiques.Count - 1
                    valeurs = CheckForDBNull(Frm_Main.Data.Musiques(iMusique).ItemArray)
                    If valeurs(11) = dgv_musiques.SelectedRows(0).Cells(11).Value AndAlso _
                       valeurs(10) = dgv_musiques.SelectedRows(0).Cells(10).Value Then
                        Frm_Main.Data.Musiques.RemoveMusiquesRow(Frm_Main.Data.Musiques(iMusique))
                        Exit For
                    End If
                Next
                dgv_musiques.Rows.Remove(dgv_musiques.SelectedRows(0))
                ' Refreshed on passes 0, 5, 10 and so on: with 12 rows selected it shows "Fichier
                ' 1 sur 12", then "Fichier 6 sur 12", then "Fichier 11 sur 12".
                If i1 Mod 5 = 0 Then
                    LblNumFiles.Text = "Fichier " & (i1 + 1) & " sur " & (iDerniereSelection + 1)
                    Application.DoEvents()
                End If
            Next
            isRunning = False
            LblNumFiles.ForeColor = Color.Black
            Save_Database()
            MajNumFiles()
        End If
    End Sub

    ''' <summary>
    ''' Column 8 holds the end point from GetSilenceLength for files and the entered duration for
    ''' streams. The sum goes to Bass.Utils.FixTimespan as seconds, so 3725 reads as one hour, two
    ''' minutes and five seconds. The "s" is added only above one row, so both 0 and 1 read
    ''' "fichier".
    ''' </summary>
    Public Sub MajNumFiles()
        dureeTotale = 0
        For i1 = 0 To dgv_musiques.Rows.Count - 1
            dureeTotale += dgv_musiques.Rows(i1).Cells(8).Value
        Next
        LblNumFiles.Text = "Durée : " & Bass.Utils.FixTimespan(dureeTotale, "HHMMSS") & _
                           "     " & dgv_musiques.Rows.Count & " fichier"
        If dgv_musiques.Rows.Count > 1 Then LblNumFiles.Text &= "s"
    End Sub

    ''' <summary>
    ''' Adds one file to the grid and to Musiques with the same values; the grid gets debut and fin
    ''' as Single, the table as Decimal. The category comes from cb_cats.SelectedIndex, which must
    ''' not be -1. Add_Files checks this directly, and drag and drop checks it through
    ''' dgv_musiques_DragOver.
    ''' </summary>
    Private Sub AddToMusicList(ByVal Fichier As String)
        Dim debut, fin As Single
        ' Contains tests a substring of the extensions filter text, so ".mp3" matches inside a
        ' pattern list. A file without extension, which any text would contain, is not added.
        If IO.Path.GetExtension(Fichier) <> "" AndAlso Frm_Main.extensions.Contains(IO.Path.GetExtension(Fichier)) Then
            ' debut and fin start at 0 and are stored as start and end points after this call.
            Frm_Main.GetSilenceLength(Fichier, debut, fin)
            tags = New MRM_Tags(Fichier, 0)
            dgv_musiques.Rows.Add(tags.Titre, _
                                  tags.Artiste, _
                                  tags.Album, _
                                  tags.Genre, _
                                  tags.Année, _
                                  False, _
                                  False, _
                                  debut, _
                                  fin, _
                                  0, _
                                  cb_cats.Items(cb_cats.SelectedIndex), _
                                  Fichier)

            Frm_Main.Data.Musiques.AddMusiquesRow(tags.Titre, _
                                                  tags.Artiste, _
                                                  tags.Album, _
                                                  tags.Genre, _
                                                  tags.Année, _
                                                  CStr(False), _
                                                  CStr(False), _
                                                  CDec(debut), _
                                                  CDec(fin), _
                                                  0, _
                                                  CStr(cb_cats.Items(cb_cats.SelectedIndex)), _
                                                  Fichier, _
                                                  "1970,1,1", "1970,1,1")
            tags.Close(True)
            tags = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Calls the single-file add for each path in turn; an empty array adds nothing. With
    ''' ShowProgress and 11 files, the label reads "Fichier 1 sur 11", then "Fichier 6 sur 11", then
    ''' "Fichier 11 sur 11".
    ''' </summary>
    Private Sub AddToMusicList(ByVal Fichiers() As String, Optional ByVal ShowProgress As Boolean = False)
        iDernierFichier = Fichiers.Length - 1
        For iFichier = 0 To iDernierFichier
            AddToMusicList(Fichiers(iFichier))
            If ShowProgress And iFichier Mod 5 = 0 Then
                LblNumFiles.Text = "Fichier " & (iFichier + 1) & " sur " & (iDernierFichier + 1)
                Application.DoEvents()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Yes scans all subfolders, No only the chosen folder, and Cancel stops before anything
    ''' changes. GetFiles with "*" returns every file, and AddToMusicList filters them by extension.
    ''' With AllDirectories, a subfolder that cannot be read makes GetFiles throw before any file is
    ''' added. The database is saved once, after the whole batch.
    ''' </summary>
    Private Sub LaunchScan(ByVal directory As String)
        Dim f() As String
        Dim d As DialogResult = MessageBox.Show("Souhaitez-vous scanner les sous-dossiers du répertoire sélectionné ?", _
                                                "Demande", MessageBoxButtons.YesNoCancel)
        If d = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Dim o As System.IO.SearchOption
        If d = Windows.Forms.DialogResult.Yes Then o = System.IO.SearchOption.AllDirectories Else o = System.IO.SearchOption.TopDirectoryOnly

        LblNumFiles.ForeColor = Color.Red
        LblNumFiles.Text = "Veuillez patienter !"
        Application.DoEvents()

        f = System.IO.Directory.GetFiles(directory, "*", o)
        isRunning = True
        AddToMusicList(f, True)
        isRunning = False

        Save_Database()

        LblNumFiles.ForeColor = Color.Black
        MajNumFiles()
        GC.Collect()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Add_Categorie(True)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Rename_Categorie()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Supprimer_Categorie()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Add_Files()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Supprimer_Musique()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The selected rows are handed to Frm_EditFiles. The forced reload afterwards shows its
        ' changes even though the category is the same.
        If cb_cats.SelectedIndex > -1 Then
            If dgv_musiques.SelectedRows.Count > 0 Then
                Frm_EditFiles.Fichiers = dgv_musiques.SelectedRows
                Frm_EditFiles.ShowDialog()
                MAJ_Musiques(currentCat, True)
            End If
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Add_URL()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Add_Categorie(True)
    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Needs at least one category in cb_cats; the dialog starts in the user's Music folder.
        If cb_cats.Items.Count <= 0 Then Exit Sub
        fbd = New FolderBrowserDialog()
        fbd.Description = "Sélectionnez le dossier à scanner"
        fbd.SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
        If fbd.ShowDialog = DialogResult.OK Then
            LaunchScan(fbd.SelectedPath)
        End If
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        'Gestion Catégories
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        'Gestion Musiques
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Tab 1 rebuilds list_cats every time. Any other tab refills cb_cats only when nothing is
        ' selected there, keeping the current category and its tracks.
        If TabControl1.SelectedIndex = 1 Then
            'Gestion des catégories
            MAJ_Categories()
        Else
            'Gestion des musiques
            MAJ_Categories(False)
        End If
    End Sub


    Private Sub cb_cats_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_cats.SelectedIndexChanged
        ' Also reached when MAJ_Categories selects index 0 after refilling the combo.
        MAJ_Musiques(CStr(cb_cats.Items(cb_cats.SelectedIndex)))
    End Sub


    Private Sub Frm_Bdd_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Frm_EditFiles.Close()
        ' La grille est aussi vidée à la libération de la fenêtre (voir MAJ_Categories).
        RemoveHandler list_cats.SelectionChanged, AddressOf list_cats_SelectionChanged
        Frm_Main.Focus()
    End Sub


    Private Sub dgv_musiques_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgv_musiques.DragOver
        ' Copy is offered only while a category is selected, so a drop cannot reach AddToMusicList
        ' without one.
        e.Effect = CType(IIf(cb_cats.SelectedIndex = -1, DragDropEffects.None, DragDropEffects.Copy), System.Windows.Forms.DragDropEffects)
    End Sub

    Private Sub dgv_musiques_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgv_musiques.DragDrop
        ' File.Exists is false for folders, so dropped folders are skipped. VerifyExtension
        ' decides which files are kept before AddToMusicList applies its own extension test.
        Dim Fichiers() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
        For i As Integer = 0 To Fichiers.GetUpperBound(0)
            If IO.File.Exists(Fichiers(i)) And VerifyExtension(Fichiers(i)) Then
                AddToMusicList(Fichiers(i))
            End If
        Next
        ' Comme l'ajout par fichiers : la base est enregistrée et le total mis à jour.
        Save_Database()
        MajNumFiles()
        Fichiers = Nothing
    End Sub


    Private Function GetTime()
        ' Returns the current date and time in the current culture's default text format, with
        ' colons, slashes and spaces removed, so the digits and their order depend on that
        ' culture.
        Return DateTime.Now.ToString.Replace(":", Nothing).Replace("/", Nothing).Replace(" ", Nothing)
    End Function


    Private Sub Pb_BackCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pb_BackCat.Click
        ' The colour is written in three places: the picture box, the selected grid row, and the
        ' Categories row at the same index, which matches because list_cats is filled in table
        ' order. Playlist rows whose column 10 equals the name exactly, case included, take the
        ' colour at once.
        If list_cats.SelectedRows.Count > 0 Then
            ' Cancelling the dialog changes nothing.
            If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            Pb_BackCat.BackColor = ColorDialog1.Color
            list_cats.SelectedRows(0).DefaultCellStyle.BackColor = ColorDialog1.Color
            Frm_Main.Data.Categories(list_cats.SelectedRows(0).Index).Cat_Fond = CStr(ColorDialog1.Color.ToArgb)
            For iPlaylist = 0 To Frm_Main.playlist.Rows.Count - 1
                If Frm_Main.playlist.Rows(iPlaylist).Cells(10).Value = list_cats.SelectedRows(0).Cells(0).Value Then
                    Frm_Main.playlist.Rows(iPlaylist).DefaultCellStyle.BackColor = ColorDialog1.Color
                End If
            Next
            ' Saved at once, like every other change to the categories.
            Save_Database()
        End If
    End Sub

    Private Sub list_cats_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list_cats.SelectionChanged
        ' Keeps one row selected whenever the grid has rows. Pb_BackCat then shows that category's
        ' stored colour, read from Categories at the selected row's index.
        If list_cats.Rows.Count > 0 Then
            If list_cats.SelectedRows.Count <= 0 Then list_cats.Rows(0).Selected = True
            If Frm_Main.Data.Categories.Count > 0 Then
                Pb_BackCat.BackColor = Color.FromArgb(CInt(Frm_Main.Data.Categories(list_cats.SelectedRows(0).Index).Cat_Fond))
            End If
        End If
    End Sub
End Class
