' Edits rotation rules, each stored as a .mrp text file in the Playlists folder beside the
' application, one command line per entry. The combo lists the rule files. Choosing one loads its
' lines into the list box and makes it current. The buttons append command lines such as
' Add_File(...), From_Cat(...), From_CatRandom() and Clear_Pl(), reorder or remove lines, and
' saving writes the list back over the file. The Saved flag goes False with each edit and drives
' the save prompt raised when the selection changes or the form closes, while
' Frm_Main.Loading_Rules makes a rule active and the active one is recognised by comparing its
' name, ignoring case, with Frm_Main.lbl_rot_rules.Text.
Option Strict On
Option Explicit On
Imports System.IO

Public Class Frm_RotationRules
    ''' <summary>
    ''' i1, saisie, ligneDeplacee and indexDeplace are shared by several methods and hold no state
    ''' between calls.
    ''' </summary>
    Dim files() As String
    ''' <summary>
    ''' Name of the rule whose lines are in lb_rules, without folder or extension; every rule file
    ''' path is built from it, and Nothing means no rule is open.
    ''' </summary>
    Dim current As String
    Dim saisie As String
    Dim i1 As Integer
    ''' <summary>
    ''' Starts True; each change to lb_rules sets it False and Save_Rule sets it back, so with no
    ''' edits neither the close nor the selection prompt appears.
    ''' </summary>
    Dim Saved As Boolean = True
    Dim ligneDeplacee As Object
    Dim indexDeplace As Integer
    ''' <summary>
    ''' The reader, writer and dialog are each created, closed and set back to Nothing within the
    ''' one method that uses them.
    ''' </summary>
    Private reader As StreamReader
    Private writer As StreamWriter
    Dim ofd As OpenFileDialog

#Region "Functions / Sub"
    'Gestion de la playlist
    Private Sub Add_Rule()
        saisie = InputBox("Veuillez entrer le nom de la règle de rotation", "Nouvelle règle de rotation")
        ' InputBox returns an empty string on Cancel, and a VB string compared with Nothing is
        ' compared with the empty string, so Cancel or a blank name creates nothing.
        If saisie.Trim <> Nothing Then
            If Not File.Exists(My.Application.Info.DirectoryPath & "\Playlists\" & saisie & ".mrp") Then
                ' Writing Nothing creates an empty rule file, which loads as an empty list.
                File.WriteAllText(My.Application.Info.DirectoryPath & "\Playlists\" & saisie & ".mrp", Nothing)
                Application.DoEvents()
                ' With no rules before, index 0 is chosen; otherwise the index of the previous
                ' last entry is passed, e.g. with three rules before, index 2 of the four now
                ' listed.
                If cb_rules.Items.Count = 0 Then
                    Load_Cb_Rules()
                Else
                    Load_Cb_Rules(cb_rules.Items.Count - 1)
                End If
                ' This counts every file in Playlists, not only .mrp files. When the new rule is the
                ' only file in the folder, it is made active right away.
                If Directory.GetFiles(My.Application.Info.DirectoryPath & "\Playlists\").Length = 1 Then
                    Frm_Main.Loading_Rules(saisie)
                    bt_Active.Enabled = False
                End If
            Else
                MessageBox.Show("La règle de rotation éxiste déjà." & vbNewLine & "Veuillez choisir un autre nom.", "Règles de rotation")
            End If
        End If
        saisie = Nothing
    End Sub

    ''' <summary>
    ''' Fills lb_rules from the rule file, skipping lines that start with #, such as the header
    ''' Save_Rule writes for Générale, so headers never show as entries; bt_Active is enabled only
    ''' when the loaded rule is not the one Frm_Main shows as active.
    ''' </summary>
    Private Sub Load_Rule(ByVal rule As String)
        If File.Exists(My.Application.Info.DirectoryPath & "\Playlists\" & rule & ".mrp") Then
            lb_rules.Items.Clear()
            ' True lets the reader pick the encoding from a byte order mark.
            reader = New StreamReader(My.Application.Info.DirectoryPath & "\Playlists\" & rule & ".mrp", True)
            Do Until reader.EndOfStream
                Dim ligne As String = reader.ReadLine
                If Not ligne.StartsWith("#") Then lb_rules.Items.Add(ligne)
                Application.DoEvents()
                ligne = Nothing
            Loop
            reader.Close()
            reader.Dispose()
            reader = Nothing
            current = rule
            If Frm_Main.lbl_rot_rules.Text.ToLower = rule.ToLower Then
                bt_Active.Enabled = False
            Else
                bt_Active.Enabled = True
            End If
        Else
            MessageBox.Show("La règle de rotation sélectionnée est introuvable." & vbNewLine & "Elle sera supprimée de la liste.", "Règles de rotation")
            ' A missing file only drops the name from the combo; lb_rules and current keep the
            ' previous rule.
            cb_rules.Items.Remove(cb_rules.SelectedItem)
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the file of current with every list line in order, and does nothing when no rule
    ''' is open; for the rule named Générale a #PLAYLIST GENERALE header goes first, which Load_Rule
    ''' skips on the way back.
    ''' </summary>
    Private Sub Save_Rule()
        If current <> Nothing Then
            writer = New StreamWriter(My.Application.Info.DirectoryPath & "\Playlists\" & current & ".mrp", False)
            If current = "Générale" Then writer.WriteLine("#PLAYLIST GENERALE")
            For i1 = 0 To lb_rules.Items.Count - 1
                writer.WriteLine(lb_rules.Items(i1))
            Next
            writer.Close()
            writer.Dispose()
            writer = Nothing
            i1 = Nothing
            ' When the saved rule is the active one, it is passed to Frm_Main.Loading_Rules again
            ' so the main form reads the new contents.
            If Frm_Main.lbl_rot_rules.Text.ToLower = current.ToLower Then Frm_Main.Loading_Rules(current)
            Saved = True
        End If
    End Sub

    Private Sub Delete_Rule()
        If current <> Nothing Then
            ' Answering No leaves the file, the list and current untouched.
            If MessageBox.Show("Etes-vous sûr(e) de vouloir supprimer cette règle de rotation ?", "Avertissement", MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub
            File.Delete(My.Application.Info.DirectoryPath & "\Playlists\" & current & ".mrp")
            ' Deleting the active rule also clears Frm_Main's rules and rule index and shows
            ' Aucune as the active name.
            If Frm_Main.lbl_rot_rules.Text.ToLower = current.ToLower Then
                Frm_Main.rules = Nothing
                Frm_Main.rule = 0
                Frm_Main.lbl_rot_rules.Text = "Aucune"
            End If
            ' The deleted rule is no longer current and its lines go. Load_Cb_Rules then selects
            ' index 0, which raises SelectedIndexChanged and loads that rule.
            current = Nothing
            lb_rules.Items.Clear()
            Load_Cb_Rules()
            ' Load_Cb_Rules has already chosen index 0 or -1, so these lines set the same value
            ' again.
            If cb_rules.Items.Count = 0 Then
                cb_rules.SelectedIndex = -1
                current = Nothing
            Else
                cb_rules.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each chosen file becomes its own Add_File(path) line, appended in the order the dialog
    ''' returns the names; Cancel adds nothing and leaves Saved as it was.
    ''' </summary>
    Private Sub Add_Files_To_Rule()
        If current <> Nothing Then
            ofd = New OpenFileDialog()
            ofd.Multiselect = True
            ofd.Title = "Choisissez le fichier à ajouter..."
            ofd.FileName = Nothing
            ' The allowed file types come from Frm_Main.extensions.
            ofd.Filter = Frm_Main.extensions
            ofd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            If ofd.ShowDialog() <> DialogResult.Cancel Then
                For i1 = 0 To ofd.FileNames.Length - 1
                    lb_rules.Items.Add("Add_File(" & ofd.FileNames(i1) & ")")
                Next
                Saved = False
            End If
            ofd.Dispose()
            ofd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' A stream address uses the same Add_File(...) command as a local file; blank input or Cancel
    ''' adds nothing, and a combo selection is needed as well as an open rule.
    ''' </summary>
    Private Sub Add_Flux_To_Rule()
        If current <> Nothing AndAlso cb_rules.SelectedIndex > -1 Then
            saisie = InputBox("Entrer l'adresse du flux à ajouter : ", "Ajouter un flux")
            If saisie.Trim <> Nothing Then
                lb_rules.Items.Add("Add_File(" & saisie & ")")
                Saved = False
            End If
            saisie = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Playlist files are appended as Add_File(...) lines too, with the dialog filtered by
    ''' Frm_Main.extensions_playlist.
    ''' </summary>
    Private Sub Add_Playlist_To_Rule()
        If current <> Nothing AndAlso cb_rules.SelectedIndex > -1 Then
            ofd = New OpenFileDialog
            ofd.Filter = "Playlists|" & Frm_Main.extensions_playlist
            ofd.FileName = Nothing
            ofd.Multiselect = True
            Me.Show()
            If ofd.ShowDialog <> DialogResult.Cancel Then
                For i1 = 0 To ofd.FileNames.Length - 1
                    lb_rules.Items.Add("Add_File(" & ofd.FileNames(i1) & ")")
                Next
                Saved = False
            End If
            ofd.Dispose()
            ofd = Nothing
        End If

    End Sub

    ''' <summary>
    ''' The loop bound is read once, before any removal, and each pass removes the first
    ''' still-selected item, since removal shrinks SelectedItems; e.g. with three lines selected,
    ''' three passes each take SelectedItems(0). Saved is cleared even when nothing was selected.
    ''' </summary>
    Private Sub Delete_Lines()
        For i1 = 0 To lb_rules.SelectedItems.Count - 1
            lb_rules.Items.Remove(lb_rules.SelectedItems(0))
        Next
        Saved = False
    End Sub

    ''' <summary>
    ''' SelectedIndices are in ascending order, so the second check stops the move when the topmost
    ''' selected line is already first; otherwise each selected line is taken from its index,
    ''' reinserted one position higher and selected there.
    ''' </summary>
    Private Sub Up_Lines()
        If lb_rules.SelectedItems.Count = 0 Then Exit Sub
        If lb_rules.SelectedIndices(0) = 0 Then Exit Sub
        ' This loop declares its own i1, hiding the field of that name.
        For i1 As Integer = 0 To lb_rules.SelectedIndices.Count - 1
            indexDeplace = lb_rules.SelectedIndices(i1)
            ligneDeplacee = lb_rules.Items(indexDeplace)
            If indexDeplace > 0 Then
                lb_rules.Items.RemoveAt(indexDeplace)
                lb_rules.Items.Insert(indexDeplace - 1, ligneDeplacee)
                lb_rules.SelectedIndices.Add(indexDeplace - 1)
            End If
        Next
        Saved = False

    End Sub

    ''' <summary>
    ''' Only the first selected line moves, one step down, and only if it is not already last; e.g.
    ''' index 2 in a list of five goes to 3. Saved is cleared even when nothing moved.
    ''' </summary>
    Private Sub Down_Lines()
        If lb_rules.SelectedItems.Count = 0 Then Exit Sub
        indexDeplace = lb_rules.SelectedIndices(0)
        ligneDeplacee = lb_rules.Items(indexDeplace)
        If indexDeplace < lb_rules.Items.Count - 1 Then
            lb_rules.Items.RemoveAt(indexDeplace)
            lb_rules.Items.Insert(indexDeplace + 1, ligneDeplacee)
            lb_rules.SelectedIndices.Add(indexDeplace + 1)
        End If
        Saved = False

    End Sub

    ''' <summary>
    ''' Rebuilds the combo from the *.mrp files, creating the Playlists folder when missing, and
    ''' selects SelectedIndex if it is in range, else -1; with the default 0 and no files that gives
    ''' -1. Setting the index raises SelectedIndexChanged, which is what loads the chosen rule.
    ''' </summary>
    Private Sub Load_Cb_Rules(Optional ByVal SelectedIndex As Integer = 0)
        ' current keeps the rule being edited, so that the save prompt raised by the new
        ' selection still writes it.
        cb_rules.Items.Clear()
        cb_rules.Text = Nothing
        If Not Directory.Exists(My.Application.Info.DirectoryPath & "\Playlists\") Then
            Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Playlists\")
        End If
        files = Directory.GetFiles(My.Application.Info.DirectoryPath & "\Playlists", "*.mrp")
        For i1 = 0 To files.Length - 1
            ' Replace strips each occurrence of .mrp from the file name to give the rule name
            ' shown and later used to rebuild the path.
            cb_rules.Items.Add(IO.Path.GetFileName(files(i1)).Replace(".mrp", Nothing))
        Next
        If SelectedIndex < cb_rules.Items.Count Then
            cb_rules.SelectedIndex = SelectedIndex
        Else
            cb_rules.SelectedIndex = -1
        End If

    End Sub
#End Region

    Private Sub Frm_RotationRules_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Load_Cb_Rules()
    End Sub

    ''' <summary>
    ''' Yes saves before closing, Cancel keeps the form open and No closes without saving; the
    ''' answer is held in the form's own DialogResult property.
    ''' </summary>
    Private Sub Frm_RotationRules_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If current <> Nothing AndAlso Not Saved Then
            DialogResult = MessageBox.Show("Attention !" & vbNewLine & "Vous n'avez pas sauvé la règle de rotation en cours. Voulez-vous le faire avant de quitter ?", "Règles de rotation", MessageBoxButtons.YesNoCancel)
            If DialogResult = Windows.Forms.DialogResult.Yes Then
                Save_Rule()
            ElseIf DialogResult = Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The button is disabled because the selected rule is now the active one; Load_Rule enables it
    ''' again when a different rule is picked.
    ''' </summary>
    Private Sub bt_Active_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Active.Click
        If cb_rules.SelectedIndex > -1 Then
            Frm_Main.Loading_Rules(current)
            bt_Active.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Like the other add buttons, this needs an open rule and a combo selection before
        ' appending its command line.
        If current <> Nothing AndAlso cb_rules.SelectedIndex > -1 Then
            lb_rules.Items.Add("From_CatRandom()")
            Saved = False
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Add_Files_To_Rule()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Add_Flux_To_Rule()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Appends a Clear_Pl() command line under the same conditions as the other add buttons.
        If current <> Nothing AndAlso cb_rules.SelectedIndex > -1 Then
            lb_rules.Items.Add("Clear_Pl()")
            Saved = False
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Add_Playlist_To_Rule()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Save_Rule()
        ' Saved is set here too, so it ends True even when Save_Rule had no rule to write.
        Saved = True
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ToolTip.ToolTipTitle = "Aide de My Radiomatisme"
        ToolTip.ToolTipIcon = ToolTipIcon.Info
        ToolTip.Show("Les règles de rotation vous permettent de gérer les titres qui seront ajoutés automatiquement à la playlist." & vbNewLine & "Vous pouvez aussi gérer la diffusion ou charger des playlists de fichiers éxistantes." & vbNewLine & "Vous pouvez créer plusieurs règles de rotation différentes, qui peuvent être chargées à tout moment via les évènements horaires." & vbNewLine & vbNewLine & "Cliquez sur ce message pour le masquer.", lb_rules)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Add_Rule()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Delete_Rule()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Delete_Lines()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' AndAlso means the category dialog opens only when a rule is open and selected; its Ret
        ' value goes inside From_Cat(...).
        If current <> Nothing AndAlso cb_rules.SelectedIndex > -1 AndAlso Frm_RotationChooseCat.ShowDialog = Windows.Forms.DialogResult.OK Then
            lb_rules.Items.Add("From_Cat(" & Frm_RotationChooseCat.Ret & ")")
            Saved = False
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Up_Lines()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Down_Lines()
    End Sub

    Private Sub cb_rules_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_rules.SelectedIndexChanged
        If cb_rules.SelectedIndex <> -1 Then
            ' The same rule selected again by a reload also asks first when it has unsaved changes.
            If cb_rules.SelectedItem.ToString <> current OrElse Not Saved Then
                If Not Saved Then
                    DialogResult = MessageBox.Show("Attention !" & vbNewLine & "Vous n'avez pas sauvé la règle de rotation en cours. Voulez-vous le faire maintenant ?", "Règles de rotation", MessageBoxButtons.YesNoCancel)
                    If DialogResult = Windows.Forms.DialogResult.Yes Then
                        ' current still names the previous rule here, so Save_Rule writes the
                        ' edits to that rule before Load_Rule switches to the new one.
                        Save_Rule()
                    ElseIf DialogResult = Windows.Forms.DialogResult.Cancel Then
                        ' Cancel returns before Load_Rule, so lb_rules and current keep the old
                        ' rule while the combo shows the new name.
                        Exit Sub
                    End If
                    ' No also reaches this load, so the unsaved edits are dropped from the list.
                    Load_Rule(CStr(cb_rules.SelectedItem))
                Else
                    Load_Rule(CStr(cb_rules.SelectedItem))
                End If
            Else
                Load_Rule(CStr(cb_rules.SelectedItem))
            End If
        Else
            ' With no selection no rule is open, so the add methods and Save_Rule do nothing.
            current = Nothing
        End If
    End Sub

End Class
