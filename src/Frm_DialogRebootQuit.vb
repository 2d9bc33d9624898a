''' <summary>
''' Error dialog whose caller sets Message before showing it; Load picks the explanation and which
''' of two links to show from that text, and the buttons close it with Yes (restart) or No (quit).
''' </summary>
Public Class Frm_DialogRebootQuit

	''' <summary>
	''' Must be set before Load runs, which calls Contains on it, so leaving it Nothing would throw.
	''' </summary>
	Public Message As String
	Private Sub Redémarrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles redemarrer.Click
		DialogResult = DialogResult.Yes
		Close()
	End Sub

	Private Sub Quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles quitter.Click
		DialogResult = DialogResult.No
		Close()
	End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Late-bound through sender, passing the label's own displayed text.
        MRM_Lib.Ouvrir_Page(sender.Text)
    End Sub

	Private Sub Frm_DialogRebootQuit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Messages containing this phrase are treated as database corruption and get the tutorial
        ' link instead of the forum one.
        If Message.Contains("Aucun ligne à la position") = True Then
            Label1.Text = "Votre base de données semble corrompue." & vbNewLine & vbNewLine & "Pour réparer ce problème, vous pouvez utiliser une sauvegarde de base de données." & vbNewLine & "Pour cela, lisez ce tutoriel : "
            LinkLabel1.Hide()
            LinkLabel2.Show()
        Else
            Label1.Text = "My Radiomatisme a rencontré une erreur lors du chargement." & vbNewLine & "Afin(d) 'éviter toute perte de donnée, le processus a été arrêté." & vbNewLine & "Si vous voyez ce message pour la première fois, cliquez sur le bouton ""Redémarrer""." & vbNewLine & "Sinon, veuillez reporter les informations complémentaires ci-dessous sur le forum de My Prilato :"
            LinkLabel1.Show()
            LinkLabel2.Hide()
        End If
		' The raw message appears under either explanation.
		Me.TextBox1.Text = Message
	End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Uses a fixed address, unlike LinkLabel1.
        MRM_Lib.Ouvrir_Page("http://forum.example/forum/index.php?page=post&ids=427")
    End Sub
End Class
