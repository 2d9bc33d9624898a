Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    'NOTE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne pas la modifier à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Main))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModulesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BaseDeDonnéesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RèglesDeRotationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiffusionSurInternetToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EvènementsHorairesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlagesDePublicitéToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AideÀLutilisationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SiteDeMyRadiomatismeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.VérifierLesMisesÀJourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RaccourcisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LectureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicroToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DAMPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MuteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BaseDeDonnéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RotationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiffusionSurInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EvènementsHorairesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlagesDePublicitéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlaylistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AjouterFichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AjouterFluxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupprimerFichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MonterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DescendreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccèsRapideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CartoucheurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EvènementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart3 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart4 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart5 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart6 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart7 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart8 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart9 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart10 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart11 = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayCart12 = New System.Windows.Forms.ToolStripMenuItem
        Me.CartoucheurChargementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart2 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart3 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart4 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart5 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart6 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart7 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart8 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart9 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart10 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart11 = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadCart12 = New System.Windows.Forms.ToolStripMenuItem
        Me.CartoucheurToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViderCart12 = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.pb_progress = New ProgBar.ProgressBar
        Me.lbl_rot_rules = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label36 = New System.Windows.Forms.Label
        Me.lblEndPlay = New System.Windows.Forms.Label
        Me.pb_plm = New ProgBar.ProgressBar
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbl_temps_ecoule = New System.Windows.Forms.Label
        Me.VolBar = New System.Windows.Forms.TrackBar
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cb_loop = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cb_MuteOut = New System.Windows.Forms.CheckBox
        Me.lbl_temps_restant = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.lbl_temps_total = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Label20 = New System.Windows.Forms.Label
        Me.a_suivre = New System.Windows.Forms.Label
        Me.en_diff = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblWaitPlease = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.playlist = New System.Windows.Forms.DataGridView
        Me.pl_Titre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pl_Artiste = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pl_Album = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pl_Genre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pl_Année = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pl_Is_Jingle = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.pl_jingleHoverMusic = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.pl_Debut = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pl_Fin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pl_Hook = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pl_Categorie = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pl_Fichier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lbl_nbr_flux = New System.Windows.Forms.Label
        Me.lbl_temps_pl = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.TabControl_Conf = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Cartouche11 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Temps_Cart11 = New System.Windows.Forms.Label
        Me.Titre_Cart11 = New System.Windows.Forms.Label
        Me.Cartouche10 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Temps_Cart10 = New System.Windows.Forms.Label
        Me.Titre_Cart10 = New System.Windows.Forms.Label
        Me.Cartouche9 = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.Temps_Cart9 = New System.Windows.Forms.Label
        Me.Titre_Cart9 = New System.Windows.Forms.Label
        Me.Cartouche7 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Temps_Cart7 = New System.Windows.Forms.Label
        Me.Titre_Cart7 = New System.Windows.Forms.Label
        Me.Cartouche1 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Temps_Cart1 = New System.Windows.Forms.Label
        Me.Titre_Cart1 = New System.Windows.Forms.Label
        Me.Cartouche2 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Temps_Cart2 = New System.Windows.Forms.Label
        Me.Titre_Cart2 = New System.Windows.Forms.Label
        Me.Cartouche4 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Temps_Cart4 = New System.Windows.Forms.Label
        Me.Titre_Cart4 = New System.Windows.Forms.Label
        Me.Cartouche3 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Temps_Cart3 = New System.Windows.Forms.Label
        Me.Titre_Cart3 = New System.Windows.Forms.Label
        Me.Cartouche5 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Temps_Cart5 = New System.Windows.Forms.Label
        Me.Titre_Cart5 = New System.Windows.Forms.Label
        Me.Cartouche6 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.Temps_Cart6 = New System.Windows.Forms.Label
        Me.Titre_Cart6 = New System.Windows.Forms.Label
        Me.Cartouche12 = New System.Windows.Forms.Panel
        Me.Label27 = New System.Windows.Forms.Label
        Me.Temps_Cart12 = New System.Windows.Forms.Label
        Me.Titre_Cart12 = New System.Windows.Forms.Label
        Me.Cartouche8 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Temps_Cart8 = New System.Windows.Forms.Label
        Me.Titre_Cart8 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Button21 = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.lb_played = New System.Windows.Forms.ListBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.lbl_damp_curamp = New System.Windows.Forms.Label
        Me.Button20 = New System.Windows.Forms.Button
        Me.cbExportToFTP = New System.Windows.Forms.CheckBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.txtExportTags = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.cbExportTitle = New System.Windows.Forms.CheckBox
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtExportDirectory = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.cbLogFiles = New System.Windows.Forms.CheckBox
        Me.Button17 = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtLogDirectory = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.cb_DAMP = New System.Windows.Forms.CheckBox
        Me.nud_NumFilesPl = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.lbl_sec_enchaine = New System.Windows.Forms.Label
        Me.Nud_FadeTime = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.cb_soundcards = New System.Windows.Forms.ComboBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Timer_Position = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Day = New System.Windows.Forms.Label
        Me.Label_Hour = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer_Rotation = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_InfosDiffusion = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Events = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lbl_statut = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.LabelTSSMAJ = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.lbl_diffuse = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.lbl_state_mic = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer_Enchaine = New System.Windows.Forms.Timer(Me.components)
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel
        Me.Label8 = New System.Windows.Forms.Label
        Me.pb_out = New ProgBar.ProgressBar
        Me.Timer_Publicite = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Cartouche = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_MAJ = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_BDDSecurity = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.VolBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.playlist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Conf.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Cartouche11.SuspendLayout()
        Me.Cartouche10.SuspendLayout()
        Me.Cartouche9.SuspendLayout()
        Me.Cartouche7.SuspendLayout()
        Me.Cartouche1.SuspendLayout()
        Me.Cartouche2.SuspendLayout()
        Me.Cartouche4.SuspendLayout()
        Me.Cartouche3.SuspendLayout()
        Me.Cartouche5.SuspendLayout()
        Me.Cartouche6.SuspendLayout()
        Me.Cartouche12.SuspendLayout()
        Me.Cartouche8.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_NumFilesPl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nud_FadeTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Location = New System.Drawing.Point(12, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(992, 29)
        Me.Panel1.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Button3, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button9, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button8, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button6, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button4, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(990, 27)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(198, 0)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(198, 27)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Règles de rotation"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(792, 0)
        Me.Button9.Margin = New System.Windows.Forms.Padding(0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(198, 27)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Plages de publicité"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(594, 0)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(198, 27)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Evènements horaires"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(396, 0)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(198, 27)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Diffusion sur Internet"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(198, 27)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Base de données"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.ModulesToolStripMenuItem1, Me.AidToolStripMenuItem, Me.RaccourcisToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'ModulesToolStripMenuItem1
        '
        Me.ModulesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.MicroToolStripMenuItem, Me.ToolStripSeparator2, Me.BaseDeDonnéesToolStripMenuItem1, Me.RèglesDeRotationToolStripMenuItem, Me.DiffusionSurInternetToolStripMenuItem1, Me.EvènementsHorairesToolStripMenuItem1, Me.PlagesDePublicitéToolStripMenuItem1})
        Me.ModulesToolStripMenuItem1.Name = "ModulesToolStripMenuItem1"
        Me.ModulesToolStripMenuItem1.Size = New System.Drawing.Size(65, 20)
        Me.ModulesToolStripMenuItem1.Text = "Modules"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'MicroToolStripMenuItem
        '
        Me.MicroToolStripMenuItem.Name = "MicroToolStripMenuItem"
        Me.MicroToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.MicroToolStripMenuItem.Text = "Micro"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(182, 6)
        '
        'BaseDeDonnéesToolStripMenuItem1
        '
        Me.BaseDeDonnéesToolStripMenuItem1.Name = "BaseDeDonnéesToolStripMenuItem1"
        Me.BaseDeDonnéesToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.BaseDeDonnéesToolStripMenuItem1.Text = "Base de données"
        '
        'RèglesDeRotationToolStripMenuItem
        '
        Me.RèglesDeRotationToolStripMenuItem.Name = "RèglesDeRotationToolStripMenuItem"
        Me.RèglesDeRotationToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.RèglesDeRotationToolStripMenuItem.Text = "Règles de rotation"
        '
        'DiffusionSurInternetToolStripMenuItem1
        '
        Me.DiffusionSurInternetToolStripMenuItem1.Name = "DiffusionSurInternetToolStripMenuItem1"
        Me.DiffusionSurInternetToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.DiffusionSurInternetToolStripMenuItem1.Text = "Diffusion sur Internet"
        '
        'EvènementsHorairesToolStripMenuItem1
        '
        Me.EvènementsHorairesToolStripMenuItem1.Name = "EvènementsHorairesToolStripMenuItem1"
        Me.EvènementsHorairesToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.EvènementsHorairesToolStripMenuItem1.Text = "Evènements horaires"
        '
        'PlagesDePublicitéToolStripMenuItem1
        '
        Me.PlagesDePublicitéToolStripMenuItem1.Name = "PlagesDePublicitéToolStripMenuItem1"
        Me.PlagesDePublicitéToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.PlagesDePublicitéToolStripMenuItem1.Text = "Plages de publicité"
        '
        'AidToolStripMenuItem
        '
        Me.AidToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideÀLutilisationToolStripMenuItem, Me.SiteDeMyRadiomatismeToolStripMenuItem, Me.ToolStripSeparator1, Me.VérifierLesMisesÀJourToolStripMenuItem, Me.AProposToolStripMenuItem})
        Me.AidToolStripMenuItem.Name = "AidToolStripMenuItem"
        Me.AidToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.AidToolStripMenuItem.Text = "Aide"
        '
        'AideÀLutilisationToolStripMenuItem
        '
        Me.AideÀLutilisationToolStripMenuItem.Name = "AideÀLutilisationToolStripMenuItem"
        Me.AideÀLutilisationToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AideÀLutilisationToolStripMenuItem.Text = "Aide à l'utilisation (en ligne)"
        '
        'SiteDeMyRadiomatismeToolStripMenuItem
        '
        Me.SiteDeMyRadiomatismeToolStripMenuItem.Name = "SiteDeMyRadiomatismeToolStripMenuItem"
        Me.SiteDeMyRadiomatismeToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.SiteDeMyRadiomatismeToolStripMenuItem.Text = "Site de My Radiomatisme"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(218, 6)
        '
        'VérifierLesMisesÀJourToolStripMenuItem
        '
        Me.VérifierLesMisesÀJourToolStripMenuItem.Name = "VérifierLesMisesÀJourToolStripMenuItem"
        Me.VérifierLesMisesÀJourToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.VérifierLesMisesÀJourToolStripMenuItem.Text = "Vérifier les mises à jour"
        '
        'AProposToolStripMenuItem
        '
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AProposToolStripMenuItem.Text = "A propos"
        '
        'RaccourcisToolStripMenuItem
        '
        Me.RaccourcisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LectureToolStripMenuItem, Me.StopperToolStripMenuItem, Me.MicroToolStripMenuItem1, Me.DAMPToolStripMenuItem, Me.MuteToolStripMenuItem, Me.LoopToolStripMenuItem, Me.ModulesToolStripMenuItem, Me.PlaylistToolStripMenuItem, Me.AccèsRapideToolStripMenuItem, Me.ToolStripMenuItem23, Me.CartoucheurChargementToolStripMenuItem, Me.CartoucheurToolStripMenuItem1})
        Me.RaccourcisToolStripMenuItem.Name = "RaccourcisToolStripMenuItem"
        Me.RaccourcisToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.RaccourcisToolStripMenuItem.Text = "Raccourcis"
        Me.RaccourcisToolStripMenuItem.Visible = False
        '
        'LectureToolStripMenuItem
        '
        Me.LectureToolStripMenuItem.Name = "LectureToolStripMenuItem"
        Me.LectureToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LectureToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.LectureToolStripMenuItem.Text = "Lecture"
        '
        'StopperToolStripMenuItem
        '
        Me.StopperToolStripMenuItem.Name = "StopperToolStripMenuItem"
        Me.StopperToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.StopperToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.StopperToolStripMenuItem.Text = "Stopper"
        '
        'MicroToolStripMenuItem1
        '
        Me.MicroToolStripMenuItem1.Name = "MicroToolStripMenuItem1"
        Me.MicroToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.MicroToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.MicroToolStripMenuItem1.Text = "Micro"
        '
        'DAMPToolStripMenuItem
        '
        Me.DAMPToolStripMenuItem.Name = "DAMPToolStripMenuItem"
        Me.DAMPToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DAMPToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.DAMPToolStripMenuItem.Text = "DAMP"
        '
        'MuteToolStripMenuItem
        '
        Me.MuteToolStripMenuItem.Name = "MuteToolStripMenuItem"
        Me.MuteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.MuteToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.MuteToolStripMenuItem.Text = "Mute"
        '
        'LoopToolStripMenuItem
        '
        Me.LoopToolStripMenuItem.Name = "LoopToolStripMenuItem"
        Me.LoopToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoopToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.LoopToolStripMenuItem.Text = "Loop"
        '
        'ModulesToolStripMenuItem
        '
        Me.ModulesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BaseDeDonnéesToolStripMenuItem, Me.RotationsToolStripMenuItem, Me.DiffusionSurInternetToolStripMenuItem, Me.EvènementsHorairesToolStripMenuItem, Me.PlagesDePublicitéToolStripMenuItem})
        Me.ModulesToolStripMenuItem.Name = "ModulesToolStripMenuItem"
        Me.ModulesToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ModulesToolStripMenuItem.Text = "Modules"
        '
        'BaseDeDonnéesToolStripMenuItem
        '
        Me.BaseDeDonnéesToolStripMenuItem.Name = "BaseDeDonnéesToolStripMenuItem"
        Me.BaseDeDonnéesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.BaseDeDonnéesToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.BaseDeDonnéesToolStripMenuItem.Text = "Base de données"
        '
        'RotationsToolStripMenuItem
        '
        Me.RotationsToolStripMenuItem.Name = "RotationsToolStripMenuItem"
        Me.RotationsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RotationsToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.RotationsToolStripMenuItem.Text = "Rotations"
        '
        'DiffusionSurInternetToolStripMenuItem
        '
        Me.DiffusionSurInternetToolStripMenuItem.Name = "DiffusionSurInternetToolStripMenuItem"
        Me.DiffusionSurInternetToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DiffusionSurInternetToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.DiffusionSurInternetToolStripMenuItem.Text = "Diffusion sur Internet"
        '
        'EvènementsHorairesToolStripMenuItem
        '
        Me.EvènementsHorairesToolStripMenuItem.Name = "EvènementsHorairesToolStripMenuItem"
        Me.EvènementsHorairesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EvènementsHorairesToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.EvènementsHorairesToolStripMenuItem.Text = "Evènements horaires"
        '
        'PlagesDePublicitéToolStripMenuItem
        '
        Me.PlagesDePublicitéToolStripMenuItem.Name = "PlagesDePublicitéToolStripMenuItem"
        Me.PlagesDePublicitéToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PlagesDePublicitéToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.PlagesDePublicitéToolStripMenuItem.Text = "Plages de publicité"
        '
        'PlaylistToolStripMenuItem
        '
        Me.PlaylistToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AjouterFichierToolStripMenuItem, Me.AjouterFluxToolStripMenuItem, Me.SupprimerFichierToolStripMenuItem, Me.MonterToolStripMenuItem, Me.DescendreToolStripMenuItem})
        Me.PlaylistToolStripMenuItem.Name = "PlaylistToolStripMenuItem"
        Me.PlaylistToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.PlaylistToolStripMenuItem.Text = "Playlist"
        '
        'AjouterFichierToolStripMenuItem
        '
        Me.AjouterFichierToolStripMenuItem.Name = "AjouterFichierToolStripMenuItem"
        Me.AjouterFichierToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AjouterFichierToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.AjouterFichierToolStripMenuItem.Text = "Ajouter fichier"
        '
        'AjouterFluxToolStripMenuItem
        '
        Me.AjouterFluxToolStripMenuItem.Name = "AjouterFluxToolStripMenuItem"
        Me.AjouterFluxToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.AjouterFluxToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.AjouterFluxToolStripMenuItem.Text = "Ajouter Flux"
        '
        'SupprimerFichierToolStripMenuItem
        '
        Me.SupprimerFichierToolStripMenuItem.Name = "SupprimerFichierToolStripMenuItem"
        Me.SupprimerFichierToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SupprimerFichierToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.SupprimerFichierToolStripMenuItem.Text = "Supprimer fichier"
        '
        'MonterToolStripMenuItem
        '
        Me.MonterToolStripMenuItem.Name = "MonterToolStripMenuItem"
        Me.MonterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.MonterToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.MonterToolStripMenuItem.Text = "Monter"
        '
        'DescendreToolStripMenuItem
        '
        Me.DescendreToolStripMenuItem.Name = "DescendreToolStripMenuItem"
        Me.DescendreToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.DescendreToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.DescendreToolStripMenuItem.Text = "Descendre"
        '
        'AccèsRapideToolStripMenuItem
        '
        Me.AccèsRapideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CartoucheurToolStripMenuItem, Me.EvènementsToolStripMenuItem, Me.OptionsToolStripMenuItem1})
        Me.AccèsRapideToolStripMenuItem.Name = "AccèsRapideToolStripMenuItem"
        Me.AccèsRapideToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.AccèsRapideToolStripMenuItem.Text = "Accès rapide"
        '
        'CartoucheurToolStripMenuItem
        '
        Me.CartoucheurToolStripMenuItem.Name = "CartoucheurToolStripMenuItem"
        Me.CartoucheurToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CartoucheurToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.CartoucheurToolStripMenuItem.Text = "Cartoucheur"
        '
        'EvènementsToolStripMenuItem
        '
        Me.EvènementsToolStripMenuItem.Name = "EvènementsToolStripMenuItem"
        Me.EvènementsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EvènementsToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.EvènementsToolStripMenuItem.Text = "Evènements"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.OptionsToolStripMenuItem1.Text = "Options"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlayCart1, Me.PlayCart2, Me.PlayCart3, Me.PlayCart4, Me.PlayCart5, Me.PlayCart6, Me.PlayCart7, Me.PlayCart8, Me.PlayCart9, Me.PlayCart10, Me.PlayCart11, Me.PlayCart12})
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem23.Text = "Cartoucheur : lecture"
        '
        'PlayCart1
        '
        Me.PlayCart1.Name = "PlayCart1"
        Me.PlayCart1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.PlayCart1.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart1.Text = "Cartouche 1"
        '
        'PlayCart2
        '
        Me.PlayCart2.Name = "PlayCart2"
        Me.PlayCart2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.PlayCart2.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart2.Text = "Cartouche 2"
        '
        'PlayCart3
        '
        Me.PlayCart3.Name = "PlayCart3"
        Me.PlayCart3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.PlayCart3.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart3.Text = "Cartouche 3"
        '
        'PlayCart4
        '
        Me.PlayCart4.Name = "PlayCart4"
        Me.PlayCart4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.PlayCart4.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart4.Text = "Cartouche 4"
        '
        'PlayCart5
        '
        Me.PlayCart5.Name = "PlayCart5"
        Me.PlayCart5.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.PlayCart5.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart5.Text = "Cartouche 5"
        '
        'PlayCart6
        '
        Me.PlayCart6.Name = "PlayCart6"
        Me.PlayCart6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.PlayCart6.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart6.Text = "Cartouche 6"
        '
        'PlayCart7
        '
        Me.PlayCart7.Name = "PlayCart7"
        Me.PlayCart7.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.PlayCart7.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart7.Text = "Cartouche 7"
        '
        'PlayCart8
        '
        Me.PlayCart8.Name = "PlayCart8"
        Me.PlayCart8.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
        Me.PlayCart8.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart8.Text = "Cartouche 8"
        '
        'PlayCart9
        '
        Me.PlayCart9.Name = "PlayCart9"
        Me.PlayCart9.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F9), System.Windows.Forms.Keys)
        Me.PlayCart9.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart9.Text = "Cartouche 9"
        '
        'PlayCart10
        '
        Me.PlayCart10.Name = "PlayCart10"
        Me.PlayCart10.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.PlayCart10.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart10.Text = "Cartouche 10"
        '
        'PlayCart11
        '
        Me.PlayCart11.Name = "PlayCart11"
        Me.PlayCart11.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.PlayCart11.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart11.Text = "Cartouche 11"
        '
        'PlayCart12
        '
        Me.PlayCart12.Name = "PlayCart12"
        Me.PlayCart12.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.PlayCart12.Size = New System.Drawing.Size(196, 22)
        Me.PlayCart12.Text = "Cartouche 12"
        '
        'CartoucheurChargementToolStripMenuItem
        '
        Me.CartoucheurChargementToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadCart1, Me.LoadCart2, Me.LoadCart3, Me.LoadCart4, Me.LoadCart5, Me.LoadCart6, Me.LoadCart7, Me.LoadCart8, Me.LoadCart9, Me.LoadCart10, Me.LoadCart11, Me.LoadCart12})
        Me.CartoucheurChargementToolStripMenuItem.Name = "CartoucheurChargementToolStripMenuItem"
        Me.CartoucheurChargementToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.CartoucheurChargementToolStripMenuItem.Text = "Cartoucheur : chargement"
        '
        'LoadCart1
        '
        Me.LoadCart1.Name = "LoadCart1"
        Me.LoadCart1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.LoadCart1.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart1.Text = "Cartouche 1"
        '
        'LoadCart2
        '
        Me.LoadCart2.Name = "LoadCart2"
        Me.LoadCart2.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.LoadCart2.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart2.Text = "Cartouche 2"
        '
        'LoadCart3
        '
        Me.LoadCart3.Name = "LoadCart3"
        Me.LoadCart3.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.LoadCart3.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart3.Text = "Cartouche 3"
        '
        'LoadCart4
        '
        Me.LoadCart4.Name = "LoadCart4"
        Me.LoadCart4.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.LoadCart4.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart4.Text = "Cartouche 4"
        '
        'LoadCart5
        '
        Me.LoadCart5.Name = "LoadCart5"
        Me.LoadCart5.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.LoadCart5.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart5.Text = "Cartouche 5"
        '
        'LoadCart6
        '
        Me.LoadCart6.Name = "LoadCart6"
        Me.LoadCart6.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.LoadCart6.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart6.Text = "Cartouche 6"
        '
        'LoadCart7
        '
        Me.LoadCart7.Name = "LoadCart7"
        Me.LoadCart7.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.LoadCart7.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart7.Text = "Cartouche 7"
        '
        'LoadCart8
        '
        Me.LoadCart8.Name = "LoadCart8"
        Me.LoadCart8.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
        Me.LoadCart8.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart8.Text = "Cartouche 8"
        '
        'LoadCart9
        '
        Me.LoadCart9.Name = "LoadCart9"
        Me.LoadCart9.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F9), System.Windows.Forms.Keys)
        Me.LoadCart9.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart9.Text = "Cartouche 9"
        '
        'LoadCart10
        '
        Me.LoadCart10.Name = "LoadCart10"
        Me.LoadCart10.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.LoadCart10.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart10.Text = "Cartouche 10"
        '
        'LoadCart11
        '
        Me.LoadCart11.Name = "LoadCart11"
        Me.LoadCart11.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.LoadCart11.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart11.Text = "Cartouche 11"
        '
        'LoadCart12
        '
        Me.LoadCart12.Name = "LoadCart12"
        Me.LoadCart12.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.LoadCart12.Size = New System.Drawing.Size(192, 22)
        Me.LoadCart12.Text = "Cartouche 12"
        '
        'CartoucheurToolStripMenuItem1
        '
        Me.CartoucheurToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViderCart1, Me.ViderCart2, Me.ViderCart3, Me.ViderCart4, Me.ViderCart5, Me.ViderCart6, Me.ViderCart7, Me.ViderCart8, Me.ViderCart9, Me.ViderCart10, Me.ViderCart11, Me.ViderCart12})
        Me.CartoucheurToolStripMenuItem1.Name = "CartoucheurToolStripMenuItem1"
        Me.CartoucheurToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.CartoucheurToolStripMenuItem1.Text = "Cartoucheur : vidage"
        '
        'ViderCart1
        '
        Me.ViderCart1.Name = "ViderCart1"
        Me.ViderCart1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ViderCart1.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart1.Text = "Cartouche 1"
        '
        'ViderCart2
        '
        Me.ViderCart2.Name = "ViderCart2"
        Me.ViderCart2.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.ViderCart2.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart2.Text = "Cartouche 2"
        '
        'ViderCart3
        '
        Me.ViderCart3.Name = "ViderCart3"
        Me.ViderCart3.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.ViderCart3.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart3.Text = "Cartouche 3"
        '
        'ViderCart4
        '
        Me.ViderCart4.Name = "ViderCart4"
        Me.ViderCart4.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ViderCart4.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart4.Text = "Cartouche 4"
        '
        'ViderCart5
        '
        Me.ViderCart5.Name = "ViderCart5"
        Me.ViderCart5.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.ViderCart5.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart5.Text = "Cartouche 5"
        '
        'ViderCart6
        '
        Me.ViderCart6.Name = "ViderCart6"
        Me.ViderCart6.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.ViderCart6.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart6.Text = "Cartouche 6"
        '
        'ViderCart7
        '
        Me.ViderCart7.Name = "ViderCart7"
        Me.ViderCart7.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.ViderCart7.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart7.Text = "Cartouche 7"
        '
        'ViderCart8
        '
        Me.ViderCart8.Name = "ViderCart8"
        Me.ViderCart8.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
        Me.ViderCart8.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart8.Text = "Cartouche 8"
        '
        'ViderCart9
        '
        Me.ViderCart9.Name = "ViderCart9"
        Me.ViderCart9.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F9), System.Windows.Forms.Keys)
        Me.ViderCart9.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart9.Text = "Cartouche 9"
        '
        'ViderCart10
        '
        Me.ViderCart10.Name = "ViderCart10"
        Me.ViderCart10.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.ViderCart10.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart10.Text = "Cartouche 10"
        '
        'ViderCart11
        '
        Me.ViderCart11.Name = "ViderCart11"
        Me.ViderCart11.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.ViderCart11.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart11.Text = "Cartouche 11"
        '
        'ViderCart12
        '
        Me.ViderCart12.Name = "ViderCart12"
        Me.ViderCart12.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.ViderCart12.Size = New System.Drawing.Size(224, 22)
        Me.ViderCart12.Text = "Cartouche 12"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.pb_progress)
        Me.Panel2.Controls.Add(Me.lbl_rot_rules)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.a_suivre)
        Me.Panel2.Controls.Add(Me.en_diff)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(13, 77)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(991, 194)
        Me.Panel2.TabIndex = 3
        '
        'pb_progress
        '
        Me.pb_progress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_progress.BackColor = System.Drawing.Color.Silver
        Me.pb_progress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_progress.CouleurDépart = System.Drawing.Color.Red
        Me.pb_progress.CouleurFin = System.Drawing.Color.Yellow
        Me.pb_progress.Dégradé = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pb_progress.Disposition = ProgBar.ProgressBar.EDisposition.Horizontal
        Me.pb_progress.FillColor = System.Drawing.Color.DarkGreen
        Me.pb_progress.Location = New System.Drawing.Point(3, 167)
        Me.pb_progress.Max = 10000
        Me.pb_progress.Min = 0
        Me.pb_progress.Mode = ProgBar.ProgressBar.EMode.Normal
        Me.pb_progress.Name = "pb_progress"
        Me.pb_progress.Pas = 5
        Me.pb_progress.Size = New System.Drawing.Size(983, 22)
        Me.pb_progress.TabIndex = 20
        Me.pb_progress.Value = 0
        Me.pb_progress.VoirPourcentage = False
        '
        'lbl_rot_rules
        '
        Me.lbl_rot_rules.AutoSize = True
        Me.lbl_rot_rules.BackColor = System.Drawing.Color.Transparent
        Me.lbl_rot_rules.Location = New System.Drawing.Point(175, 146)
        Me.lbl_rot_rules.Name = "lbl_rot_rules"
        Me.lbl_rot_rules.Size = New System.Drawing.Size(44, 13)
        Me.lbl_rot_rules.TabIndex = 19
        Me.lbl_rot_rules.Text = "Aucune"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.lblEndPlay)
        Me.Panel3.Controls.Add(Me.pb_plm)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.lbl_temps_ecoule)
        Me.Panel3.Controls.Add(Me.VolBar)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.cb_loop)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.cb_MuteOut)
        Me.Panel3.Controls.Add(Me.lbl_temps_restant)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.lbl_temps_total)
        Me.Panel3.Controls.Add(Me.Splitter1)
        Me.Panel3.Location = New System.Drawing.Point(588, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(398, 157)
        Me.Panel3.TabIndex = 15
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Gray
        Me.Label36.Location = New System.Drawing.Point(247, 58)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(102, 16)
        Me.Label36.TabIndex = 44
        Me.Label36.Text = "Prochain titre à :"
        '
        'lblEndPlay
        '
        Me.lblEndPlay.AutoSize = True
        Me.lblEndPlay.BackColor = System.Drawing.Color.Silver
        Me.lblEndPlay.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndPlay.ForeColor = System.Drawing.Color.DimGray
        Me.lblEndPlay.Location = New System.Drawing.Point(245, 74)
        Me.lblEndPlay.Name = "lblEndPlay"
        Me.lblEndPlay.Size = New System.Drawing.Size(47, 25)
        Me.lblEndPlay.TabIndex = 45
        Me.lblEndPlay.Text = "N/A"
        '
        'pb_plm
        '
        Me.pb_plm.BackColor = System.Drawing.Color.DarkGray
        Me.pb_plm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_plm.CouleurDépart = System.Drawing.Color.Red
        Me.pb_plm.CouleurFin = System.Drawing.Color.Yellow
        Me.pb_plm.Dégradé = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pb_plm.Disposition = ProgBar.ProgressBar.EDisposition.Vertical
        Me.pb_plm.FillColor = System.Drawing.Color.White
        Me.pb_plm.Location = New System.Drawing.Point(362, 18)
        Me.pb_plm.Max = 32768
        Me.pb_plm.Min = 0
        Me.pb_plm.Mode = ProgBar.ProgressBar.EMode.Normal
        Me.pb_plm.Name = "pb_plm"
        Me.pb_plm.Pas = 5
        Me.pb_plm.Size = New System.Drawing.Size(10, 132)
        Me.pb_plm.TabIndex = 43
        Me.pb_plm.Value = 0
        Me.pb_plm.VoirPourcentage = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(9, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Ecoulé :"
        '
        'lbl_temps_ecoule
        '
        Me.lbl_temps_ecoule.AutoSize = True
        Me.lbl_temps_ecoule.BackColor = System.Drawing.Color.Silver
        Me.lbl_temps_ecoule.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_temps_ecoule.ForeColor = System.Drawing.Color.DimGray
        Me.lbl_temps_ecoule.Location = New System.Drawing.Point(65, 77)
        Me.lbl_temps_ecoule.Name = "lbl_temps_ecoule"
        Me.lbl_temps_ecoule.Size = New System.Drawing.Size(84, 25)
        Me.lbl_temps_ecoule.TabIndex = 42
        Me.lbl_temps_ecoule.Text = "00:00.0"
        '
        'VolBar
        '
        Me.VolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VolBar.AutoSize = False
        Me.VolBar.Location = New System.Drawing.Point(372, 10)
        Me.VolBar.Margin = New System.Windows.Forms.Padding(0)
        Me.VolBar.Maximum = 100
        Me.VolBar.Name = "VolBar"
        Me.VolBar.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VolBar.Size = New System.Drawing.Size(21, 146)
        Me.VolBar.TabIndex = 34
        Me.VolBar.TickFrequency = 0
        Me.VolBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.VolBar.Value = 100
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(360, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Audio"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 16)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Restant :"
        '
        'cb_loop
        '
        Me.cb_loop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cb_loop.AutoSize = True
        Me.cb_loop.Location = New System.Drawing.Point(238, 135)
        Me.cb_loop.Name = "cb_loop"
        Me.cb_loop.Size = New System.Drawing.Size(93, 17)
        Me.cb_loop.TabIndex = 40
        Me.cb_loop.Text = "Lire en boucle"
        Me.cb_loop.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(247, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 16)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Total :"
        '
        'cb_MuteOut
        '
        Me.cb_MuteOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cb_MuteOut.AutoSize = True
        Me.cb_MuteOut.Location = New System.Drawing.Point(238, 118)
        Me.cb_MuteOut.Name = "cb_MuteOut"
        Me.cb_MuteOut.Size = New System.Drawing.Size(109, 17)
        Me.cb_MuteOut.TabIndex = 35
        Me.cb_MuteOut.Text = "Pas de retour son"
        Me.cb_MuteOut.UseVisualStyleBackColor = True
        '
        'lbl_temps_restant
        '
        Me.lbl_temps_restant.AutoSize = True
        Me.lbl_temps_restant.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_temps_restant.Location = New System.Drawing.Point(6, 24)
        Me.lbl_temps_restant.Name = "lbl_temps_restant"
        Me.lbl_temps_restant.Size = New System.Drawing.Size(143, 42)
        Me.lbl_temps_restant.TabIndex = 35
        Me.lbl_temps_restant.Text = "00:00.0"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(7, 115)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 37)
        Me.Button1.TabIndex = 39
        Me.Button1.Tag = ""
        Me.Button1.Text = "Lecture"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.Gray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(118, 115)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 37)
        Me.Button2.TabIndex = 38
        Me.Button2.Tag = ""
        Me.Button2.Text = "Stopper"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lbl_temps_total
        '
        Me.lbl_temps_total.AutoSize = True
        Me.lbl_temps_total.BackColor = System.Drawing.Color.Silver
        Me.lbl_temps_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_temps_total.ForeColor = System.Drawing.Color.DimGray
        Me.lbl_temps_total.Location = New System.Drawing.Point(245, 21)
        Me.lbl_temps_total.Name = "lbl_temps_total"
        Me.lbl_temps_total.Size = New System.Drawing.Size(84, 25)
        Me.lbl_temps_total.TabIndex = 36
        Me.lbl_temps_total.Text = "00:00.0"
        '
        'Splitter1
        '
        Me.Splitter1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Splitter1.Location = New System.Drawing.Point(0, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(351, 155)
        Me.Splitter1.TabIndex = 20
        Me.Splitter1.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 146)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(166, 13)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "Règle de rotation en cours :"
        '
        'a_suivre
        '
        Me.a_suivre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a_suivre.AutoEllipsis = True
        Me.a_suivre.BackColor = System.Drawing.Color.Transparent
        Me.a_suivre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a_suivre.Location = New System.Drawing.Point(2, 72)
        Me.a_suivre.Name = "a_suivre"
        Me.a_suivre.Size = New System.Drawing.Size(580, 21)
        Me.a_suivre.TabIndex = 13
        Me.a_suivre.Text = "Aucun fichier"
        '
        'en_diff
        '
        Me.en_diff.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.en_diff.AutoEllipsis = True
        Me.en_diff.BackColor = System.Drawing.Color.Transparent
        Me.en_diff.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en_diff.Location = New System.Drawing.Point(1, 22)
        Me.en_diff.Name = "en_diff"
        Me.en_diff.Size = New System.Drawing.Size(581, 25)
        Me.en_diff.TabIndex = 12
        Me.en_diff.Text = "Aucun fichier"
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(3, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 18)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "A suivre :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(3, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 18)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "En diffusion :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lblWaitPlease)
        Me.Panel4.Controls.Add(Me.Button11)
        Me.Panel4.Controls.Add(Me.Button10)
        Me.Panel4.Controls.Add(Me.Button16)
        Me.Panel4.Controls.Add(Me.Button15)
        Me.Panel4.Controls.Add(Me.playlist)
        Me.Panel4.Controls.Add(Me.lbl_nbr_flux)
        Me.Panel4.Controls.Add(Me.lbl_temps_pl)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Button7)
        Me.Panel4.Location = New System.Drawing.Point(13, 287)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(592, 416)
        Me.Panel4.TabIndex = 16
        '
        'lblWaitPlease
        '
        Me.lblWaitPlease.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblWaitPlease.AutoSize = True
        Me.lblWaitPlease.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWaitPlease.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWaitPlease.Location = New System.Drawing.Point(178, 183)
        Me.lblWaitPlease.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWaitPlease.Name = "lblWaitPlease"
        Me.lblWaitPlease.Padding = New System.Windows.Forms.Padding(5)
        Me.lblWaitPlease.Size = New System.Drawing.Size(208, 37)
        Me.lblWaitPlease.TabIndex = 19
        Me.lblWaitPlease.Text = "Veuillez patienter..."
        Me.lblWaitPlease.Visible = False
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackgroundImage = My.Resources.Resources.Flechehaut
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button11.Location = New System.Drawing.Point(564, 345)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(22, 22)
        Me.Button11.TabIndex = 18
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackgroundImage = My.Resources.Resources.Flechebas
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button10.Location = New System.Drawing.Point(564, 367)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(22, 22)
        Me.Button10.TabIndex = 17
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.BackgroundImage = My.Resources.Resources.Vubix_moins
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button16.Location = New System.Drawing.Point(564, 47)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(22, 22)
        Me.Button16.TabIndex = 16
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.BackgroundImage = My.Resources.Resources.add_url
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button15.Location = New System.Drawing.Point(564, 25)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(22, 22)
        Me.Button15.TabIndex = 15
        Me.Button15.UseVisualStyleBackColor = True
        '
        'playlist
        '
        Me.playlist.AllowDrop = True
        Me.playlist.AllowUserToAddRows = False
        Me.playlist.AllowUserToDeleteRows = False
        Me.playlist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.playlist.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.playlist.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.playlist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.playlist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pl_Titre, Me.pl_Artiste, Me.pl_Album, Me.pl_Genre, Me.pl_Année, Me.pl_Is_Jingle, Me.pl_jingleHoverMusic, Me.pl_Debut, Me.pl_Fin, Me.pl_Hook, Me.Pl_Categorie, Me.pl_Fichier})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.playlist.DefaultCellStyle = DataGridViewCellStyle5
        Me.playlist.Location = New System.Drawing.Point(3, 3)
        Me.playlist.Name = "playlist"
        Me.playlist.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.playlist.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.playlist.RowHeadersVisible = False
        Me.playlist.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.playlist.Size = New System.Drawing.Size(557, 386)
        Me.playlist.TabIndex = 14
        '
        'pl_Titre
        '
        Me.pl_Titre.HeaderText = "Titre"
        Me.pl_Titre.Name = "pl_Titre"
        Me.pl_Titre.ReadOnly = True
        Me.pl_Titre.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'pl_Artiste
        '
        Me.pl_Artiste.HeaderText = "Artiste"
        Me.pl_Artiste.Name = "pl_Artiste"
        Me.pl_Artiste.ReadOnly = True
        Me.pl_Artiste.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'pl_Album
        '
        Me.pl_Album.HeaderText = "Album"
        Me.pl_Album.Name = "pl_Album"
        Me.pl_Album.ReadOnly = True
        Me.pl_Album.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'pl_Genre
        '
        Me.pl_Genre.HeaderText = "Genre"
        Me.pl_Genre.Name = "pl_Genre"
        Me.pl_Genre.ReadOnly = True
        Me.pl_Genre.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pl_Genre.Visible = False
        '
        'pl_Année
        '
        Me.pl_Année.HeaderText = "Année"
        Me.pl_Année.Name = "pl_Année"
        Me.pl_Année.ReadOnly = True
        Me.pl_Année.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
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
        Me.pl_Debut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pl_Debut.Visible = False
        '
        'pl_Fin
        '
        Me.pl_Fin.HeaderText = "Fin"
        Me.pl_Fin.Name = "pl_Fin"
        Me.pl_Fin.ReadOnly = True
        Me.pl_Fin.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pl_Fin.Visible = False
        '
        'pl_Hook
        '
        Me.pl_Hook.HeaderText = "Hook"
        Me.pl_Hook.Name = "pl_Hook"
        Me.pl_Hook.ReadOnly = True
        Me.pl_Hook.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pl_Hook.Visible = False
        '
        'Pl_Categorie
        '
        Me.Pl_Categorie.HeaderText = "Catégorie"
        Me.Pl_Categorie.Name = "Pl_Categorie"
        Me.Pl_Categorie.ReadOnly = True
        Me.Pl_Categorie.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'pl_Fichier
        '
        Me.pl_Fichier.HeaderText = "Fichier"
        Me.pl_Fichier.Name = "pl_Fichier"
        Me.pl_Fichier.ReadOnly = True
        Me.pl_Fichier.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pl_Fichier.Visible = False
        '
        'lbl_nbr_flux
        '
        Me.lbl_nbr_flux.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_nbr_flux.Location = New System.Drawing.Point(561, 395)
        Me.lbl_nbr_flux.Name = "lbl_nbr_flux"
        Me.lbl_nbr_flux.Size = New System.Drawing.Size(21, 13)
        Me.lbl_nbr_flux.TabIndex = 7
        Me.lbl_nbr_flux.Text = "0"
        Me.lbl_nbr_flux.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_temps_pl
        '
        Me.lbl_temps_pl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_temps_pl.AutoSize = True
        Me.lbl_temps_pl.Location = New System.Drawing.Point(130, 395)
        Me.lbl_temps_pl.Name = "lbl_temps_pl"
        Me.lbl_temps_pl.Size = New System.Drawing.Size(49, 13)
        Me.lbl_temps_pl.TabIndex = 6
        Me.lbl_temps_pl.Text = "00:00:00"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(467, 395)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Nombre de flux :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 395)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Durée de la playlist :"
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackgroundImage = My.Resources.Resources.a212_plus_sign
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button7.Location = New System.Drawing.Point(564, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(22, 22)
        Me.Button7.TabIndex = 1
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TabControl_Conf
        '
        Me.TabControl_Conf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Conf.Controls.Add(Me.TabPage3)
        Me.TabControl_Conf.Controls.Add(Me.TabPage4)
        Me.TabControl_Conf.Controls.Add(Me.TabPage2)
        Me.TabControl_Conf.Location = New System.Drawing.Point(611, 287)
        Me.TabControl_Conf.Name = "TabControl_Conf"
        Me.TabControl_Conf.SelectedIndex = 0
        Me.TabControl_Conf.Size = New System.Drawing.Size(393, 418)
        Me.TabControl_Conf.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl_Conf.TabIndex = 17
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(385, 392)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Cartoucheur"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche11, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche10, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche9, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche7, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche2, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche4, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche3, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche5, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche6, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche12, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Cartouche8, 3, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(379, 386)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Cartouche11
        '
        Me.Cartouche11.AllowDrop = True
        Me.Cartouche11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche11.Controls.Add(Me.Label26)
        Me.Cartouche11.Controls.Add(Me.Temps_Cart11)
        Me.Cartouche11.Controls.Add(Me.Titre_Cart11)
        Me.Cartouche11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche11.Location = New System.Drawing.Point(191, 259)
        Me.Cartouche11.Name = "Cartouche11"
        Me.Cartouche11.Size = New System.Drawing.Size(88, 124)
        Me.Cartouche11.TabIndex = 13
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DimGray
        Me.Label26.Location = New System.Drawing.Point(3, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(15, 12)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "11"
        '
        'Temps_Cart11
        '
        Me.Temps_Cart11.AllowDrop = True
        Me.Temps_Cart11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart11.Location = New System.Drawing.Point(-1, 93)
        Me.Temps_Cart11.Name = "Temps_Cart11"
        Me.Temps_Cart11.Size = New System.Drawing.Size(88, 29)
        Me.Temps_Cart11.TabIndex = 1
        Me.Temps_Cart11.Text = "00:00:00"
        Me.Temps_Cart11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart11
        '
        Me.Titre_Cart11.AllowDrop = True
        Me.Titre_Cart11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart11.AutoEllipsis = True
        Me.Titre_Cart11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart11.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart11.Name = "Titre_Cart11"
        Me.Titre_Cart11.Size = New System.Drawing.Size(80, 79)
        Me.Titre_Cart11.TabIndex = 0
        Me.Titre_Cart11.Text = "Vide"
        Me.Titre_Cart11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche10
        '
        Me.Cartouche10.AllowDrop = True
        Me.Cartouche10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche10.Controls.Add(Me.Label25)
        Me.Cartouche10.Controls.Add(Me.Temps_Cart10)
        Me.Cartouche10.Controls.Add(Me.Titre_Cart10)
        Me.Cartouche10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche10.Location = New System.Drawing.Point(97, 259)
        Me.Cartouche10.Name = "Cartouche10"
        Me.Cartouche10.Size = New System.Drawing.Size(88, 124)
        Me.Cartouche10.TabIndex = 12
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.Location = New System.Drawing.Point(3, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(15, 12)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "10"
        '
        'Temps_Cart10
        '
        Me.Temps_Cart10.AllowDrop = True
        Me.Temps_Cart10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart10.Location = New System.Drawing.Point(-1, 93)
        Me.Temps_Cart10.Name = "Temps_Cart10"
        Me.Temps_Cart10.Size = New System.Drawing.Size(88, 29)
        Me.Temps_Cart10.TabIndex = 1
        Me.Temps_Cart10.Text = "00:00:00"
        Me.Temps_Cart10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart10
        '
        Me.Titre_Cart10.AllowDrop = True
        Me.Titre_Cart10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart10.AutoEllipsis = True
        Me.Titre_Cart10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart10.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart10.Name = "Titre_Cart10"
        Me.Titre_Cart10.Size = New System.Drawing.Size(80, 79)
        Me.Titre_Cart10.TabIndex = 0
        Me.Titre_Cart10.Text = "Vide"
        Me.Titre_Cart10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche9
        '
        Me.Cartouche9.AllowDrop = True
        Me.Cartouche9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche9.Controls.Add(Me.Label24)
        Me.Cartouche9.Controls.Add(Me.Temps_Cart9)
        Me.Cartouche9.Controls.Add(Me.Titre_Cart9)
        Me.Cartouche9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche9.Location = New System.Drawing.Point(3, 259)
        Me.Cartouche9.Name = "Cartouche9"
        Me.Cartouche9.Size = New System.Drawing.Size(88, 124)
        Me.Cartouche9.TabIndex = 11
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.Location = New System.Drawing.Point(3, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(10, 12)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "9"
        '
        'Temps_Cart9
        '
        Me.Temps_Cart9.AllowDrop = True
        Me.Temps_Cart9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart9.Location = New System.Drawing.Point(-1, 93)
        Me.Temps_Cart9.Name = "Temps_Cart9"
        Me.Temps_Cart9.Size = New System.Drawing.Size(88, 29)
        Me.Temps_Cart9.TabIndex = 1
        Me.Temps_Cart9.Text = "00:00:00"
        Me.Temps_Cart9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart9
        '
        Me.Titre_Cart9.AllowDrop = True
        Me.Titre_Cart9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart9.AutoEllipsis = True
        Me.Titre_Cart9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart9.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart9.Name = "Titre_Cart9"
        Me.Titre_Cart9.Size = New System.Drawing.Size(80, 79)
        Me.Titre_Cart9.TabIndex = 0
        Me.Titre_Cart9.Text = "Vide"
        Me.Titre_Cart9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche7
        '
        Me.Cartouche7.AllowDrop = True
        Me.Cartouche7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche7.Controls.Add(Me.Label22)
        Me.Cartouche7.Controls.Add(Me.Temps_Cart7)
        Me.Cartouche7.Controls.Add(Me.Titre_Cart7)
        Me.Cartouche7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche7.Location = New System.Drawing.Point(191, 131)
        Me.Cartouche7.Name = "Cartouche7"
        Me.Cartouche7.Size = New System.Drawing.Size(88, 122)
        Me.Cartouche7.TabIndex = 6
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.Location = New System.Drawing.Point(3, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(10, 12)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "7"
        '
        'Temps_Cart7
        '
        Me.Temps_Cart7.AllowDrop = True
        Me.Temps_Cart7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart7.Location = New System.Drawing.Point(-1, 91)
        Me.Temps_Cart7.Name = "Temps_Cart7"
        Me.Temps_Cart7.Size = New System.Drawing.Size(88, 29)
        Me.Temps_Cart7.TabIndex = 1
        Me.Temps_Cart7.Text = "00:00:00"
        Me.Temps_Cart7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart7
        '
        Me.Titre_Cart7.AllowDrop = True
        Me.Titre_Cart7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart7.AutoEllipsis = True
        Me.Titre_Cart7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart7.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart7.Name = "Titre_Cart7"
        Me.Titre_Cart7.Size = New System.Drawing.Size(80, 77)
        Me.Titre_Cart7.TabIndex = 0
        Me.Titre_Cart7.Text = "Vide"
        Me.Titre_Cart7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche1
        '
        Me.Cartouche1.AllowDrop = True
        Me.Cartouche1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche1.Controls.Add(Me.Label10)
        Me.Cartouche1.Controls.Add(Me.Temps_Cart1)
        Me.Cartouche1.Controls.Add(Me.Titre_Cart1)
        Me.Cartouche1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche1.Location = New System.Drawing.Point(3, 3)
        Me.Cartouche1.Name = "Cartouche1"
        Me.Cartouche1.Size = New System.Drawing.Size(88, 122)
        Me.Cartouche1.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(3, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "1"
        '
        'Temps_Cart1
        '
        Me.Temps_Cart1.AllowDrop = True
        Me.Temps_Cart1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart1.Location = New System.Drawing.Point(-1, 91)
        Me.Temps_Cart1.Name = "Temps_Cart1"
        Me.Temps_Cart1.Size = New System.Drawing.Size(88, 29)
        Me.Temps_Cart1.TabIndex = 1
        Me.Temps_Cart1.Text = "00:00:00"
        Me.Temps_Cart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart1
        '
        Me.Titre_Cart1.AllowDrop = True
        Me.Titre_Cart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart1.AutoEllipsis = True
        Me.Titre_Cart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart1.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart1.Name = "Titre_Cart1"
        Me.Titre_Cart1.Size = New System.Drawing.Size(80, 77)
        Me.Titre_Cart1.TabIndex = 0
        Me.Titre_Cart1.Text = "Vide"
        Me.Titre_Cart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche2
        '
        Me.Cartouche2.AllowDrop = True
        Me.Cartouche2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche2.Controls.Add(Me.Label11)
        Me.Cartouche2.Controls.Add(Me.Temps_Cart2)
        Me.Cartouche2.Controls.Add(Me.Titre_Cart2)
        Me.Cartouche2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche2.Location = New System.Drawing.Point(97, 3)
        Me.Cartouche2.Name = "Cartouche2"
        Me.Cartouche2.Size = New System.Drawing.Size(88, 122)
        Me.Cartouche2.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(3, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 12)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "2"
        '
        'Temps_Cart2
        '
        Me.Temps_Cart2.AllowDrop = True
        Me.Temps_Cart2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart2.Location = New System.Drawing.Point(-1, 91)
        Me.Temps_Cart2.Name = "Temps_Cart2"
        Me.Temps_Cart2.Size = New System.Drawing.Size(88, 29)
        Me.Temps_Cart2.TabIndex = 1
        Me.Temps_Cart2.Text = "00:00:00"
        Me.Temps_Cart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart2
        '
        Me.Titre_Cart2.AllowDrop = True
        Me.Titre_Cart2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart2.AutoEllipsis = True
        Me.Titre_Cart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart2.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart2.Name = "Titre_Cart2"
        Me.Titre_Cart2.Size = New System.Drawing.Size(80, 77)
        Me.Titre_Cart2.TabIndex = 0
        Me.Titre_Cart2.Text = "Vide"
        Me.Titre_Cart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche4
        '
        Me.Cartouche4.AllowDrop = True
        Me.Cartouche4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche4.Controls.Add(Me.Label14)
        Me.Cartouche4.Controls.Add(Me.Temps_Cart4)
        Me.Cartouche4.Controls.Add(Me.Titre_Cart4)
        Me.Cartouche4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche4.Location = New System.Drawing.Point(285, 3)
        Me.Cartouche4.Name = "Cartouche4"
        Me.Cartouche4.Size = New System.Drawing.Size(91, 122)
        Me.Cartouche4.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.Location = New System.Drawing.Point(3, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 12)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "4"
        '
        'Temps_Cart4
        '
        Me.Temps_Cart4.AllowDrop = True
        Me.Temps_Cart4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart4.Location = New System.Drawing.Point(-1, 91)
        Me.Temps_Cart4.Name = "Temps_Cart4"
        Me.Temps_Cart4.Size = New System.Drawing.Size(89, 29)
        Me.Temps_Cart4.TabIndex = 1
        Me.Temps_Cart4.Text = "00:00:00"
        Me.Temps_Cart4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart4
        '
        Me.Titre_Cart4.AllowDrop = True
        Me.Titre_Cart4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart4.AutoEllipsis = True
        Me.Titre_Cart4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart4.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart4.Name = "Titre_Cart4"
        Me.Titre_Cart4.Size = New System.Drawing.Size(81, 77)
        Me.Titre_Cart4.TabIndex = 0
        Me.Titre_Cart4.Text = "Vide"
        Me.Titre_Cart4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche3
        '
        Me.Cartouche3.AllowDrop = True
        Me.Cartouche3.BackColor = System.Drawing.Color.Transparent
        Me.Cartouche3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche3.Controls.Add(Me.Label12)
        Me.Cartouche3.Controls.Add(Me.Temps_Cart3)
        Me.Cartouche3.Controls.Add(Me.Titre_Cart3)
        Me.Cartouche3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche3.Location = New System.Drawing.Point(191, 3)
        Me.Cartouche3.Name = "Cartouche3"
        Me.Cartouche3.Size = New System.Drawing.Size(88, 122)
        Me.Cartouche3.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.Location = New System.Drawing.Point(3, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 12)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "3"
        '
        'Temps_Cart3
        '
        Me.Temps_Cart3.AllowDrop = True
        Me.Temps_Cart3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart3.Location = New System.Drawing.Point(-1, 91)
        Me.Temps_Cart3.Name = "Temps_Cart3"
        Me.Temps_Cart3.Size = New System.Drawing.Size(88, 29)
        Me.Temps_Cart3.TabIndex = 1
        Me.Temps_Cart3.Text = "00:00:00"
        Me.Temps_Cart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart3
        '
        Me.Titre_Cart3.AllowDrop = True
        Me.Titre_Cart3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart3.AutoEllipsis = True
        Me.Titre_Cart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart3.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart3.Name = "Titre_Cart3"
        Me.Titre_Cart3.Size = New System.Drawing.Size(80, 77)
        Me.Titre_Cart3.TabIndex = 0
        Me.Titre_Cart3.Text = "Vide"
        Me.Titre_Cart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche5
        '
        Me.Cartouche5.AllowDrop = True
        Me.Cartouche5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche5.Controls.Add(Me.Label15)
        Me.Cartouche5.Controls.Add(Me.Temps_Cart5)
        Me.Cartouche5.Controls.Add(Me.Titre_Cart5)
        Me.Cartouche5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche5.Location = New System.Drawing.Point(3, 131)
        Me.Cartouche5.Name = "Cartouche5"
        Me.Cartouche5.Size = New System.Drawing.Size(88, 122)
        Me.Cartouche5.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.Location = New System.Drawing.Point(3, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 12)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "5"
        '
        'Temps_Cart5
        '
        Me.Temps_Cart5.AllowDrop = True
        Me.Temps_Cart5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart5.Location = New System.Drawing.Point(-1, 91)
        Me.Temps_Cart5.Name = "Temps_Cart5"
        Me.Temps_Cart5.Size = New System.Drawing.Size(88, 29)
        Me.Temps_Cart5.TabIndex = 1
        Me.Temps_Cart5.Text = "00:00:00"
        Me.Temps_Cart5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart5
        '
        Me.Titre_Cart5.AllowDrop = True
        Me.Titre_Cart5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart5.AutoEllipsis = True
        Me.Titre_Cart5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart5.Location = New System.Drawing.Point(2, 14)
        Me.Titre_Cart5.Name = "Titre_Cart5"
        Me.Titre_Cart5.Size = New System.Drawing.Size(81, 77)
        Me.Titre_Cart5.TabIndex = 0
        Me.Titre_Cart5.Text = "Vide"
        Me.Titre_Cart5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche6
        '
        Me.Cartouche6.AllowDrop = True
        Me.Cartouche6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche6.Controls.Add(Me.Label18)
        Me.Cartouche6.Controls.Add(Me.Temps_Cart6)
        Me.Cartouche6.Controls.Add(Me.Titre_Cart6)
        Me.Cartouche6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche6.Location = New System.Drawing.Point(97, 131)
        Me.Cartouche6.Name = "Cartouche6"
        Me.Cartouche6.Size = New System.Drawing.Size(88, 122)
        Me.Cartouche6.TabIndex = 9
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.Location = New System.Drawing.Point(3, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 12)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "6"
        '
        'Temps_Cart6
        '
        Me.Temps_Cart6.AllowDrop = True
        Me.Temps_Cart6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart6.Location = New System.Drawing.Point(-1, 91)
        Me.Temps_Cart6.Name = "Temps_Cart6"
        Me.Temps_Cart6.Size = New System.Drawing.Size(88, 29)
        Me.Temps_Cart6.TabIndex = 1
        Me.Temps_Cart6.Text = "00:00:00"
        Me.Temps_Cart6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart6
        '
        Me.Titre_Cart6.AllowDrop = True
        Me.Titre_Cart6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart6.AutoEllipsis = True
        Me.Titre_Cart6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart6.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart6.Name = "Titre_Cart6"
        Me.Titre_Cart6.Size = New System.Drawing.Size(80, 77)
        Me.Titre_Cart6.TabIndex = 0
        Me.Titre_Cart6.Text = "Vide"
        Me.Titre_Cart6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche12
        '
        Me.Cartouche12.AllowDrop = True
        Me.Cartouche12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche12.Controls.Add(Me.Label27)
        Me.Cartouche12.Controls.Add(Me.Temps_Cart12)
        Me.Cartouche12.Controls.Add(Me.Titre_Cart12)
        Me.Cartouche12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche12.Location = New System.Drawing.Point(285, 259)
        Me.Cartouche12.Name = "Cartouche12"
        Me.Cartouche12.Size = New System.Drawing.Size(91, 124)
        Me.Cartouche12.TabIndex = 10
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DimGray
        Me.Label27.Location = New System.Drawing.Point(3, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(15, 12)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "12"
        '
        'Temps_Cart12
        '
        Me.Temps_Cart12.AllowDrop = True
        Me.Temps_Cart12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart12.Location = New System.Drawing.Point(-1, 93)
        Me.Temps_Cart12.Name = "Temps_Cart12"
        Me.Temps_Cart12.Size = New System.Drawing.Size(91, 29)
        Me.Temps_Cart12.TabIndex = 1
        Me.Temps_Cart12.Text = "00:00:00"
        Me.Temps_Cart12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart12
        '
        Me.Titre_Cart12.AllowDrop = True
        Me.Titre_Cart12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart12.AutoEllipsis = True
        Me.Titre_Cart12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart12.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart12.Name = "Titre_Cart12"
        Me.Titre_Cart12.Size = New System.Drawing.Size(83, 79)
        Me.Titre_Cart12.TabIndex = 0
        Me.Titre_Cart12.Text = "Vide"
        Me.Titre_Cart12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cartouche8
        '
        Me.Cartouche8.AllowDrop = True
        Me.Cartouche8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cartouche8.Controls.Add(Me.Label23)
        Me.Cartouche8.Controls.Add(Me.Temps_Cart8)
        Me.Cartouche8.Controls.Add(Me.Titre_Cart8)
        Me.Cartouche8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cartouche8.Location = New System.Drawing.Point(285, 131)
        Me.Cartouche8.Name = "Cartouche8"
        Me.Cartouche8.Size = New System.Drawing.Size(91, 122)
        Me.Cartouche8.TabIndex = 14
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.Location = New System.Drawing.Point(3, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(10, 12)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "8"
        '
        'Temps_Cart8
        '
        Me.Temps_Cart8.AllowDrop = True
        Me.Temps_Cart8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Temps_Cart8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temps_Cart8.Location = New System.Drawing.Point(-1, 91)
        Me.Temps_Cart8.Name = "Temps_Cart8"
        Me.Temps_Cart8.Size = New System.Drawing.Size(91, 29)
        Me.Temps_Cart8.TabIndex = 1
        Me.Temps_Cart8.Text = "00:00:00"
        Me.Temps_Cart8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Titre_Cart8
        '
        Me.Titre_Cart8.AllowDrop = True
        Me.Titre_Cart8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titre_Cart8.AutoEllipsis = True
        Me.Titre_Cart8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_Cart8.Location = New System.Drawing.Point(3, 14)
        Me.Titre_Cart8.Name = "Titre_Cart8"
        Me.Titre_Cart8.Size = New System.Drawing.Size(83, 77)
        Me.Titre_Cart8.TabIndex = 0
        Me.Titre_Cart8.Text = "Vide"
        Me.Titre_Cart8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.lb_played)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(385, 392)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Fichiers lus"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(301, 4)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(80, 20)
        Me.Button21.TabIndex = 2
        Me.Button21.Text = "Vider la liste"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(159, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Liste des fichiers diffusés :"
        '
        'lb_played
        '
        Me.lb_played.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lb_played.FormattingEnabled = True
        Me.lb_played.Location = New System.Drawing.Point(4, 27)
        Me.lb_played.Name = "lb_played"
        Me.lb_played.Size = New System.Drawing.Size(378, 355)
        Me.lb_played.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.lbl_damp_curamp)
        Me.TabPage2.Controls.Add(Me.Button20)
        Me.TabPage2.Controls.Add(Me.cbExportToFTP)
        Me.TabPage2.Controls.Add(Me.Button19)
        Me.TabPage2.Controls.Add(Me.txtExportTags)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.cbExportTitle)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.txtExportDirectory)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.cbLogFiles)
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.txtLogDirectory)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.cb_DAMP)
        Me.TabPage2.Controls.Add(Me.nud_NumFilesPl)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.lbl_sec_enchaine)
        Me.TabPage2.Controls.Add(Me.Nud_FadeTime)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Button13)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.cb_soundcards)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(385, 392)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Options"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lbl_damp_curamp
        '
        Me.lbl_damp_curamp.AutoSize = True
        Me.lbl_damp_curamp.Location = New System.Drawing.Point(58, 160)
        Me.lbl_damp_curamp.Name = "lbl_damp_curamp"
        Me.lbl_damp_curamp.Size = New System.Drawing.Size(126, 13)
        Me.lbl_damp_curamp.TabIndex = 45
        Me.lbl_damp_curamp.Text = "Amplification actuelle : x1"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(281, 499)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(50, 22)
        Me.Button20.TabIndex = 44
        Me.Button20.Text = "Config."
        Me.Button20.UseVisualStyleBackColor = True
        '
        'cbExportToFTP
        '
        Me.cbExportToFTP.AutoSize = True
        Me.cbExportToFTP.Location = New System.Drawing.Point(39, 503)
        Me.cbExportToFTP.Name = "cbExportToFTP"
        Me.cbExportToFTP.Size = New System.Drawing.Size(236, 17)
        Me.cbExportToFTP.TabIndex = 43
        Me.cbExportToFTP.Text = "Envoyer le fichier généré sur un serveur FTP"
        Me.cbExportToFTP.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(337, 477)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(23, 20)
        Me.Button19.TabIndex = 42
        Me.Button19.Text = "?"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'txtExportTags
        '
        Me.txtExportTags.Location = New System.Drawing.Point(177, 477)
        Me.txtExportTags.Name = "txtExportTags"
        Me.txtExportTags.Size = New System.Drawing.Size(154, 20)
        Me.txtExportTags.TabIndex = 41
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(36, 480)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(135, 13)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "Syntaxe de remplacement :"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.help
        Me.PictureBox2.Location = New System.Drawing.Point(22, 544)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 39
        Me.PictureBox2.TabStop = False
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(64, 544)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(298, 67)
        Me.Label32.TabIndex = 38
        Me.Label32.Text = "A chaque changement de musique, le fichier sera mis à jour selon la syntaxe adopt" & _
            "ée." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Si c'est un Jingle qui est diffusé, le fichier" & _
            " n'est pas mis à jour."
        '
        'cbExportTitle
        '
        Me.cbExportTitle.AutoSize = True
        Me.cbExportTitle.Location = New System.Drawing.Point(39, 430)
        Me.cbExportTitle.Name = "cbExportTitle"
        Me.cbExportTitle.Size = New System.Drawing.Size(187, 17)
        Me.cbExportTitle.TabIndex = 37
        Me.cbExportTitle.Text = "Activer l'export du titre en diffusion"
        Me.cbExportTitle.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(331, 451)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(29, 20)
        Me.Button18.TabIndex = 36
        Me.Button18.Text = "..."
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 402)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(202, 16)
        Me.Label33.TabIndex = 35
        Me.Label33.Text = "Export du fichier en diffusion"
        '
        'txtExportDirectory
        '
        Me.txtExportDirectory.Location = New System.Drawing.Point(155, 451)
        Me.txtExportDirectory.Name = "txtExportDirectory"
        Me.txtExportDirectory.Size = New System.Drawing.Size(170, 20)
        Me.txtExportDirectory.TabIndex = 34
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(36, 454)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(113, 13)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "Fichier de destination :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.help
        Me.PictureBox1.Location = New System.Drawing.Point(22, 303)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(64, 303)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(296, 40)
        Me.Label31.TabIndex = 24
        Me.Label31.Text = "L'enregistrement des fichiers diffusés est fait dans un fichier différent pour cha" & _
            "que jour."
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbLogFiles
        '
        Me.cbLogFiles.AutoSize = True
        Me.cbLogFiles.Location = New System.Drawing.Point(39, 243)
        Me.cbLogFiles.Name = "cbLogFiles"
        Me.cbLogFiles.Size = New System.Drawing.Size(230, 17)
        Me.cbLogFiles.TabIndex = 23
        Me.cbLogFiles.Text = "Activer l'enregistrement des fichiers diffusés"
        Me.cbLogFiles.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(331, 264)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(29, 20)
        Me.Button17.TabIndex = 22
        Me.Button17.Text = "..."
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 215)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(176, 16)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "Enregistrement des logs"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(170, 16)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "Audio && enchaînements"
        '
        'txtLogDirectory
        '
        Me.txtLogDirectory.Location = New System.Drawing.Point(155, 264)
        Me.txtLogDirectory.Name = "txtLogDirectory"
        Me.txtLogDirectory.Size = New System.Drawing.Size(170, 20)
        Me.txtLogDirectory.TabIndex = 19
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(36, 267)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(117, 13)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "Dossier de destination :"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(267, 138)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(19, 19)
        Me.Button14.TabIndex = 17
        Me.Button14.Text = "?"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'cb_DAMP
        '
        Me.cb_DAMP.AutoSize = True
        Me.cb_DAMP.Location = New System.Drawing.Point(42, 140)
        Me.cb_DAMP.Name = "cb_DAMP"
        Me.cb_DAMP.Size = New System.Drawing.Size(219, 17)
        Me.cb_DAMP.TabIndex = 8
        Me.cb_DAMP.Text = "Activer l'amplificateur dynamique (DAMP)"
        Me.cb_DAMP.UseVisualStyleBackColor = True
        '
        'nud_NumFilesPl
        '
        Me.nud_NumFilesPl.Location = New System.Drawing.Point(195, 102)
        Me.nud_NumFilesPl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_NumFilesPl.Name = "nud_NumFilesPl"
        Me.nud_NumFilesPl.Size = New System.Drawing.Size(52, 20)
        Me.nud_NumFilesPl.TabIndex = 7
        Me.nud_NumFilesPl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(39, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 13)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Nombre de fichiers en playlist :"
        '
        'lbl_sec_enchaine
        '
        Me.lbl_sec_enchaine.AutoSize = True
        Me.lbl_sec_enchaine.Location = New System.Drawing.Point(228, 81)
        Me.lbl_sec_enchaine.Name = "lbl_sec_enchaine"
        Me.lbl_sec_enchaine.Size = New System.Drawing.Size(48, 13)
        Me.lbl_sec_enchaine.TabIndex = 5
        Me.lbl_sec_enchaine.Text = "seconde"
        '
        'Nud_FadeTime
        '
        Me.Nud_FadeTime.DecimalPlaces = 1
        Me.Nud_FadeTime.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.Nud_FadeTime.Location = New System.Drawing.Point(170, 79)
        Me.Nud_FadeTime.Name = "Nud_FadeTime"
        Me.Nud_FadeTime.Size = New System.Drawing.Size(52, 20)
        Me.Nud_FadeTime.TabIndex = 4
        Me.Nud_FadeTime.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(39, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Durée d'enchaînement : "
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(275, 39)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(77, 23)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "Appliquer"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(39, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Carte son à utiliser"
        '
        'cb_soundcards
        '
        Me.cb_soundcards.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_soundcards.FormattingEnabled = True
        Me.cb_soundcards.Location = New System.Drawing.Point(138, 41)
        Me.cb_soundcards.Name = "cb_soundcards"
        Me.cb_soundcards.Size = New System.Drawing.Size(131, 21)
        Me.cb_soundcards.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.39046!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.71236!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.36916!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.15887!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.36916!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button12, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button12
        '
        Me.Button12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(4, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(39, 92)
        Me.Button12.TabIndex = 15
        Me.Button12.Text = "Diffusion sur Internet"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(4, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(39, 92)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "Règles de rotation"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Timer_Position
        '
        '
        'Label_Day
        '
        Me.Label_Day.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_Day.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Day.Location = New System.Drawing.Point(293, 2)
        Me.Label_Day.Name = "Label_Day"
        Me.Label_Day.Size = New System.Drawing.Size(256, 18)
        Me.Label_Day.TabIndex = 20
        Me.Label_Day.Text = "Mercredi 30 décembre"
        Me.Label_Day.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Hour
        '
        Me.Label_Hour.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label_Hour.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label_Hour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Hour.Location = New System.Drawing.Point(561, 2)
        Me.Label_Hour.Name = "Label_Hour"
        Me.Label_Hour.Size = New System.Drawing.Size(118, 18)
        Me.Label_Hour.TabIndex = 21
        Me.Label_Hour.Text = "00:00:00"
        Me.Label_Hour.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer_Rotation
        '
        Me.Timer_Rotation.Interval = 2000
        '
        'Timer_InfosDiffusion
        '
        Me.Timer_InfosDiffusion.Interval = 5000
        '
        'Timer_Events
        '
        Me.Timer_Events.Interval = 1000
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbl_statut, Me.ToolStripStatusLabel4, Me.LabelTSSMAJ, Me.ToolStripStatusLabel3, Me.lbl_diffuse, Me.ToolStripStatusLabel1, Me.lbl_state_mic})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 712)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1016, 22)
        Me.StatusStrip1.TabIndex = 22
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lbl_statut
        '
        Me.lbl_statut.Name = "lbl_statut"
        Me.lbl_statut.Size = New System.Drawing.Size(28, 17)
        Me.lbl_statut.Text = "Prêt"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(633, 17)
        Me.ToolStripStatusLabel4.Spring = True
        '
        'LabelTSSMAJ
        '
        Me.LabelTSSMAJ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSSMAJ.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelTSSMAJ.Name = "LabelTSSMAJ"
        Me.LabelTSSMAJ.Size = New System.Drawing.Size(226, 17)
        Me.LabelTSSMAJ.Text = "Une mise à jour est disponible (1.x.x.x)"
        Me.LabelTSSMAJ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelTSSMAJ.Visible = False
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel3.Text = "  |  "
        Me.ToolStripStatusLabel3.Visible = False
        '
        'lbl_diffuse
        '
        Me.lbl_diffuse.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_diffuse.ForeColor = System.Drawing.Color.Brown
        Me.lbl_diffuse.Name = "lbl_diffuse"
        Me.lbl_diffuse.Size = New System.Drawing.Size(262, 17)
        Me.lbl_diffuse.Text = "My Radiomatisme ne diffuse pas sur Internet"
        Me.lbl_diffuse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel1.Text = "  |  "
        '
        'lbl_state_mic
        '
        Me.lbl_state_mic.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_state_mic.ForeColor = System.Drawing.Color.Brown
        Me.lbl_state_mic.Name = "lbl_state_mic"
        Me.lbl_state_mic.Size = New System.Drawing.Size(56, 17)
        Me.lbl_state_mic.Text = "Micro off"
        '
        'Timer_Enchaine
        '
        Me.Timer_Enchaine.Interval = 500
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(1016, 709)
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label8.Location = New System.Drawing.Point(856, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Sortie"
        '
        'pb_out
        '
        Me.pb_out.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_out.BackColor = System.Drawing.Color.DarkGray
        Me.pb_out.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_out.CouleurDépart = System.Drawing.Color.Red
        Me.pb_out.CouleurFin = System.Drawing.Color.Yellow
        Me.pb_out.Dégradé = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pb_out.Disposition = ProgBar.ProgressBar.EDisposition.Horizontal
        Me.pb_out.FillColor = System.Drawing.Color.White
        Me.pb_out.Location = New System.Drawing.Point(896, 6)
        Me.pb_out.Max = 32768
        Me.pb_out.Min = 0
        Me.pb_out.Mode = ProgBar.ProgressBar.EMode.Normal
        Me.pb_out.Name = "pb_out"
        Me.pb_out.Pas = 5
        Me.pb_out.Size = New System.Drawing.Size(117, 12)
        Me.pb_out.TabIndex = 24
        Me.pb_out.Value = 0
        Me.pb_out.VoirPourcentage = False
        '
        'Timer_Publicite
        '
        Me.Timer_Publicite.Interval = 1000
        '
        'Timer_Cartouche
        '
        '
        'Timer_MAJ
        '
        Me.Timer_MAJ.Interval = 7200000
        '
        'Timer_BDDSecurity
        '
        Me.Timer_BDDSecurity.Interval = 3600000
        '
        'Frm_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.pb_out)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label_Hour)
        Me.Controls.Add(Me.Label_Day)
        Me.Controls.Add(Me.TabControl_Conf)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 764)
        Me.Name = "Frm_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My Radiomatisme"
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.VolBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.playlist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Conf.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Cartouche11.ResumeLayout(False)
        Me.Cartouche11.PerformLayout()
        Me.Cartouche10.ResumeLayout(False)
        Me.Cartouche10.PerformLayout()
        Me.Cartouche9.ResumeLayout(False)
        Me.Cartouche9.PerformLayout()
        Me.Cartouche7.ResumeLayout(False)
        Me.Cartouche7.PerformLayout()
        Me.Cartouche1.ResumeLayout(False)
        Me.Cartouche1.PerformLayout()
        Me.Cartouche2.ResumeLayout(False)
        Me.Cartouche2.PerformLayout()
        Me.Cartouche4.ResumeLayout(False)
        Me.Cartouche4.PerformLayout()
        Me.Cartouche3.ResumeLayout(False)
        Me.Cartouche3.PerformLayout()
        Me.Cartouche5.ResumeLayout(False)
        Me.Cartouche5.PerformLayout()
        Me.Cartouche6.ResumeLayout(False)
        Me.Cartouche6.PerformLayout()
        Me.Cartouche12.ResumeLayout(False)
        Me.Cartouche12.PerformLayout()
        Me.Cartouche8.ResumeLayout(False)
        Me.Cartouche8.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_NumFilesPl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nud_FadeTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
