<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Mic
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Mic))
        Me.MicBar = New System.Windows.Forms.TrackBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cb_Mic = New System.Windows.Forms.CheckBox
        Me.pb_mic = New ProgBar.ProgressBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.cb_cartes = New System.Windows.Forms.ComboBox
        Me.tb_gain_mic = New System.Windows.Forms.TrackBar
        CType(Me.MicBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb_gain_mic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MicBar
        '
        Me.MicBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MicBar.AutoSize = False
        Me.MicBar.Location = New System.Drawing.Point(6, 22)
        Me.MicBar.Maximum = 100
        Me.MicBar.Name = "MicBar"
        Me.MicBar.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.MicBar.Size = New System.Drawing.Size(18, 160)
        Me.MicBar.TabIndex = 0
        Me.MicBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.MicBar.Value = 40
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Vol."
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(170, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Mic."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cb_Mic
        '
        Me.cb_Mic.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cb_Mic.Appearance = System.Windows.Forms.Appearance.Button
        Me.cb_Mic.BackColor = System.Drawing.Color.Gray
        Me.cb_Mic.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.cb_Mic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb_Mic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_Mic.Location = New System.Drawing.Point(30, 110)
        Me.cb_Mic.Name = "cb_Mic"
        Me.cb_Mic.Size = New System.Drawing.Size(137, 72)
        Me.cb_Mic.TabIndex = 4
        Me.cb_Mic.Text = "Activer le Micro"
        Me.cb_Mic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cb_Mic.UseVisualStyleBackColor = False
        '
        'pb_mic
        '
        Me.pb_mic.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_mic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_mic.CouleurDépart = System.Drawing.Color.Red
        Me.pb_mic.CouleurFin = System.Drawing.Color.Yellow
        Me.pb_mic.Dégradé = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pb_mic.Disposition = ProgBar.ProgressBar.EDisposition.Vertical
        Me.pb_mic.FillColor = System.Drawing.Color.DarkGray
        Me.pb_mic.Location = New System.Drawing.Point(197, 28)
        Me.pb_mic.Max = 32768
        Me.pb_mic.Min = 0
        Me.pb_mic.Mode = ProgBar.ProgressBar.EMode.Fixe
        Me.pb_mic.Name = "pb_mic"
        Me.pb_mic.Pas = 5
        Me.pb_mic.Size = New System.Drawing.Size(12, 148)
        Me.pb_mic.TabIndex = 5
        Me.pb_mic.Value = 0
        Me.pb_mic.VoirPourcentage = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(27, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Carte son à utiliser :"
        '
        'cb_cartes
        '
        Me.cb_cartes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_cartes.FormattingEnabled = True
        Me.cb_cartes.Location = New System.Drawing.Point(30, 40)
        Me.cb_cartes.Name = "cb_cartes"
        Me.cb_cartes.Size = New System.Drawing.Size(137, 21)
        Me.cb_cartes.TabIndex = 7
        '
        'tb_gain_mic
        '
        Me.tb_gain_mic.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tb_gain_mic.AutoSize = False
        Me.tb_gain_mic.Location = New System.Drawing.Point(173, 22)
        Me.tb_gain_mic.Maximum = 100
        Me.tb_gain_mic.Name = "tb_gain_mic"
        Me.tb_gain_mic.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tb_gain_mic.Size = New System.Drawing.Size(18, 160)
        Me.tb_gain_mic.TabIndex = 1
        Me.tb_gain_mic.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tb_gain_mic.Value = 3
        '
        'Frm_Mic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(221, 194)
        Me.Controls.Add(Me.cb_cartes)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pb_mic)
        Me.Controls.Add(Me.cb_Mic)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tb_gain_mic)
        Me.Controls.Add(Me.MicBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(227, 218)
        Me.MinimizeBox = False
        Me.Name = "Frm_Mic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestion du micro"
        CType(Me.MicBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb_gain_mic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MicBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cb_Mic As System.Windows.Forms.CheckBox
    Friend WithEvents pb_mic As ProgBar.ProgressBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cb_cartes As System.Windows.Forms.ComboBox
    Friend WithEvents tb_gain_mic As System.Windows.Forms.TrackBar
End Class
