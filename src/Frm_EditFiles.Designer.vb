<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_EditFiles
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_EditFiles))
        Me.dgv_files = New System.Windows.Forms.DataGridView()
        Me.pl_Titre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pl_Artiste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pl_Album = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pl_Genre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pl_Année = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pl_Is_Jingle = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.pl_jingleHoverMusic = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.pl_Debut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pl_Fin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pl_Hook = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pl_Categorie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pl_Fichier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.hook_milliseconde = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.fin_milliseconde = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.start_milliseconde = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_TestTime = New System.Windows.Forms.Label()
        Me.tb_progress = New System.Windows.Forms.HScrollBar()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.hook_seconde = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.hook_minute = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.hook_heure = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.fin_seconde = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.fin_minute = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.fin_heure = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.start_seconde = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.start_minute = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.start_heure = New System.Windows.Forms.NumericUpDown()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cbCategories = New System.Windows.Forms.ComboBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.cb_jinglehovermusic = New System.Windows.Forms.CheckBox()
        Me.fic = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.year = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cb_jingle = New System.Windows.Forms.CheckBox()
        Me.gnr = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.alb = New System.Windows.Forms.TextBox()
        Me.artist = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.title = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Timer_Time = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.dgv_files, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.hook_milliseconde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fin_milliseconde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.start_milliseconde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hook_seconde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hook_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hook_heure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fin_seconde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fin_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fin_heure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.start_seconde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.start_minute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.start_heure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgv_files
        '
        Me.dgv_files.AllowDrop = True
        Me.dgv_files.AllowUserToAddRows = False
        Me.dgv_files.AllowUserToDeleteRows = False
        Me.dgv_files.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_files.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_files.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pl_Titre, Me.pl_Artiste, Me.pl_Album, Me.pl_Genre, Me.pl_Année, Me.pl_Is_Jingle, Me.pl_jingleHoverMusic, Me.pl_Debut, Me.pl_Fin, Me.pl_Hook, Me.Pl_Categorie, Me.pl_Fichier})
        Me.dgv_files.Dock = System.Windows.Forms.DockStyle.Left
        Me.dgv_files.Location = New System.Drawing.Point(0, 0)
        Me.dgv_files.Name = "dgv_files"
        Me.dgv_files.ReadOnly = True
        Me.dgv_files.RowHeadersVisible = False
        Me.dgv_files.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_files.Size = New System.Drawing.Size(290, 408)
        Me.dgv_files.TabIndex = 16
        '
        'pl_Titre
        '
        Me.pl_Titre.HeaderText = "Titre"
        Me.pl_Titre.Name = "pl_Titre"
        Me.pl_Titre.ReadOnly = True
        '
        'pl_Artiste
        '
        Me.pl_Artiste.HeaderText = "Artiste"
        Me.pl_Artiste.Name = "pl_Artiste"
        Me.pl_Artiste.ReadOnly = True
        '
        'pl_Album
        '
        Me.pl_Album.HeaderText = "Album"
        Me.pl_Album.Name = "pl_Album"
        Me.pl_Album.ReadOnly = True
        Me.pl_Album.Visible = False
        '
        'pl_Genre
        '
        Me.pl_Genre.HeaderText = "Genre"
        Me.pl_Genre.Name = "pl_Genre"
        Me.pl_Genre.ReadOnly = True
        Me.pl_Genre.Visible = False
        '
        'pl_Année
        '
        Me.pl_Année.HeaderText = "Année"
        Me.pl_Année.Name = "pl_Année"
        Me.pl_Année.ReadOnly = True
        Me.pl_Année.Visible = False
        '
        'pl_Is_Jingle
        '
        Me.pl_Is_Jingle.HeaderText = "Is_Jingle"
        Me.pl_Is_Jingle.Name = "pl_Is_Jingle"
        Me.pl_Is_Jingle.ReadOnly = True
        Me.pl_Is_Jingle.Visible = False
        '
        'pl_jingleHoverMusic
        '
        Me.pl_jingleHoverMusic.HeaderText = "jingleHoverMusic"
        Me.pl_jingleHoverMusic.Name = "pl_jingleHoverMusic"
        Me.pl_jingleHoverMusic.ReadOnly = True
        Me.pl_jingleHoverMusic.Visible = False
        '
        'pl_Debut
        '
        Me.pl_Debut.HeaderText = "Debut"
        Me.pl_Debut.Name = "pl_Debut"
        Me.pl_Debut.ReadOnly = True
        Me.pl_Debut.Visible = False
        '
        'pl_Fin
        '
        Me.pl_Fin.HeaderText = "Fin"
        Me.pl_Fin.Name = "pl_Fin"
        Me.pl_Fin.ReadOnly = True
        Me.pl_Fin.Visible = False
        '
        'pl_Hook
        '
        Me.pl_Hook.HeaderText = "Hook"
        Me.pl_Hook.Name = "pl_Hook"
        Me.pl_Hook.ReadOnly = True
        Me.pl_Hook.Visible = False
        '
        'Pl_Categorie
        '
        Me.Pl_Categorie.HeaderText = "Catégorie"
        Me.Pl_Categorie.Name = "Pl_Categorie"
        Me.Pl_Categorie.ReadOnly = True
        Me.Pl_Categorie.Visible = False
        '
        'pl_Fichier
        '
        Me.pl_Fichier.HeaderText = "Fichier"
        Me.pl_Fichier.Name = "pl_Fichier"
        Me.pl_Fichier.ReadOnly = True
        Me.pl_Fichier.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(296, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(486, 369)
        Me.Panel1.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 173)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Paramètres de lecture"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.hook_milliseconde)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.fin_milliseconde)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.start_milliseconde)
        Me.Panel3.Controls.Add(Me.Lbl_TestTime)
        Me.Panel3.Controls.Add(Me.tb_progress)
        Me.Panel3.Controls.Add(Me.Button13)
        Me.Panel3.Controls.Add(Me.Button12)
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.hook_seconde)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.hook_minute)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.hook_heure)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.fin_seconde)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.fin_minute)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.fin_heure)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.start_seconde)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.start_minute)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.start_heure)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Me.Button8)
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Location = New System.Drawing.Point(8, 181)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(467, 177)
        Me.Panel3.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(281, 128)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 13)
        Me.Label24.TabIndex = 57
        Me.Label24.Text = "ms"
        '
        'hook_milliseconde
        '
        Me.hook_milliseconde.Location = New System.Drawing.Point(243, 126)
        Me.hook_milliseconde.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.hook_milliseconde.Name = "hook_milliseconde"
        Me.hook_milliseconde.Size = New System.Drawing.Size(37, 20)
        Me.hook_milliseconde.TabIndex = 56
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(307, 104)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 13)
        Me.Label23.TabIndex = 55
        Me.Label23.Text = "ms"
        '
        'fin_milliseconde
        '
        Me.fin_milliseconde.Location = New System.Drawing.Point(269, 102)
        Me.fin_milliseconde.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.fin_milliseconde.Name = "fin_milliseconde"
        Me.fin_milliseconde.Size = New System.Drawing.Size(37, 20)
        Me.fin_milliseconde.TabIndex = 54
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(322, 79)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 13)
        Me.Label22.TabIndex = 53
        Me.Label22.Text = "ms"
        '
        'start_milliseconde
        '
        Me.start_milliseconde.Location = New System.Drawing.Point(284, 77)
        Me.start_milliseconde.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.start_milliseconde.Name = "start_milliseconde"
        Me.start_milliseconde.Size = New System.Drawing.Size(37, 20)
        Me.start_milliseconde.TabIndex = 52
        '
        'Lbl_TestTime
        '
        Me.Lbl_TestTime.Location = New System.Drawing.Point(315, 25)
        Me.Lbl_TestTime.Name = "Lbl_TestTime"
        Me.Lbl_TestTime.Size = New System.Drawing.Size(143, 14)
        Me.Lbl_TestTime.TabIndex = 51
        Me.Lbl_TestTime.Text = "00:00:00.00"
        Me.Lbl_TestTime.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'tb_progress
        '
        Me.tb_progress.Location = New System.Drawing.Point(9, 42)
        Me.tb_progress.Maximum = 1000
        Me.tb_progress.Name = "tb_progress"
        Me.tb_progress.Size = New System.Drawing.Size(449, 16)
        Me.tb_progress.TabIndex = 50
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(405, 126)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(53, 20)
        Me.Button13.TabIndex = 49
        Me.Button13.Text = "Ecouter"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(405, 102)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(53, 20)
        Me.Button12.TabIndex = 48
        Me.Button12.Text = "Ecouter"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(405, 77)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(53, 20)
        Me.Button11.TabIndex = 47
        Me.Button11.Text = "Ecouter"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(213, 128)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 13)
        Me.Label18.TabIndex = 46
        Me.Label18.Text = "sec"
        '
        'hook_seconde
        '
        Me.hook_seconde.Location = New System.Drawing.Point(176, 126)
        Me.hook_seconde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.hook_seconde.Name = "hook_seconde"
        Me.hook_seconde.Size = New System.Drawing.Size(37, 20)
        Me.hook_seconde.TabIndex = 45
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(147, 128)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "min"
        '
        'hook_minute
        '
        Me.hook_minute.Location = New System.Drawing.Point(110, 126)
        Me.hook_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.hook_minute.Name = "hook_minute"
        Me.hook_minute.Size = New System.Drawing.Size(37, 20)
        Me.hook_minute.TabIndex = 43
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(91, 128)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "h"
        '
        'hook_heure
        '
        Me.hook_heure.Location = New System.Drawing.Point(54, 126)
        Me.hook_heure.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.hook_heure.Name = "hook_heure"
        Me.hook_heure.Size = New System.Drawing.Size(37, 20)
        Me.hook_heure.TabIndex = 41
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(239, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "sec"
        '
        'fin_seconde
        '
        Me.fin_seconde.Location = New System.Drawing.Point(202, 102)
        Me.fin_seconde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.fin_seconde.Name = "fin_seconde"
        Me.fin_seconde.Size = New System.Drawing.Size(37, 20)
        Me.fin_seconde.TabIndex = 39
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(173, 104)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 13)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "min"
        '
        'fin_minute
        '
        Me.fin_minute.Location = New System.Drawing.Point(136, 102)
        Me.fin_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.fin_minute.Name = "fin_minute"
        Me.fin_minute.Size = New System.Drawing.Size(37, 20)
        Me.fin_minute.TabIndex = 37
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(117, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "h"
        '
        'fin_heure
        '
        Me.fin_heure.Location = New System.Drawing.Point(80, 102)
        Me.fin_heure.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.fin_heure.Name = "fin_heure"
        Me.fin_heure.Size = New System.Drawing.Size(37, 20)
        Me.fin_heure.TabIndex = 35
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(254, 79)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "sec"
        '
        'start_seconde
        '
        Me.start_seconde.Location = New System.Drawing.Point(217, 77)
        Me.start_seconde.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.start_seconde.Name = "start_seconde"
        Me.start_seconde.Size = New System.Drawing.Size(37, 20)
        Me.start_seconde.TabIndex = 33
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(188, 79)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "min"
        '
        'start_minute
        '
        Me.start_minute.Location = New System.Drawing.Point(151, 77)
        Me.start_minute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.start_minute.Name = "start_minute"
        Me.start_minute.Size = New System.Drawing.Size(37, 20)
        Me.start_minute.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(132, 79)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "h"
        '
        'start_heure
        '
        Me.start_heure.Location = New System.Drawing.Point(95, 77)
        Me.start_heure.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.start_heure.Name = "start_heure"
        Me.start_heure.Size = New System.Drawing.Size(37, 20)
        Me.start_heure.TabIndex = 29
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(354, 126)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(45, 20)
        Me.Button9.TabIndex = 26
        Me.Button9.Text = "Définir"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(354, 102)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(45, 20)
        Me.Button8.TabIndex = 25
        Me.Button8.Text = "Définir"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(354, 77)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(45, 20)
        Me.Button7.TabIndex = 24
        Me.Button7.Text = "Définir"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Hook :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Fin du titre : "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Début du titre : "
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(100, 16)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(92, 23)
        Me.Button6.TabIndex = 18
        Me.Button6.Text = "Stop"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(8, 16)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(86, 23)
        Me.Button5.TabIndex = 17
        Me.Button5.Text = "Lecture"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Informations du fichier"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.cbCategories)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.cb_jinglehovermusic)
        Me.Panel2.Controls.Add(Me.fic)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.year)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.cb_jingle)
        Me.Panel2.Controls.Add(Me.gnr)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.alb)
        Me.Panel2.Controls.Add(Me.artist)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.title)
        Me.Panel2.Location = New System.Drawing.Point(8, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(467, 145)
        Me.Panel2.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(254, 110)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "Catégorie"
        '
        'cbCategories
        '
        Me.cbCategories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCategories.FormattingEnabled = True
        Me.cbCategories.Location = New System.Drawing.Point(312, 107)
        Me.cbCategories.Name = "cbCategories"
        Me.cbCategories.Size = New System.Drawing.Size(146, 21)
        Me.cbCategories.TabIndex = 17
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(439, 72)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(19, 19)
        Me.Button10.TabIndex = 16
        Me.Button10.Text = "?"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'cb_jinglehovermusic
        '
        Me.cb_jinglehovermusic.AutoSize = True
        Me.cb_jinglehovermusic.Location = New System.Drawing.Point(257, 74)
        Me.cb_jinglehovermusic.Name = "cb_jinglehovermusic"
        Me.cb_jinglehovermusic.Size = New System.Drawing.Size(160, 17)
        Me.cb_jinglehovermusic.TabIndex = 15
        Me.cb_jinglehovermusic.Text = "Jingle par dessus la musique"
        Me.cb_jinglehovermusic.UseVisualStyleBackColor = True
        '
        'fic
        '
        Me.fic.Enabled = False
        Me.fic.Location = New System.Drawing.Point(48, 107)
        Me.fic.Name = "fic"
        Me.fic.Size = New System.Drawing.Size(182, 20)
        Me.fic.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 110)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Fichier"
        '
        'year
        '
        Me.year.Location = New System.Drawing.Point(296, 19)
        Me.year.Name = "year"
        Me.year.Size = New System.Drawing.Size(162, 20)
        Me.year.TabIndex = 12
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(439, 51)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(19, 19)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "?"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'cb_jingle
        '
        Me.cb_jingle.AutoSize = True
        Me.cb_jingle.Location = New System.Drawing.Point(257, 53)
        Me.cb_jingle.Name = "cb_jingle"
        Me.cb_jingle.Size = New System.Drawing.Size(86, 17)
        Me.cb_jingle.TabIndex = 10
        Me.cb_jingle.Text = "Est un Jingle"
        Me.cb_jingle.UseVisualStyleBackColor = True
        '
        'gnr
        '
        Me.gnr.Location = New System.Drawing.Point(48, 85)
        Me.gnr.Name = "gnr"
        Me.gnr.Size = New System.Drawing.Size(182, 20)
        Me.gnr.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Genre"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(254, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Année"
        '
        'alb
        '
        Me.alb.Location = New System.Drawing.Point(48, 63)
        Me.alb.Name = "alb"
        Me.alb.Size = New System.Drawing.Size(182, 20)
        Me.alb.TabIndex = 5
        '
        'artist
        '
        Me.artist.Location = New System.Drawing.Point(48, 41)
        Me.artist.Name = "artist"
        Me.artist.Size = New System.Drawing.Size(182, 20)
        Me.artist.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Album"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Artiste"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Titre"
        '
        'title
        '
        Me.title.Location = New System.Drawing.Point(48, 19)
        Me.title.Name = "title"
        Me.title.Size = New System.Drawing.Size(182, 20)
        Me.title.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(296, 379)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "?"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(696, 379)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 23)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Fermer"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(604, 379)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(86, 23)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Appliquer"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Frm_EditFiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 408)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgv_files)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 440)
        Me.Name = "Frm_EditFiles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edition de fichiers"
        CType(Me.dgv_files, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.hook_milliseconde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fin_milliseconde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.start_milliseconde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hook_seconde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hook_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hook_heure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fin_seconde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fin_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fin_heure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.start_seconde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.start_minute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.start_heure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgv_files As System.Windows.Forms.DataGridView
    Friend WithEvents pl_Titre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pl_Artiste As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pl_Album As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pl_Genre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pl_Année As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pl_Is_Jingle As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents pl_jingleHoverMusic As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents pl_Debut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pl_Fin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pl_Hook As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pl_Categorie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pl_Fichier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cb_jinglehovermusic As System.Windows.Forms.CheckBox
    Friend WithEvents fic As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents year As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents cb_jingle As System.Windows.Forms.CheckBox
    Friend WithEvents gnr As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents alb As System.Windows.Forms.TextBox
    Friend WithEvents artist As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents title As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Timer_Time As System.Windows.Forms.Timer
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents hook_seconde As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents hook_minute As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents hook_heure As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents fin_seconde As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents fin_minute As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents fin_heure As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents start_seconde As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents start_minute As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents start_heure As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents tb_progress As System.Windows.Forms.HScrollBar
    Friend WithEvents Lbl_TestTime As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cbCategories As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents hook_milliseconde As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents fin_milliseconde As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents start_milliseconde As System.Windows.Forms.NumericUpDown
End Class
