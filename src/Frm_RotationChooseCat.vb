''' <summary>
''' Modal dialog that lists the category names from Frm_Main.Data.Categories in a combo box and,
''' when OK is clicked with a selection, puts the chosen name in Ret and returns DialogResult OK.
''' </summary>
Public Class Frm_RotationChooseCat

    Public Ret As String

    Private i1 As Integer

    Private Sub Frm_RotationChooseCat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared on each load so that cancelling returns Nothing rather than an earlier choice.
        Ret = Nothing
        ' Cmb Catégories listés :
        Try
            cb_cats.Items.Clear()
            For i1 = 0 To Frm_Main.Data.Categories.Count - 1
                cb_cats.Items.Add(Frm_Main.Data.Categories(i1).Cat_Nom)
            Next
            ' With no categories this throws; the empty Catch leaves nothing selected, so OK shows
            ' the warning.
            cb_cats.SelectedIndex = 0
        Catch
            ' Rien
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If cb_cats.SelectedIndex <> -1 Then
            Ret = cb_cats.SelectedItem
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MessageBox.Show("Vous n'avez pas sélectionné de catégorie." & vbCrLf & _
                            "Veuillez en sélectionner une dans la liste déroulante avant de cliquer sur ""OK"", ou cliquez sur ""Annuler"" pour fermer cette fenêtre.", "Sélection d'une catégorie")
        End If
        ' Runs on both branches, including after Close.
        Frm_RotationRules.Focus()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
