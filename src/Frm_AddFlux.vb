''' <summary>
''' Dialog collecting an address and a duration; on OK, the caller reads Adresse and Durée, the
''' latter in total seconds.
''' </summary>
Public Class Frm_AddFlux

    Public Adresse As String
    Public Durée As Integer

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' A blank or whitespace-only address gives Abort and leaves both fields unchanged.
        If TextBox1.Text.Trim = Nothing Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Abort
        Else
            Me.Adresse = TextBox1.Text
            Me.Durée = 0
            ' Sums to seconds, e.g. 1 h 2 min 3 s gives 3723.
            Me.Durée += nud_heure.Value * 3600
            Me.Durée += nud_minute.Value * 60
            Me.Durée += nud_seconde.Value
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Adresse = Nothing
        ' Nothing resets the Integer to 0.
        Me.Durée = Nothing
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
