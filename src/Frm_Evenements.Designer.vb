<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Evenements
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Evenements))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.cb_toppl = New System.Windows.Forms.CheckBox()
        Me.cb_firstplay = New System.Windows.Forms.CheckBox()
        Me.cb_clearpl = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cb_Dimanche = New System.Windows.Forms.CheckBox()
        Me.cb_Samedi = New System.Windows.Forms.CheckBox()
        Me.cb_Vendredi = New System.Windows.Forms.CheckBox()
        Me.cb_Jeudi = New System.Windows.Forms.CheckBox()
        Me.cb_Mercredi = New System.Windows.Forms.CheckBox()
        Me.cb_Mardi = New System.Windows.Forms.CheckBox()
        Me.cb_Lundi = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nud_seconde = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nud_minute = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nud_heure = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TC_Type = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lb_fichiers = New System.Windows.Forms.ListBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.flux_sec = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.flux_min = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.flux_heure = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cb_rules = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button11 = New System.Windows.Forms.Button()
        Me.lv_events = New System.Windows.Forms.DataGridView()
        Me.Evt_Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Evt_Jours = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Evt_Heure = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Evt_Clear_Pl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Evt_FirstPlaying = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Evt_TopPlaylist = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Evt_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Evt_Param = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.nud_seconde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_heure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TC_Type.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flux_sec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flux_min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flux_heure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.lv_events, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.a212_plus_sign
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Location = New System.Drawing.Point(5, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 25)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.Vubix_moins
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Location = New System.Drawing.Point(31, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 25)
        Me.Button2.TabIndex = 2
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.cb_toppl)
        Me.Panel1.Controls.Add(Me.cb_firstplay)
        Me.Panel1.Controls.Add(Me.cb_clearpl)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.nud_seconde)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.nud_minute)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.nud_heure)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtNom)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(315, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(355, 194)
        Me.Panel1.TabIndex = 3
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.help
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button6.Location = New System.Drawing.Point(306, 69)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 25)
        Me.Button6.TabIndex = 48
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.help
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button7.Location = New System.Drawing.Point(257, 110)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(23, 23)
        Me.Button7.TabIndex = 49
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.help
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button5.Location = New System.Drawing.Point(316, 18)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(23, 23)
        Me.Button5.TabIndex = 48
        Me.Button5.UseVisualStyleBackColor = True
        '
        'cb_toppl
        '
        Me.cb_toppl.AutoSize = True
        Me.cb_toppl.Checked = True
        Me.cb_toppl.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_toppl.Location = New System.Drawing.Point(190, 167)
        Me.cb_toppl.Name = "cb_toppl"
        Me.cb_toppl.Size = New System.Drawing.Size(160, 17)
        Me.cb_toppl.TabIndex = 27
        Me.cb_toppl.Text = "1er fichier en haut de playlist"
        Me.cb_toppl.UseVisualStyleBackColor = True
        '
        'cb_firstplay
        '
        Me.cb_firstplay.AutoSize = True
        Me.cb_firstplay.Location = New System.Drawing.Point(3, 167)
        Me.cb_firstplay.Name = "cb_firstplay"
        Me.cb_firstplay.Size = New System.Drawing.Size(180, 17)
        Me.cb_firstplay.TabIndex = 26
        Me.cb_firstplay.Text = "Lire directement le premier fichier"
        Me.cb_firstplay.UseVisualStyleBackColor = True
        '
        'cb_clearpl
        '
        Me.cb_clearpl.AutoSize = True
        Me.cb_clearpl.Location = New System.Drawing.Point(3, 148)
        Me.cb_clearpl.Name = "cb_clearpl"
        Me.cb_clearpl.Size = New System.Drawing.Size(244, 17)
        Me.cb_clearpl.TabIndex = 25
        Me.cb_clearpl.Text = "Vider la playlist au chargement de l'évènement"
        Me.cb_clearpl.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.cb_Dimanche)
        Me.Panel3.Controls.Add(Me.cb_Samedi)
        Me.Panel3.Controls.Add(Me.cb_Vendredi)
        Me.Panel3.Controls.Add(Me.cb_Jeudi)
        Me.Panel3.Controls.Add(Me.cb_Mercredi)
        Me.Panel3.Controls.Add(Me.cb_Mardi)
        Me.Panel3.Controls.Add(Me.cb_Lundi)
        Me.Panel3.Location = New System.Drawing.Point(58, 54)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(238, 50)
        Me.Panel3.TabIndex = 24
        '
        'cb_Dimanche
        '
        Me.cb_Dimanche.AutoSize = True
        Me.cb_Dimanche.Location = New System.Drawing.Point(144, 27)
        Me.cb_Dimanche.Name = "cb_Dimanche"
        Me.cb_Dimanche.Size = New System.Drawing.Size(74, 17)
        Me.cb_Dimanche.TabIndex = 23
        Me.cb_Dimanche.Text = "Dimanche"
        Me.cb_Dimanche.UseVisualStyleBackColor = True
        '
        'cb_Samedi
        '
        Me.cb_Samedi.AutoSize = True
        Me.cb_Samedi.Location = New System.Drawing.Point(77, 27)
        Me.cb_Samedi.Name = "cb_Samedi"
        Me.cb_Samedi.Size = New System.Drawing.Size(61, 17)
        Me.cb_Samedi.TabIndex = 22
        Me.cb_Samedi.Text = "Samedi"
        Me.cb_Samedi.UseVisualStyleBackColor = True
        '
        'cb_Vendredi
        '
        Me.cb_Vendredi.AutoSize = True
        Me.cb_Vendredi.Location = New System.Drawing.Point(3, 27)
        Me.cb_Vendredi.Name = "cb_Vendredi"
        Me.cb_Vendredi.Size = New System.Drawing.Size(68, 17)
        Me.cb_Vendredi.TabIndex = 21
        Me.cb_Vendredi.Text = "Vendredi"
        Me.cb_Vendredi.UseVisualStyleBackColor = True
        '
        'cb_Jeudi
        '
        Me.cb_Jeudi.AutoSize = True
        Me.cb_Jeudi.Location = New System.Drawing.Point(192, 4)
        Me.cb_Jeudi.Name = "cb_Jeudi"
        Me.cb_Jeudi.Size = New System.Drawing.Size(51, 17)
        Me.cb_Jeudi.TabIndex = 20
        Me.cb_Jeudi.Text = "Jeudi"
        Me.cb_Jeudi.UseVisualStyleBackColor = True
        '
        'cb_Mercredi
        '
        Me.cb_Mercredi.AutoSize = True
        Me.cb_Mercredi.Location = New System.Drawing.Point(119, 4)
        Me.cb_Mercredi.Name = "cb_Mercredi"
        Me.cb_Mercredi.Size = New System.Drawing.Size(67, 17)
        Me.cb_Mercredi.TabIndex = 19
        Me.cb_Mercredi.Text = "Mercredi"
        Me.cb_Mercredi.UseVisualStyleBackColor = True
        '
        'cb_Mardi
        '
        Me.cb_Mardi.AutoSize = True
        Me.cb_Mardi.Location = New System.Drawing.Point(61, 4)
        Me.cb_Mardi.Name = "cb_Mardi"
        Me.cb_Mardi.Size = New System.Drawing.Size(52, 17)
        Me.cb_Mardi.TabIndex = 18
        Me.cb_Mardi.Text = "Mardi"
        Me.cb_Mardi.UseVisualStyleBackColor = True
        '
        'cb_Lundi
        '
        Me.cb_Lundi.AutoSize = True
        Me.cb_Lundi.Location = New System.Drawing.Point(3, 4)
        Me.cb_Lundi.Name = "cb_Lundi"
        Me.cb_Lundi.Size = New System.Drawing.Size(52, 17)
        Me.cb_Lundi.TabIndex = 17
        Me.cb_Lundi.Text = "Lundi"
        Me.cb_Lundi.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(227, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "sec"
        '
        'nud_seconde
        '
        Me.nud_seconde.Location = New System.Drawing.Point(190, 113)
        Me.nud_seconde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_seconde.Name = "nud_seconde"
        Me.nud_seconde.Size = New System.Drawing.Size(37, 20)
        Me.nud_seconde.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(156, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "min"
        '
        'nud_minute
        '
        Me.nud_minute.Location = New System.Drawing.Point(119, 113)
        Me.nud_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_minute.Name = "nud_minute"
        Me.nud_minute.Size = New System.Drawing.Size(37, 20)
        Me.nud_minute.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(95, 115)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "h"
        '
        'nud_heure
        '
        Me.nud_heure.Location = New System.Drawing.Point(58, 113)
        Me.nud_heure.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nud_heure.Name = "nud_heure"
        Me.nud_heure.Size = New System.Drawing.Size(37, 20)
        Me.nud_heure.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Heure"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Jours"
        '
        'txtNom
        '
        Me.txtNom.Location = New System.Drawing.Point(58, 20)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(252, 20)
        Me.txtNom.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Nom"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TC_Type)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(315, 227)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(355, 205)
        Me.Panel2.TabIndex = 4
        '
        'TC_Type
        '
        Me.TC_Type.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TC_Type.Controls.Add(Me.TabPage1)
        Me.TC_Type.Controls.Add(Me.TabPage3)
        Me.TC_Type.Controls.Add(Me.TabPage2)
        Me.TC_Type.Location = New System.Drawing.Point(3, 14)
        Me.TC_Type.Name = "TC_Type"
        Me.TC_Type.SelectedIndex = 0
        Me.TC_Type.Size = New System.Drawing.Size(347, 186)
        Me.TC_Type.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.lb_fichiers)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(339, 160)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Ajouter des fichiers"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackgroundImage = My.Resources.Resources.help
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button8.Location = New System.Drawing.Point(313, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(23, 23)
        Me.Button8.TabIndex = 48
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.Vubix_moins
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Location = New System.Drawing.Point(26, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(23, 23)
        Me.Button4.TabIndex = 2
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.a212_plus_sign
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.Location = New System.Drawing.Point(3, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(23, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lb_fichiers
        '
        Me.lb_fichiers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lb_fichiers.FormattingEnabled = True
        Me.lb_fichiers.HorizontalScrollbar = True
        Me.lb_fichiers.Location = New System.Drawing.Point(3, 34)
        Me.lb_fichiers.Name = "lb_fichiers"
        Me.lb_fichiers.Size = New System.Drawing.Size(333, 108)
        Me.lb_fichiers.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.flux_sec)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.flux_min)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.flux_heure)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.txtURL)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(339, 165)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Ajouter une URL"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.help
        Me.PictureBox1.Location = New System.Drawing.Point(3, 118)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 57
        Me.PictureBox1.TabStop = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.Location = New System.Drawing.Point(45, 125)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(287, 33)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Pour lire le flux en continu jusqu'à son interruption, définissez une durée de lec" & _
            "ture de 0h 0min 0s"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(169, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 55
        Me.Label11.Text = "sec"
        '
        'flux_sec
        '
        Me.flux_sec.Location = New System.Drawing.Point(132, 84)
        Me.flux_sec.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.flux_sec.Name = "flux_sec"
        Me.flux_sec.Size = New System.Drawing.Size(37, 20)
        Me.flux_sec.TabIndex = 54
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(106, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 13)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "min"
        '
        'flux_min
        '
        Me.flux_min.Location = New System.Drawing.Point(69, 84)
        Me.flux_min.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.flux_min.Name = "flux_min"
        Me.flux_min.Size = New System.Drawing.Size(37, 20)
        Me.flux_min.TabIndex = 52
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(52, 86)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "h"
        '
        'flux_heure
        '
        Me.flux_heure.Location = New System.Drawing.Point(15, 84)
        Me.flux_heure.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.flux_heure.Name = "flux_heure"
        Me.flux_heure.Size = New System.Drawing.Size(37, 20)
        Me.flux_heure.TabIndex = 50
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(144, 13)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "Durée de lecture du flux"
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources.help
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button9.Location = New System.Drawing.Point(313, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(23, 23)
        Me.Button9.TabIndex = 48
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(148, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Adresse du flux à ajouter"
        '
        'txtURL
        '
        Me.txtURL.Location = New System.Drawing.Point(15, 35)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(313, 20)
        Me.txtURL.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.cb_rules)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(339, 165)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Charger une règle de rotation"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackgroundImage = My.Resources.Resources.help
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button10.Location = New System.Drawing.Point(309, 13)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(23, 23)
        Me.Button10.TabIndex = 48
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Liste des règles"
        '
        'cb_rules
        '
        Me.cb_rules.FormattingEnabled = True
        Me.cb_rules.Location = New System.Drawing.Point(92, 15)
        Me.cb_rules.Name = "cb_rules"
        Me.cb_rules.Size = New System.Drawing.Size(211, 21)
        Me.cb_rules.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(320, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Plannification de l'évènement"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(322, 220)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Paramètres de l'évènement"
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackgroundImage = My.Resources.Resources.help
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button11.Location = New System.Drawing.Point(284, 5)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 25)
        Me.Button11.TabIndex = 48
        Me.Button11.UseVisualStyleBackColor = True
        '
        'lv_events
        '
        Me.lv_events.AllowUserToAddRows = False
        Me.lv_events.AllowUserToDeleteRows = False
        Me.lv_events.AllowUserToResizeColumns = False
        Me.lv_events.AllowUserToResizeRows = False
        Me.lv_events.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lv_events.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lv_events.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Evt_Nom, Me.Evt_Jours, Me.Evt_Heure, Me.Evt_Clear_Pl, Me.Evt_FirstPlaying, Me.Evt_TopPlaylist, Me.Evt_Type, Me.Evt_Param})
        Me.lv_events.Location = New System.Drawing.Point(5, 34)
        Me.lv_events.Name = "lv_events"
        Me.lv_events.ReadOnly = True
        Me.lv_events.RowHeadersVisible = False
        Me.lv_events.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lv_events.Size = New System.Drawing.Size(304, 398)
        Me.lv_events.TabIndex = 49
        '
        'Evt_Nom
        '
        Me.Evt_Nom.HeaderText = "Nom"
        Me.Evt_Nom.Name = "Evt_Nom"
        Me.Evt_Nom.ReadOnly = True
        '
        'Evt_Jours
        '
        Me.Evt_Jours.HeaderText = "Jours"
        Me.Evt_Jours.Name = "Evt_Jours"
        Me.Evt_Jours.ReadOnly = True
        '
        'Evt_Heure
        '
        Me.Evt_Heure.HeaderText = "Heure"
        Me.Evt_Heure.Name = "Evt_Heure"
        Me.Evt_Heure.ReadOnly = True
        '
        'Evt_Clear_Pl
        '
        Me.Evt_Clear_Pl.HeaderText = "ClearPl"
        Me.Evt_Clear_Pl.Name = "Evt_Clear_Pl"
        Me.Evt_Clear_Pl.ReadOnly = True
        Me.Evt_Clear_Pl.Visible = False
        '
        'Evt_FirstPlaying
        '
        Me.Evt_FirstPlaying.HeaderText = "FirstPlaying"
        Me.Evt_FirstPlaying.Name = "Evt_FirstPlaying"
        Me.Evt_FirstPlaying.ReadOnly = True
        Me.Evt_FirstPlaying.Visible = False
        '
        'Evt_TopPlaylist
        '
        Me.Evt_TopPlaylist.HeaderText = "TopPlaylist"
        Me.Evt_TopPlaylist.Name = "Evt_TopPlaylist"
        Me.Evt_TopPlaylist.ReadOnly = True
        Me.Evt_TopPlaylist.Visible = False
        '
        'Evt_Type
        '
        Me.Evt_Type.HeaderText = "Type"
        Me.Evt_Type.Name = "Evt_Type"
        Me.Evt_Type.ReadOnly = True
        Me.Evt_Type.Visible = False
        '
        'Evt_Param
        '
        Me.Evt_Param.HeaderText = "Param"
        Me.Evt_Param.Name = "Evt_Param"
        Me.Evt_Param.ReadOnly = True
        Me.Evt_Param.Visible = False
        '
        'Frm_Evenements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 446)
        Me.Controls.Add(Me.lv_events)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(600, 480)
        Me.Name = "Frm_Evenements"
        Me.Text = "Evènements horaires"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.nud_seconde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_heure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TC_Type.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flux_sec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flux_min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flux_heure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.lv_events, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nud_minute As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nud_heure As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nud_seconde As System.Windows.Forms.NumericUpDown
    Friend WithEvents TC_Type As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cb_Dimanche As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Samedi As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Vendredi As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Jeudi As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Mercredi As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Mardi As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Lundi As System.Windows.Forms.CheckBox
    Friend WithEvents lb_fichiers As System.Windows.Forms.ListBox
    Friend WithEvents cb_clearpl As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cb_rules As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents cb_firstplay As System.Windows.Forms.CheckBox
    Friend WithEvents cb_toppl As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents flux_sec As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents flux_min As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents flux_heure As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lv_events As System.Windows.Forms.DataGridView
    Friend WithEvents Evt_Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Evt_Jours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Evt_Heure As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Evt_Clear_Pl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Evt_FirstPlaying As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Evt_TopPlaylist As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Evt_Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Evt_Param As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
