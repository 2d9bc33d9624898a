Public Class Frm_Evenements
    ''' <summary>
    ''' Scratch fields shared by all methods: i1 is the loop counter, and table_str1 and str1 are
    ''' reused buffers. A method that loops on i1 must not call another method that also loops on i1
    ''' inside that loop.
    ''' </summary>
    Dim i1, iEvenement, totalSecondes As Integer
    Dim str1 As String
    Dim table_str1() As String
    ''' <summary>
    ''' While True, the control change handlers skip writing back to the grid and the table. This
    ''' lets the editor be filled in code without each assignment saving a half-loaded event.
    ''' </summary>
    Dim Adding As Boolean = False
    Dim valeurs() As Object
    Dim Check As CheckBox
    ''' <summary>
    ''' The last grid row loaded into the editor. Save_Event does nothing until Change_Event has set
    ''' it at least once.
    ''' </summary>
    Dim Current As DataGridViewRow
    Private ofd As OpenFileDialog
    Private Sub Load_Events()
        ' Grid row i and table row i must stay paired, because every save and delete finds the
        ' table row by the grid row's index. The grid is therefore filled in the table's own
        ' order.
        If Frm_Main.Data.Evenements.Count > 0 Then
            Adding = True
            ' Sous Mono, la ligne ajoutée est sélectionnée avant de recevoir ses valeurs : la ligne
            ' sélectionnée est chargée une fois la liste remplie.
            RemoveHandler lv_events.SelectionChanged, AddressOf lv_events_SelectedIndexChanged
            For iEvenement = 0 To Frm_Main.Data.Evenements.Count - 1
                With Frm_Main.Data.Evenements.Item(iEvenement)
                    valeurs = CheckForDBNull(.ItemArray)
                    ' Une valeur par colonne de la grille : Mono refuse les valeurs en trop.
                    lv_events.Rows.Add(valeurs.Take(lv_events.ColumnCount).ToArray)
                End With
            Next
            AddHandler lv_events.SelectionChanged, AddressOf lv_events_SelectedIndexChanged
            Adding = False
            ' The handler was detached during the fill, so the editor is loaded once here for
            ' whatever row ended up selected.
            Call Change_Event()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the rule list from the files in the Playlists folder next to the executable. Each
    ''' entry is the file name with ".mrp" removed, so "Matin.mrp" appears as "Matin". The cleared
    ''' text and index leave no rule selected until ParseParam picks one.
    ''' </summary>
    Private Sub Load_Rules()
        cb_rules.Items.Clear()
        cb_rules.SelectedIndex = -1
        cb_rules.Text = Nothing
        ' The folder is created on first use, so GetFiles can never fail on a missing directory.
        If Not IO.Directory.Exists(My.Application.Info.DirectoryPath & "\Playlists\") Then IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Playlists\")
        table_str1 = IO.Directory.GetFiles(My.Application.Info.DirectoryPath & "\Playlists")
        For i1 = 0 To table_str1.Length - 1
            cb_rules.Items.Add(IO.Path.GetFileName(table_str1(i1)).Replace(".mrp", Nothing))
        Next
    End Sub
    Private Sub Add_Event()
        ' A new event starts at the current time, with type 0 (files), an empty parameter and all
        ' three options off.
        ' Comme au chargement de la liste (voir Load_Events).
        RemoveHandler lv_events.SelectionChanged, AddressOf lv_events_SelectedIndexChanged
        ' The time is zero-padded, so 9 h 5 min 7 s gives "09:05:07", the same form NUDToHeure
        ' produces and TextToNUD splits.
        lv_events.Rows.Add("Nouvel évènement", "", Format(Now.Hour, "00") & ":" & Format(Now.Minute, "00") & ":" & Format(Now.Second, "00"), False, False, False, 0, "")
        AddHandler lv_events.SelectionChanged, AddressOf lv_events_SelectedIndexChanged
        With lv_events.Rows.Item(lv_events.Rows.Count - 1)
            ' Appended right after the grid row, so both lists keep the same length and order. The
            ' values come from the new cells, plus two trailing False fields.
            Frm_Main.Data.Evenements.AddEvenementsRow(.Cells(0).Value, .Cells(1).Value, .Cells(2).Value, .Cells(3).Value, .Cells(4).Value, .Cells(5).Value, .Cells(6).Value, .Cells(7).Value, False, False)
        End With
        Call Change_Event()
    End Sub
    Private Sub Change_Event()
        If lv_events.SelectedRows.Count > 0 Then
            ' RAZ_Edit ends by setting Adding to False, so it is set back to True afterwards.
            ' Otherwise the assignments below would fire the handlers and save back into the row
            ' being loaded.
            Call RAZ_Edit()
            Adding = True
            With lv_events.SelectedRows.Item(0)
                txtNom.Text = .Cells(0).Value.Trim
                TextToCheckbox(.Cells(1).Value)
                TextToNUD(.Cells(2).Value)
                cb_clearpl.Checked = .Cells(3).Value
                cb_firstplay.Checked = .Cells(4).Value
                cb_toppl.Checked = .Cells(5).Value
                TC_Type.SelectedIndex = .Cells(6).Value
                ' Same rule as TC_Type_SelectedIndexChanged, which Adding keeps from running here.
                cb_firstplay.Enabled = .Cells(6).Value < 2
                cb_toppl.Enabled = cb_firstplay.Enabled
                ' Runs after RAZ_Edit has emptied the file list and reloaded the rules, so only
                ' this event's parameter shows.
                ParseParam(.Cells(6).Value, .Cells(7).Value)
            End With
            Current = lv_events.SelectedRows(0)
            Panel1.Enabled = True
            Panel2.Enabled = True
            Adding = False
        Else
            Panel1.Enabled = False
            Panel2.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Each pass takes the first selected row. Deleting it shrinks the selection, so the loop runs
    ''' once per originally selected row. The table row is deleted by the grid index before the grid
    ''' row is removed, while that index is still valid.
    ''' </summary>
    Private Sub Delete_Events()
        If lv_events.SelectedRows.Count > 0 Then
            For i1 = 0 To lv_events.SelectedRows.Count - 1
                Frm_Main.Data.Evenements(lv_events.SelectedRows.Item(0).Index).Delete()
                lv_events.Rows.Remove(lv_events.SelectedRows.Item(0))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies the selected grid row into the table row with the same index. The parameter cell is
    ''' rebuilt from the editor controls for the row's type before it is stored. Nothing is saved
    ''' before an event has been loaded, nor while Adding is set.
    ''' </summary>
    Private Sub Save_Event()
        If Not IsNothing(Current) Then
            If Not Adding Then
                With Frm_Main.Data.Evenements.Item(lv_events.SelectedRows.Item(0).Index)
                    .Evt_Nom = lv_events.SelectedRows.Item(0).Cells(0).Value
                    .Evt_Jours = lv_events.SelectedRows.Item(0).Cells(1).Value
                    .Evt_Heure = lv_events.SelectedRows.Item(0).Cells(2).Value
                    .Evt_ClearPl = lv_events.SelectedRows.Item(0).Cells(3).Value
                    .Evt_FirstPlaying = lv_events.SelectedRows.Item(0).Cells(4).Value
                    .Evt_TopPlaylist = lv_events.SelectedRows.Item(0).Cells(5).Value
                    .Evt_Type = lv_events.SelectedRows.Item(0).Cells(6).Value
                    lv_events.SelectedRows.Item(0).Cells(7).Value = CreateParameters(.Evt_Type)
                    .Evt_Param = lv_events.SelectedRows.Item(0).Cells(7).Value

                End With
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs when the form closes and copies every grid row, cell by cell, into the table row with
    ''' the same index. It depends on the grid and the table having the same rows in the same order.
    ''' </summary>
    Private Sub Save_All()
        For i1 = 0 To lv_events.Rows.Count - 1
            With Frm_Main.Data.Evenements.Item(i1)
                .Evt_Nom = lv_events.Rows.Item(i1).Cells(0).Value
                .Evt_Jours = lv_events.Rows.Item(i1).Cells(1).Value
                .Evt_Heure = lv_events.Rows.Item(i1).Cells(2).Value
                .Evt_ClearPl = lv_events.Rows.Item(i1).Cells(3).Value
                .Evt_FirstPlaying = lv_events.Rows.Item(i1).Cells(4).Value
                .Evt_TopPlaylist = lv_events.Rows.Item(i1).Cells(5).Value
                .Evt_Type = lv_events.Rows.Item(i1).Cells(6).Value
                .Evt_Param = lv_events.Rows.Item(i1).Cells(7).Value
            End With
        Next
    End Sub
    ''' <summary>
    ''' Days are stored as a comma list of checkbox name suffixes. "Lundi,Jeudi" checks cb_Lundi and
    ''' cb_Jeudi inside Panel3. A name with no matching control gives Nothing and is skipped, so the
    ''' empty string of a new event checks nothing.
    ''' </summary>
    Private Sub TextToCheckbox(ByVal Texte As String)
        table_str1 = Texte.Split(",")
        For i1 = 0 To table_str1.Length - 1
            Check = Me.Controls("Panel1").Controls("Panel3").Controls("cb_" & table_str1(i1))
            If Not IsNothing(Check) Then Check.Checked = True
        Next
        Check = Nothing
        table_str1 = Nothing

    End Sub
    ''' <summary>
    ''' Walks Panel3's controls in their collection order and builds ",Lundi,Jeudi" from the checked
    ''' boxes. This is the reverse of TextToCheckbox.
    ''' </summary>
    Private Function CheckboxToJours() As String
        str1 = Nothing
        For Each Check In Me.Controls("Panel1").Controls("Panel3").Controls
            If Not IsNothing(Check) Then
                If Check.Checked Then
                    str1 = str1 & "," & Check.Name.Replace("cb_", Nothing)
                End If
            End If
        Next
        Check = Nothing
        ' The leading comma is dropped. When no day is checked the function returns an empty
        ' string, as a new event has.
        If Not IsNothing(str1) Then Return str1.Substring(1)
        Return ""
    End Function
    ''' <summary>
    ''' Expects the "hh:mm:ss" form. "08:30:00" sets the three spinners to 8, 30 and 0. A value with
    ''' fewer than three parts would make the indexing fail.
    ''' </summary>
    Private Sub TextToNUD(ByVal Heure As String)
        table_str1 = Heure.Split(":")
        If Not IsNothing(table_str1) Then
            nud_heure.Value = table_str1(0)
            nud_minute.Value = table_str1(1)
            nud_seconde.Value = table_str1(2)
        End If
    End Sub
    Private Function NUDToHeure() As String
        str1 = Format(nud_heure.Value, "00")
        str1 = str1 & ":" & Format(nud_minute.Value, "00")
        str1 = str1 & ":" & Format(nud_seconde.Value, "00")
        Return str1
    End Function
    ''' <summary>
    ''' Decodes the parameter cell according to the event type. Type 0 is a ";" list of files, with
    ''' empty entries skipped. Type 1 is "url;seconds". Any other type is a rule name, selected in
    ''' the rule list. Null or blank parameters leave the editor as RAZ_Edit left it.
    ''' </summary>
    Private Sub ParseParam(ByVal Type As Integer, ByVal Parametres As String)
        If Not IsNothing(Parametres) Then
            If Parametres.Trim <> Nothing Then
                If Type = 0 Then
                    table_str1 = Parametres.Split(";")
                    For i1 = 0 To table_str1.Length - 1
                        If table_str1(i1) <> Nothing Then lb_fichiers.Items.Add(table_str1(i1))
                    Next
                ElseIf Type = 1 Then
                    table_str1 = Parametres.Split(";")
                    txtURL.Text = table_str1(0)
                    Call Make_HMS(table_str1(1), flux_heure, flux_min, flux_sec)
                Else
                    cb_rules.SelectedItem = Parametres
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Encodes the editor back into the parameter format read by ParseParam. For example, files
    ''' a.mp3 and b.mp3 give "a.mp3;b.mp3", with the leading ";" removed. A stream at 1 h 2 min 5 s
    ''' gives "url;3725". With no files, the result for type 0 stays Nothing.
    ''' </summary>
    Private Function CreateParameters(ByVal Type As Integer) As String
        If Type = 0 Then
            str1 = Nothing
            For i1 = 0 To lb_fichiers.Items.Count - 1
                str1 += ";" & lb_fichiers.Items(i1)
            Next
            If str1 <> Nothing Then str1 = str1.Substring(1)
        ElseIf Type = 1 Then
            str1 = txtURL.Text & ";" & MakeSeconds(flux_heure.Value, flux_min.Value, flux_sec.Value)
        ElseIf Type = 2 Then
            str1 = cb_rules.SelectedItem
        End If
        Return str1
    End Function
    ''' <summary>
    ''' Converts hours, minutes and seconds to total seconds. For example, 1, 2 and 5 give 3600 +
    ''' 120 + 5 = 3725.
    ''' </summary>
    Private Function MakeSeconds(ByVal Heure As Integer, ByVal Minute As Integer, ByVal Seconde As Integer) As Integer
        totalSecondes = 0
        totalSecondes += Heure * 3600
        totalSecondes += Minute * 60
        totalSecondes += Seconde
        Return totalSecondes
    End Function
    ''' <summary>
    ''' Splits a total back into the three spinners. With 3725: Int(3725/3600) = 1 hour, leaving
    ''' 125. Int(125/60) = 2 minutes, leaving 5 seconds.
    ''' </summary>
    Private Sub Make_HMS(ByVal Secondes As Integer, ByVal Heure As NumericUpDown, ByVal Minute As NumericUpDown, ByVal Seconde As NumericUpDown)
        Heure.Value = Int(Secondes / 3600)
        Secondes -= Heure.Value * 3600
        Minute.Value = Int(Secondes / 60)
        Secondes -= Minute.Value * 60
        Seconde.Value = Int(Secondes)
    End Sub

    ''' <summary>
    ''' Clears the editor before a row is loaded. Adding is set for the duration so the clearing
    ''' does not write into the selected row.
    ''' </summary>
    Private Sub RAZ_Edit()
        Adding = True
        lb_fichiers.Items.Clear()
        Call Load_Rules()
        For Each Check In Me.Controls("Panel1").Controls("Panel3").Controls
            If Not IsNothing(Check) Then
                Check.Checked = False
            End If
        Next
        cb_clearpl.Checked = False
        txtNom.Text = Nothing
        txtURL.Text = Nothing
        ' Now.Date is today at midnight, so the stream time spinners are reset to 0:00:00.
        flux_heure.Value = Now.Date.Hour
        flux_min.Value = Now.Date.Minute
        flux_sec.Value = Now.Date.Second
        Adding = False
    End Sub
    Private Sub Frm_Evenements_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Load_Events()
        Me.ToolTip.ToolTipIcon = ToolTipIcon.Info
        Me.ToolTip.ToolTipTitle = "Aide de My Radiomatisme"
    End Sub
    Private Sub Frm_Evenements_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Save_All()
        ' The grid is copied into the table first, so the database save gets the edited values.
        Save_Database()
    End Sub
    Private Sub Frm_Evenements_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Move
        ' The help tooltips are anchored to controls on this form, so an open one is hidden when
        ' the form moves.
        If ToolTip.Active Then ToolTip.Hide(txtNom)
    End Sub
    Private Sub lv_events_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lv_events.SelectionChanged
        Call Change_Event()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Add_Event()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call Delete_Events()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' File selection only makes sense with an event selected. After files are added,
        ' Save_Event rebuilds the ";" list from lb_fichiers and stores it. Cancelling leaves the
        ' event unchanged.
        If lv_events.SelectedRows.Count > 0 Then
            ofd = New OpenFileDialog
            ofd.Filter = "Fichiers audios|*.mp3"
            ofd.FileName = Nothing
            ofd.Multiselect = True
            If ofd.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                For i1 = 0 To ofd.FileNames.Length - 1
                    lb_fichiers.Items.Add(ofd.FileNames(i1))
                Next
                Call Save_Event()
            End If
            ofd = Nothing
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If lb_fichiers.SelectedItems.Count > 0 Then
            For i1 = 0 To lb_fichiers.SelectedItems.Count - 1
                lb_fichiers.Items.Remove(lb_fichiers.SelectedItems(i1))
            Next
            ' The parameter cell is rebuilt from the shortened list before Save_Event copies the
            ' row to the table.
            lv_events.SelectedRows.Item(0).Cells(7).Value = CreateParameters(0)
            Call Save_Event()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ToolTip.Show("Entrer un nom pour votre évènement vous permettra de le retrouver" & vbCrLf & _
                      "plus rapidement lorsque vous aurez créé un grand nombre d'autres évènements." & vbCrLf & vbCrLf & _
                      "Cliquez sur ce message pour le masquer", txtNom)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ToolTip.Show("Sélectionnez les jours pour lesquels l'évènement doit être activé." & vbCrLf & vbCrLf & _
                     "Cliquez sur ce message pour le masquer", txtNom)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ToolTip.Show("Entrez l'heure à laquelle l'évènement doit être activé." & vbCrLf & vbCrLf & _
                     "Cliquez sur ce message pour le masquer", txtNom)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ToolTip.Show("Vous pouvez choisir d'ajouter des fichiers à la playlist via l'évènement que" & vbCrLf & _
                     "vous programmez." & vbCrLf & _
                     "Ajoutez des fichiers à l'aide du bouton " & Chr(34) & "Ajouter" & Chr(34) & ", ou supprimez-en en cliquant sur " & Chr(34) & "Supprimer" & Chr(34) & "." & vbCrLf & vbCrLf & _
                     "Pour créer un top horaire, ajoutez le fichier du top horaire dans cette liste, puis" & vbCrLf & _
                     "sélectionnez l'option " & Chr(34) & "1er fichier en haut de playlist" & Chr(34) & " pour placer le fichier en haut de la playlist" & vbCrLf & _
                     "(il sera lu après le titre en diffusion), ou l'option " & Chr(34) & "Lire directement le premier fichier" & Chr(34) & " qui" & vbCrLf & _
                     "coupera le fichier en diffusion pour effectuer le top horaire." & vbCrLf & vbCrLf & _
                     "Cliquez sur ce message pour le masquer", Label2)
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ToolTip.Show("Pour ajouter un flux en playlist (et le lire si l'option est cochée), entrez simplement l'adresse" & vbCrLf & _
                     "du flux direct à lire. Il sera soit enchaîné après le fichier en diffusion (pas d'option cochée)," & vbCrLf & _
                     "soit enchaîné directement (en coupant le fichier en diffusion) grâce à l'option " & Chr(34) & "Lire le premier fichier directement" & Chr(34) & "." & vbCrLf & vbCrLf & _
                     "Cliquez sur ce message pour le masquer", Label2)
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ToolTip.Show("My Radiomatisme vous permet de changer automatiquement vos règles de rotation en cours de journée." & vbCrLf & _
                     "Vous pouvez ainsi varier la couleur musicale de votre radio en fonction de plages horaires." & vbCrLf & vbCrLf & _
                     "Pour changer la règle de rotation, choisissez-en simplement une dans la liste ci-contre. Elle sera chargée" & vbCrLf & _
                     "à l'activation de l'évènement." & vbCrLf & vbCrLf & _
                     "Cliquez sur ce message pour le masquer", Label2)
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ToolTip.Show("My Radiomatisme intègre un puissant système d'évènements horaires (ou scheduler)." & vbCrLf & _
                     "Vous pouvez ainsi créer très facilement des top horaires, décrocher automatiquement vos animateurs en lisant" & vbCrLf & _
                     "un flux à une heure donnée, ou changer de couleur musicale en cours de journée en chargeant une nouvelle" & vbCrLf & _
                     "règle de rotation." & vbCrLf & vbCrLf & _
                     "Cliquez sur ce message pour le masquer", lv_events)
    End Sub
    ''' <summary>
    ''' Each handler below follows the same pattern. It writes its control's value into one cell of
    ''' the selected grid row, then calls Save_Event to copy the row into the table. Nothing is
    ''' written while Adding is set.
    ''' </summary>
    Private Sub txtNom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNom.TextChanged
        If lv_events.SelectedRows.Count > 0 Then
            If Not Adding Then
                lv_events.SelectedRows.Item(0).Cells(0).Value = txtNom.Text
                Call Save_Event()
            End If
        End If
    End Sub
    Private Sub CheckboxJours_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_Dimanche.CheckedChanged, cb_Samedi.CheckedChanged, cb_Vendredi.CheckedChanged, cb_Jeudi.CheckedChanged, cb_Mercredi.CheckedChanged, cb_Mardi.CheckedChanged, cb_Lundi.CheckedChanged
        If lv_events.SelectedRows.Count > 0 Then
            If Not Adding Then
                lv_events.SelectedRows.Item(0).Cells(1).Value = CheckboxToJours()
                Call Save_Event()
            End If
        End If
    End Sub
    Private Sub NUDHeure_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nud_heure.ValueChanged, nud_minute.ValueChanged, nud_seconde.ValueChanged
        If lv_events.SelectedRows.Count > 0 Then
            If Not Adding Then
                lv_events.SelectedRows.Item(0).Cells(2).Value = NUDToHeure()
                Call Save_Event()
            End If
        End If
    End Sub

    Private Sub cb_clearpl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_clearpl.CheckedChanged
        If lv_events.SelectedRows.Count > 0 Then
            If Not Adding Then
                lv_events.SelectedRows.Item(0).Cells(3).Value = cb_clearpl.Checked
                Call Save_Event()
            End If
        End If
    End Sub
    Private Sub cb_firstplay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_firstplay.CheckedChanged
        If lv_events.SelectedRows.Count > 0 Then
            If Not Adding Then
                lv_events.SelectedRows.Item(0).Cells(4).Value = cb_firstplay.Checked
                Call Save_Event()
            End If
        End If
    End Sub
    Private Sub cb_toppl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_toppl.CheckedChanged
        If lv_events.SelectedRows.Count > 0 Then
            If Not Adding Then
                lv_events.SelectedRows.Item(0).Cells(5).Value = cb_toppl.Checked
                Call Save_Event()
            End If
        End If
    End Sub
    Private Sub TC_Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TC_Type.SelectedIndexChanged
        If lv_events.SelectedRows.Count > 0 Then
            If Not Adding Then
                lv_events.SelectedRows.Item(0).Cells(6).Value = TC_Type.SelectedIndex
                ' The play-first and top-of-playlist options apply only to file events (0) and
                ' stream events (1). For a rule change (2) they are disabled, but their stored
                ' values are kept.
                If TC_Type.SelectedIndex = 0 Or TC_Type.SelectedIndex = 1 Then
                    cb_firstplay.Enabled = True
                    cb_toppl.Enabled = True
                Else
                    cb_firstplay.Enabled = False
                    cb_toppl.Enabled = False
                End If
                Call Save_Event()
            End If
        End If
    End Sub
    Private Sub txtURL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtURL.TextChanged
        If lv_events.SelectedRows.Count > 0 Then
            If Not Adding Then
                ' The whole "url;seconds" parameter is rebuilt, so the stream time is saved along
                ' with the address.
                lv_events.SelectedRows.Item(0).Cells(7).Value = CreateParameters(1)
                Call Save_Event()
            End If
        End If
    End Sub
    Private Sub cb_rules_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_rules.SelectedIndexChanged
        If lv_events.SelectedRows.Count > 0 Then
            If Not Adding Then
                ' Stores the selected rule name, which is the file name without ".mrp", as the
                ' parameter of a type 2 event.
                lv_events.SelectedRows.Item(0).Cells(7).Value = CreateParameters(2)
                Call Save_Event()
            End If
        End If
    End Sub
    Private Sub flux_heure_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flux_heure.ValueChanged, flux_min.ValueChanged, flux_sec.ValueChanged
        If lv_events.SelectedRows.Count > 0 Then
            If Not Adding Then
                ' Any of the three stream time spinners rebuilds the parameter. For example, 0 h 1
                ' min 30 s gives "url;90".
                lv_events.SelectedRows.Item(0).Cells(7).Value = CreateParameters(1)
                Call Save_Event()
            End If
        End If
    End Sub

End Class
