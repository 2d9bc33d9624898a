<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_DialogRebootQuit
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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_DialogRebootQuit))
		redemarrer = New System.Windows.Forms.Button()
		quitter = New System.Windows.Forms.Button()
		Label1 = New System.Windows.Forms.Label()
		TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		TextBox1 = New System.Windows.Forms.TextBox()
		LinkLabel1 = New System.Windows.Forms.LinkLabel()
		Label2 = New System.Windows.Forms.Label()
		LinkLabel2 = New System.Windows.Forms.LinkLabel()
		TableLayoutPanel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'redemarrer
		'
		redemarrer.Anchor = System.Windows.Forms.AnchorStyles.None
		redemarrer.Location = New System.Drawing.Point(3, 3)
		redemarrer.Name = "redemarrer"
		redemarrer.Size = New System.Drawing.Size(100, 23)
		redemarrer.TabIndex = 0
		redemarrer.Text = "Redémarrer"
		'
		'quitter
		'
		quitter.Anchor = System.Windows.Forms.AnchorStyles.None
		quitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
		quitter.Location = New System.Drawing.Point(109, 3)
		quitter.Name = "quitter"
		quitter.Size = New System.Drawing.Size(101, 23)
		quitter.TabIndex = 1
		quitter.Text = "Quitter"
		'
		'Label1
		'
		Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Label1.Location = New System.Drawing.Point(7, 7)
		Label1.Name = "Label1"
		Label1.Size = New System.Drawing.Size(391, 99)
		Label1.TabIndex = 3
		Label1.Text = resources.GetString("Label1.Text")
		'
		'TableLayoutPanel1
		'
		TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
		TableLayoutPanel1.ColumnCount = 2
		TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		TableLayoutPanel1.Controls.Add(redemarrer, 0, 0)
		TableLayoutPanel1.Controls.Add(quitter, 1, 0)
		TableLayoutPanel1.Location = New System.Drawing.Point(94, 183)
		TableLayoutPanel1.Name = "TableLayoutPanel1"
		TableLayoutPanel1.RowCount = 1
		TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		TableLayoutPanel1.Size = New System.Drawing.Size(213, 29)
		TableLayoutPanel1.TabIndex = 2
		'
		'TextBox1
		'
		TextBox1.BackColor = System.Drawing.Color.White
		TextBox1.Cursor = System.Windows.Forms.Cursors.Default
		TextBox1.Location = New System.Drawing.Point(10, 130)
		TextBox1.Multiline = True
		TextBox1.Name = "TextBox1"
		TextBox1.ReadOnly = True
		TextBox1.Size = New System.Drawing.Size(388, 41)
		TextBox1.TabIndex = 4
		'
		'LinkLabel1
		'
		LinkLabel1.AutoSize = True
		LinkLabel1.Location = New System.Drawing.Point(90, 85)
		LinkLabel1.Name = "LinkLabel1"
		LinkLabel1.Size = New System.Drawing.Size(165, 13)
		LinkLabel1.TabIndex = 5
		LinkLabel1.TabStop = True
		LinkLabel1.Text = "http://forum.example/forum/"
		'
		'Label2
		'
		Label2.AutoSize = True
		Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label2.Location = New System.Drawing.Point(12, 114)
		Label2.Name = "Label2"
		Label2.Size = New System.Drawing.Size(135, 12)
		Label2.TabIndex = 6
		Label2.Text = "Informations complémentaires :"
		'
		'LinkLabel2
		'
		LinkLabel2.AutoSize = True
		LinkLabel2.Location = New System.Drawing.Point(138, 59)
		LinkLabel2.Name = "LinkLabel2"
		LinkLabel2.Size = New System.Drawing.Size(109, 13)
		LinkLabel2.TabIndex = 7
		LinkLabel2.TabStop = True
		LinkLabel2.Text = "voir le tutoriel en ligne"
		'
		'Frm_DialogRebootQuit
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(405, 215)
		Me.Controls.Add(LinkLabel2)
		Me.Controls.Add(Label2)
		Me.Controls.Add(LinkLabel1)
		Me.Controls.Add(TextBox1)
		Me.Controls.Add(Label1)
		Me.Controls.Add(TableLayoutPanel1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Frm_DialogRebootQuit"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Erreur d'initialisation"
		Me.TopMost = True
		TableLayoutPanel1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents redemarrer As System.Windows.Forms.Button
	Friend WithEvents quitter As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
