<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_DialogYesNoAlways
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMessage = New System.Windows.Forms.Label
        Me.btnOui = New System.Windows.Forms.Button
        Me.btnNon = New System.Windows.Forms.Button
        Me.btnToujours = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(12, 9)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(360, 90)
        Me.lblMessage.TabIndex = 0
        '
        'btnOui
        '
        Me.btnOui.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnOui.Location = New System.Drawing.Point(54, 108)
        Me.btnOui.Name = "btnOui"
        Me.btnOui.Size = New System.Drawing.Size(90, 23)
        Me.btnOui.TabIndex = 1
        Me.btnOui.Text = "Oui"
        '
        'btnNon
        '
        Me.btnNon.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnNon.Location = New System.Drawing.Point(150, 108)
        Me.btnNon.Name = "btnNon"
        Me.btnNon.Size = New System.Drawing.Size(90, 23)
        Me.btnNon.TabIndex = 2
        Me.btnNon.Text = "Non"
        '
        'btnToujours
        '
        Me.btnToujours.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnToujours.Location = New System.Drawing.Point(246, 108)
        Me.btnToujours.Name = "btnToujours"
        Me.btnToujours.Size = New System.Drawing.Size(90, 23)
        Me.btnToujours.TabIndex = 3
        Me.btnToujours.Text = "Toujours"
        '
        'Frm_DialogYesNoAlways
        '
        Me.AcceptButton = Me.btnOui
        Me.CancelButton = Me.btnNon
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 143)
        Me.Controls.Add(Me.btnToujours)
        Me.Controls.Add(Me.btnNon)
        Me.Controls.Add(Me.btnOui)
        Me.Controls.Add(Me.lblMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_DialogYesNoAlways"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents btnOui As System.Windows.Forms.Button
    Friend WithEvents btnNon As System.Windows.Forms.Button
    Friend WithEvents btnToujours As System.Windows.Forms.Button
End Class
