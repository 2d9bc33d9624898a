<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_RotationRules
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_RotationRules))
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.Label1 = New System.Windows.Forms.Label
		Me.Panel5 = New System.Windows.Forms.Panel
		Me.Button13 = New System.Windows.Forms.Button
		Me.Button14 = New System.Windows.Forms.Button
		Me.Button16 = New System.Windows.Forms.Button
		Me.lb_rules = New System.Windows.Forms.ListBox
		Me.Button8 = New System.Windows.Forms.Button
		Me.Button7 = New System.Windows.Forms.Button
		Me.Button4 = New System.Windows.Forms.Button
		Me.Label4 = New System.Windows.Forms.Label
		Me.Panel4 = New System.Windows.Forms.Panel
		Me.bt_Active = New System.Windows.Forms.Button
		Me.Button10 = New System.Windows.Forms.Button
		Me.Button9 = New System.Windows.Forms.Button
		Me.cb_rules = New System.Windows.Forms.ComboBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Panel3 = New System.Windows.Forms.Panel
		Me.Button5 = New System.Windows.Forms.Button
		Me.Button6 = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Button12 = New System.Windows.Forms.Button
		Me.Button3 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.Button1 = New System.Windows.Forms.Button
		Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
		Me.Panel2.SuspendLayout()
		Me.Panel5.SuspendLayout()
		Me.Panel4.SuspendLayout()
		Me.Panel3.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Panel2
		'
		Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel2.BackColor = System.Drawing.Color.LightGray
		Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel2.Controls.Add(Me.Label1)
		Me.Panel2.Controls.Add(Me.Panel5)
		Me.Panel2.Controls.Add(Me.Button8)
		Me.Panel2.Controls.Add(Me.Button7)
		Me.Panel2.Controls.Add(Me.Button4)
		Me.Panel2.Controls.Add(Me.Label4)
		Me.Panel2.Controls.Add(Me.Panel4)
		Me.Panel2.Controls.Add(Me.Label3)
		Me.Panel2.Controls.Add(Me.Panel3)
		Me.Panel2.Controls.Add(Me.Label2)
		Me.Panel2.Controls.Add(Me.Panel1)
		Me.Panel2.Location = New System.Drawing.Point(11, 12)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(669, 357)
		Me.Panel2.TabIndex = 7
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(11, 6)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(165, 13)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "Paramètres de la règle de rotation"
		'
		'Panel5
		'
		Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel5.Controls.Add(Me.lb_rules)
		Me.Panel5.Controls.Add(Me.Button13)
		Me.Panel5.Controls.Add(Me.Button14)
		Me.Panel5.Controls.Add(Me.Button16)
		Me.Panel5.Location = New System.Drawing.Point(6, 14)
		Me.Panel5.Name = "Panel5"
		Me.Panel5.Size = New System.Drawing.Size(370, 330)
		Me.Panel5.TabIndex = 12
		'
		'Button13
		'
		Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Button13.BackgroundImage = My.Resources.Resources.Flechehaut
		Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
		Me.Button13.Location = New System.Drawing.Point(343, 8)
		Me.Button13.Name = "Button13"
		Me.Button13.Size = New System.Drawing.Size(22, 22)
		Me.Button13.TabIndex = 21
		Me.Button13.UseVisualStyleBackColor = True
		'
		'Button14
		'
		Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Button14.BackgroundImage = My.Resources.Resources.Flechebas
		Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
		Me.Button14.Location = New System.Drawing.Point(343, 30)
		Me.Button14.Name = "Button14"
		Me.Button14.Size = New System.Drawing.Size(22, 22)
		Me.Button14.TabIndex = 20
		Me.Button14.UseVisualStyleBackColor = True
		'
		'Button16
		'
		Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Button16.BackgroundImage = My.Resources.Resources.Vubix_moins
		Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
		Me.Button16.Location = New System.Drawing.Point(343, 60)
		Me.Button16.Name = "Button16"
		Me.Button16.Size = New System.Drawing.Size(22, 22)
		Me.Button16.TabIndex = 19
		Me.Button16.UseVisualStyleBackColor = True
		'
		'lb_rules
		'
		Me.lb_rules.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lb_rules.FormattingEnabled = True
		Me.lb_rules.HorizontalScrollbar = True
		Me.lb_rules.Location = New System.Drawing.Point(3, 8)
		Me.lb_rules.Name = "lb_rules"
		Me.lb_rules.ScrollAlwaysVisible = True
		Me.lb_rules.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
		Me.lb_rules.Size = New System.Drawing.Size(337, 316)
		Me.lb_rules.TabIndex = 2
		'
		'Button8
		'
		Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Button8.BackgroundImage = My.Resources.Resources.help
		Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
		Me.Button8.Location = New System.Drawing.Point(388, 321)
		Me.Button8.Name = "Button8"
		Me.Button8.Size = New System.Drawing.Size(23, 23)
		Me.Button8.TabIndex = 11
		Me.Button8.UseVisualStyleBackColor = True
		'
		'Button7
		'
		Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Button7.Location = New System.Drawing.Point(481, 321)
		Me.Button7.Name = "Button7"
		Me.Button7.Size = New System.Drawing.Size(95, 23)
		Me.Button7.TabIndex = 10
		Me.Button7.Text = "Sauvegarder"
		Me.Button7.UseVisualStyleBackColor = True
		'
		'Button4
		'
		Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Button4.Location = New System.Drawing.Point(578, 321)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(80, 23)
		Me.Button4.TabIndex = 9
		Me.Button4.Text = "Fermer"
		Me.Button4.UseVisualStyleBackColor = True
		'
		'Label4
		'
		Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(395, 8)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(88, 13)
		Me.Label4.TabIndex = 8
		Me.Label4.Text = "Règle de rotation"
		'
		'Panel4
		'
		Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel4.Controls.Add(Me.bt_Active)
		Me.Panel4.Controls.Add(Me.Button10)
		Me.Panel4.Controls.Add(Me.Button9)
		Me.Panel4.Controls.Add(Me.cb_rules)
		Me.Panel4.Location = New System.Drawing.Point(388, 14)
		Me.Panel4.Name = "Panel4"
		Me.Panel4.Size = New System.Drawing.Size(270, 71)
		Me.Panel4.TabIndex = 7
		'
		'bt_Active
		'
		Me.bt_Active.Enabled = False
		Me.bt_Active.Location = New System.Drawing.Point(183, 42)
		Me.bt_Active.Name = "bt_Active"
		Me.bt_Active.Size = New System.Drawing.Size(82, 21)
		Me.bt_Active.TabIndex = 10
		Me.bt_Active.Text = "Activer"
		Me.bt_Active.UseVisualStyleBackColor = True
		'
		'Button10
		'
		Me.Button10.Location = New System.Drawing.Point(85, 42)
		Me.Button10.Name = "Button10"
		Me.Button10.Size = New System.Drawing.Size(71, 21)
		Me.Button10.TabIndex = 9
		Me.Button10.Text = "Supprimer"
		Me.Button10.UseVisualStyleBackColor = True
		'
		'Button9
		'
		Me.Button9.Location = New System.Drawing.Point(10, 42)
		Me.Button9.Name = "Button9"
		Me.Button9.Size = New System.Drawing.Size(69, 21)
		Me.Button9.TabIndex = 8
		Me.Button9.Text = "Nouvelle"
		Me.Button9.UseVisualStyleBackColor = True
		'
		'cb_rules
		'
		Me.cb_rules.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cb_rules.FormattingEnabled = True
		Me.cb_rules.Location = New System.Drawing.Point(8, 15)
		Me.cb_rules.Name = "cb_rules"
		Me.cb_rules.Size = New System.Drawing.Size(257, 21)
		Me.cb_rules.TabIndex = 7
		'
		'Label3
		'
		Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(395, 213)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(96, 13)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "Rotation de playlist"
		'
		'Panel3
		'
		Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel3.Controls.Add(Me.Button5)
		Me.Panel3.Controls.Add(Me.Button6)
		Me.Panel3.Location = New System.Drawing.Point(388, 219)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(270, 50)
		Me.Panel3.TabIndex = 4
		'
		'Button5
		'
		Me.Button5.Location = New System.Drawing.Point(140, 13)
		Me.Button5.Name = "Button5"
		Me.Button5.Size = New System.Drawing.Size(125, 23)
		Me.Button5.TabIndex = 1
		Me.Button5.Text = "Effacer la playlist"
		Me.Button5.UseVisualStyleBackColor = True
		'
		'Button6
		'
		Me.Button6.Location = New System.Drawing.Point(4, 13)
		Me.Button6.Name = "Button6"
		Me.Button6.Size = New System.Drawing.Size(130, 23)
		Me.Button6.TabIndex = 0
		Me.Button6.Text = "Charger une playlist"
		Me.Button6.UseVisualStyleBackColor = True
		'
		'Label2
		'
		Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(395, 97)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(98, 13)
		Me.Label2.TabIndex = 3
		Me.Label2.Text = "Rotation de fichiers"
		'
		'Panel1
		'
		Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.Button12)
		Me.Panel1.Controls.Add(Me.Button3)
		Me.Panel1.Controls.Add(Me.Button2)
		Me.Panel1.Controls.Add(Me.Button1)
		Me.Panel1.Location = New System.Drawing.Point(388, 103)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(270, 98)
		Me.Panel1.TabIndex = 2
		'
		'Button12
		'
		Me.Button12.Location = New System.Drawing.Point(4, 14)
		Me.Button12.Name = "Button12"
		Me.Button12.Size = New System.Drawing.Size(261, 23)
		Me.Button12.TabIndex = 3
		Me.Button12.Text = "Ajouter un fichier d'une catégorie définie"
		Me.Button12.UseVisualStyleBackColor = True
		'
		'Button3
		'
		Me.Button3.Location = New System.Drawing.Point(144, 65)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(121, 23)
		Me.Button3.TabIndex = 2
		Me.Button3.Text = "Ajouter un flux"
		Me.Button3.UseVisualStyleBackColor = True
		'
		'Button2
		'
		Me.Button2.Location = New System.Drawing.Point(4, 65)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(133, 23)
		Me.Button2.TabIndex = 1
		Me.Button2.Text = "Ajouter des fichiers"
		Me.Button2.UseVisualStyleBackColor = True
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(3, 39)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(262, 23)
		Me.Button1.TabIndex = 0
		Me.Button1.Text = "Ajouter un fichier d'une catégorie au hasard"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'Frm_RotationRules
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(694, 382)
		Me.Controls.Add(Me.Panel2)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MinimumSize = New System.Drawing.Size(526, 390)
		Me.Name = "Frm_RotationRules"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Règles de rotation"
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		Me.Panel5.ResumeLayout(False)
		Me.Panel4.ResumeLayout(False)
		Me.Panel3.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lb_rules As System.Windows.Forms.ListBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents cb_rules As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bt_Active As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
End Class
