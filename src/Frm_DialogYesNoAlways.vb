''' <summary>
''' Question à trois réponses : Oui (Yes), Non (No) et Toujours (OK, oui sans plus demander).
''' </summary>
Public Class Frm_DialogYesNoAlways

    Public Sub New(ByVal Message As String, ByVal Titre As String)
        InitializeComponent()
        Me.lblMessage.Text = Message
        Me.Text = Titre
    End Sub

End Class
