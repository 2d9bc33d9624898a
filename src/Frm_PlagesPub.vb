''' <summary>
''' Edits four tables of the shared dataset `Frm_Main.Data`: three file lists (`FilesDecro`,
''' `FilesSpots`, `FilesRaccro`) and the `PlagesPub` time slots. Each table is shown in a list box,
''' and each item's position in that list box is used as the row index into its table. On load, the
''' list boxes are filled from the tables. The add buttons append to both the list box and the
''' table, and the remove buttons use each selected list box position to find and delete the row,
''' then remove the list box item. A time slot is shown as the text `"hh:mm:ss - n spot(s)"`;
''' selecting one parses that text into the four up-down controls, and editing those controls
''' rewrites both the selected item and the matching row field. The changing flag keeps these two
''' directions apart, so filling the controls from a selection does not write back into the data.
''' </summary>
Public Class Frm_PlagesPub

    ''' <summary>
    ''' One loop counter shared by every loop in the form.
    ''' </summary>
    Dim i As Integer
    Dim champs() As String
    Dim tampon As String
    Dim ofd As OpenFileDialog
    ''' <summary>
    ''' Set to True while lb_horaires_SelectedIndexChanged fills the up-down controls; the four
    ''' ValueChanged handlers write nothing back while it is set.
    ''' </summary>
    Dim changing As Boolean = False
    ''' <summary>
    ''' Holds the row values returned by `MRM_Lib.CheckForDBNull`; the file loaders read only column
    ''' 0, and Load_Plages reads columns 0 to 3.
    ''' </summary>
    Dim valeurs As Object()


    ''' <summary>
    ''' Adds column 0 of each FilesDecro row to lb_decro in table order, so an item's index equals
    ''' its row index; Load_Spots and Load_Raccro do the same for their own tables.
    ''' </summary>
    Private Sub Load_Decro()
        For i = 0 To Frm_Main.Data.FilesDecro.Count - 1
            valeurs = MRM_Lib.CheckForDBNull(Frm_Main.Data.FilesDecro(i).ItemArray)
            lb_decro.Items.Add(valeurs(0))
        Next
    End Sub
    Private Sub Load_Spots()
        For i = 0 To Frm_Main.Data.FilesSpots.Count - 1
            valeurs = MRM_Lib.CheckForDBNull(Frm_Main.Data.FilesSpots(i).ItemArray)
            lb_spots.Items.Add(valeurs(0))
        Next
    End Sub
    Private Sub Load_Raccro()
        For i = 0 To Frm_Main.Data.FilesRaccro.Count - 1
            valeurs = MRM_Lib.CheckForDBNull(Frm_Main.Data.FilesRaccro(i).ItemArray)
            lb_raccro.Items.Add(valeurs(0))
        Next
    End Sub
    ''' <summary>
    ''' Builds one display string per PlagesPub row; for example, columns 8, 30, 0 and 3 become
    ''' `"08:30:00 - 3 spot(s)"`. The selection handler parses exactly this layout back.
    ''' </summary>
    Private Sub Load_Plages()
        For i = 0 To Frm_Main.Data.PlagesPub.Count - 1
            valeurs = MRM_Lib.CheckForDBNull(Frm_Main.Data.PlagesPub(i).ItemArray)
            lb_horaires.Items.Add(Format((valeurs(0)), "00") & ":" & Format((valeurs(1)), "00") & ":" & Format((valeurs(2)), "00") & " - " & valeurs(3) & " spot(s)")
        Next
    End Sub

    ''' <summary>
    ''' Fills all four list boxes once when the form loads; existing items are not cleared first.
    ''' </summary>
    Private Sub Frm_PlagesPub_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Load_Decro()
        Call Load_Spots()
        Call Load_Raccro()
        Call Load_Plages()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ofd = New OpenFileDialog
        ' The filter string joins `Frm_Main.extensions` with a `"Playlists"` entry, so extensions
        ' has to be a complete `"description|pattern"` pair for the whole filter to keep the pairs
        ' that OpenFileDialog requires.
        ofd.Filter = Frm_Main.extensions & "|Playlists|" & Frm_Main.extensions_playlist
        ofd.Multiselect = True
        ofd.FileName = Nothing

        ' Any result other than Cancel adds the chosen files. Each path goes to the list box and
        ' to a new table row in the same order, which keeps item positions and row positions
        ' aligned.
        If ofd.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            For i = 0 To ofd.FileNames.Length - 1
                lb_decro.Items.Add(ofd.FileNames(i))
                Frm_Main.Data.FilesDecro.AddFilesDecroRow(ofd.FileNames(i))
            Next
        End If
        ofd.Dispose()
        ofd = Nothing

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        For i = 0 To lb_decro.SelectedItems.Count - 1
            ' Looks up the row by the selected item's position in the list box and removes it from
            ' the table before the item is removed from the list box.
            Frm_Main.Data.FilesDecro.RemoveFilesDecroRow(Frm_Main.Data.FilesDecro(lb_decro.SelectedIndices(i)))
            lb_decro.Items.Remove(lb_decro.SelectedItems(i))
        Next

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For i = 0 To lb_spots.SelectedItems.Count - 1
            Frm_Main.Data.FilesSpots.RemoveFilesSpotsRow(Frm_Main.Data.FilesSpots(lb_spots.SelectedIndices(i)))
            lb_spots.Items.Remove(lb_spots.SelectedItems(i))
        Next
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ofd = New OpenFileDialog
        ofd.Filter = Frm_Main.extensions & "|Playlists|" & Frm_Main.extensions_playlist
        ofd.Multiselect = True
        ofd.FileName = Nothing

        If ofd.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            For i = 0 To ofd.FileNames.Length - 1
                lb_spots.Items.Add(ofd.FileNames(i))
                Frm_Main.Data.FilesSpots.AddFilesSpotsRow(ofd.FileNames(i))
            Next
        End If
        ofd.Dispose()
        ofd = Nothing
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        For i = 0 To lb_raccro.SelectedItems.Count - 1
            Frm_Main.Data.FilesRaccro.RemoveFilesRaccroRow(Frm_Main.Data.FilesRaccro(lb_raccro.SelectedIndices(i)))
            lb_raccro.Items.Remove(lb_raccro.SelectedItems(0))
        Next
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ofd = New OpenFileDialog
        ofd.Filter = Frm_Main.extensions & "|Playlists|" & Frm_Main.extensions_playlist
        ofd.Multiselect = True
        ofd.FileName = Nothing

        If ofd.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            For i = 0 To ofd.FileNames.Length - 1
                lb_raccro.Items.Add(ofd.FileNames(i))
                Frm_Main.Data.FilesRaccro.AddFilesRaccroRow(ofd.FileNames(i))
            Next
        End If
        ofd.Dispose()
        ofd = Nothing
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        For i = 0 To lb_horaires.SelectedItems.Count - 1
            ' Each pass takes the first selected index, removing the row and the item at that
            ' position.
            Frm_Main.Data.PlagesPub.RemovePlagesPubRow(Frm_Main.Data.PlagesPub(lb_horaires.SelectedIndices(0)))
            lb_horaires.Items.Remove(lb_horaires.SelectedItems(0))
        Next
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Uses the same display layout as Load_Plages. The new row receives the hour, minute and
        ' second as Int16, the spot count as Int32, and False for the last column.
        lb_horaires.Items.Add(Format(nud_heures.Value, "00") & ":" & Format(nud_minutes.Value, "00") & ":" & Format(nud_secondes.Value, "00") & " - " & nud_nbspots.Value & " spot(s)")
        Frm_Main.Data.PlagesPub.AddPlagesPubRow(Convert.ToInt16(nud_heures.Value), Convert.ToInt16(nud_minutes.Value), Convert.ToInt16(nud_secondes.Value), Convert.ToInt32(nud_nbspots.Value), False)
    End Sub

    ''' <summary>
    ''' Rewrites the selected item's text from all four controls but stores only the hour into the
    ''' row at the selected index; the minute, second and spot-count handlers do the same for their
    ''' own field.
    ''' </summary>
    Private Sub nud_heures_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_heures.ValueChanged
        If changing = False Then
            If lb_horaires.SelectedItems.Count > 0 Then
                lb_horaires.Items(lb_horaires.SelectedIndices(0)) = Format(nud_heures.Value, "00") & ":" & Format(nud_minutes.Value, "00") & ":" & Format(nud_secondes.Value, "00") & " - " & nud_nbspots.Value & " spot(s)"
                Frm_Main.Data.PlagesPub(lb_horaires.SelectedIndices(0)).Pub_Heure = Convert.ToInt16(nud_heures.Value)
            End If

        End If
    End Sub

    Private Sub nud_minutes_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_minutes.ValueChanged
        If changing = False Then
            If lb_horaires.SelectedItems.Count > 0 Then
                lb_horaires.Items(lb_horaires.SelectedIndices(0)) = Format(nud_heures.Value, "00") & ":" & Format(nud_minutes.Value, "00") & ":" & Format(nud_secondes.Value, "00") & " - " & nud_nbspots.Value & " spot(s)"
                Frm_Main.Data.PlagesPub(lb_horaires.SelectedIndices(0)).Pub_Minute = Convert.ToInt16(nud_minutes.Value)
            End If

        End If
    End Sub

    Private Sub nud_secondes_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_secondes.ValueChanged
        If changing = False Then
            If lb_horaires.SelectedItems.Count > 0 Then
                lb_horaires.Items(lb_horaires.SelectedIndices(0)) = Format(nud_heures.Value, "00") & ":" & Format(nud_minutes.Value, "00") & ":" & Format(nud_secondes.Value, "00") & " - " & nud_nbspots.Value & " spot(s)"
                Frm_Main.Data.PlagesPub(lb_horaires.SelectedIndices(0)).Pub_Seconde = Convert.ToInt16(nud_secondes.Value)
            End If

        End If
    End Sub

    Private Sub nud_nbspots_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_nbspots.ValueChanged
        If changing = False Then
            If lb_horaires.SelectedItems.Count > 0 Then
                lb_horaires.Items(lb_horaires.SelectedIndices(0)) = Format(nud_heures.Value, "00") & ":" & Format(nud_minutes.Value, "00") & ":" & Format(nud_secondes.Value, "00") & " - " & nud_nbspots.Value & " spot(s)"
                Frm_Main.Data.PlagesPub(lb_horaires.SelectedIndices(0)).Pub_NbrFiles = Convert.ToInt32(nud_nbspots.Value)
            End If

        End If
    End Sub

    Private Sub lb_horaires_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_horaires.SelectedIndexChanged
        If lb_horaires.SelectedItems.Count > 0 Then
            changing = True
            ' Works from the displayed text rather than the table row, so the text must stay in
            ' the layout built by Load_Plages and Button8_Click.
            tampon = lb_horaires.SelectedItems(0)
            tampon = tampon.Replace(" spot(s)", Nothing)
            ' "08:30:00 - 3" splits on '-' into "08:30:00 " and " 3". The later split on ':' gives
            ' "08", "30" and "00 ".
            champs = tampon.Split("-"c)
            ' The strings convert implicitly to Decimal, so `" 3"` becomes 3. A value outside a
            ' control's Minimum and Maximum throws. Setting Value can raise ValueChanged, which
            ' changing blocks from writing back.
            nud_nbspots.Value = champs(1)
            champs = champs(0).Split(":"c)
            nud_heures.Value = champs(0)
            nud_minutes.Value = champs(1)
            nud_secondes.Value = champs(2)
            ' Cleared only after all four controls are set, so later edits by the user are written
            ' back to the row again.
            changing = False
        End If
    End Sub
End Class
