<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Bdd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Bdd))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.Pb_BackCat = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.list_cats = New System.Windows.Forms.DataGridView
        Me.nom_cat = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button9 = New System.Windows.Forms.Button
        Me.lblWaitPlease = New System.Windows.Forms.Label
        Me.LblNumFiles = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.cb_cats = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.dgv_musiques = New System.Windows.Forms.DataGridView
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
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
        Me.idRow = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.Pb_BackCat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.list_cats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.dgv_musiques, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(468, 342)
        Me.Panel1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(460, 334)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.LinkLabel2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(452, 308)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Accès rapide"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(24, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(397, 70)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.Color.DimGray
        Me.LinkLabel2.Location = New System.Drawing.Point(6, 152)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(161, 16)
        Me.LinkLabel2.TabIndex = 2
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Gestion des musiques"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(33, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(397, 70)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.DimGray
        Me.LinkLabel1.Location = New System.Drawing.Point(15, 18)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(169, 16)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Gestion des catégories"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Pb_BackCat)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.list_cats)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(452, 308)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Gestion des catégories"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Location = New System.Drawing.Point(313, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(133, 59)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Toutes les musiques de la playlist qui appartiendront à cette catégorie auront un " & _
            "fond de cette couleur."
        '
        'Pb_BackCat
        '
        Me.Pb_BackCat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pb_BackCat.BackColor = System.Drawing.Color.White
        Me.Pb_BackCat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Pb_BackCat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pb_BackCat.Location = New System.Drawing.Point(421, 143)
        Me.Pb_BackCat.Name = "Pb_BackCat"
        Me.Pb_BackCat.Size = New System.Drawing.Size(25, 25)
        Me.Pb_BackCat.TabIndex = 14
        Me.Pb_BackCat.TabStop = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(313, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Couleur de fond :"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(313, 89)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(133, 23)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Supprimer"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(313, 60)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(133, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Renommer"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(313, 31)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Ajouter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'list_cats
        '
        Me.list_cats.AllowUserToAddRows = False
        Me.list_cats.AllowUserToDeleteRows = False
        Me.list_cats.AllowUserToResizeColumns = False
        Me.list_cats.AllowUserToResizeRows = False
        Me.list_cats.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.list_cats.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.list_cats.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.list_cats.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nom_cat})
        Me.list_cats.Location = New System.Drawing.Point(9, 31)
        Me.list_cats.MultiSelect = False
        Me.list_cats.Name = "list_cats"
        Me.list_cats.RowHeadersVisible = False
        Me.list_cats.RowHeadersWidth = 15
        Me.list_cats.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.list_cats.Size = New System.Drawing.Size(298, 271)
        Me.list_cats.TabIndex = 9
        '
        'nom_cat
        '
        Me.nom_cat.HeaderText = "Nom de la catégorie"
        Me.nom_cat.Name = "nom_cat"
        Me.nom_cat.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Liste des catégories :"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.lblWaitPlease)
        Me.TabPage3.Controls.Add(Me.LblNumFiles)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.cb_cats)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.dgv_musiques)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(452, 308)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Gestion des musiques"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Location = New System.Drawing.Point(34, 36)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(25, 25)
        Me.Button9.TabIndex = 25
        Me.Button9.UseVisualStyleBackColor = True
        '
        'lblWaitPlease
        '
        Me.lblWaitPlease.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblWaitPlease.AutoSize = True
        Me.lblWaitPlease.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWaitPlease.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWaitPlease.Location = New System.Drawing.Point(119, 169)
        Me.lblWaitPlease.Margin = New System.Windows.Forms.Padding(0)
        Me.lblWaitPlease.Name = "lblWaitPlease"
        Me.lblWaitPlease.Padding = New System.Windows.Forms.Padding(5)
        Me.lblWaitPlease.Size = New System.Drawing.Size(208, 37)
        Me.lblWaitPlease.TabIndex = 24
        Me.lblWaitPlease.Text = "Veuillez patienter..."
        Me.lblWaitPlease.Visible = False
        '
        'LblNumFiles
        '
        Me.LblNumFiles.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblNumFiles.Location = New System.Drawing.Point(168, 49)
        Me.LblNumFiles.Name = "LblNumFiles"
        Me.LblNumFiles.Size = New System.Drawing.Size(281, 16)
        Me.LblNumFiles.TabIndex = 23
        Me.LblNumFiles.Text = "0 fichier"
        Me.LblNumFiles.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.add_url
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button7.Location = New System.Drawing.Point(65, 36)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(25, 25)
        Me.Button7.TabIndex = 22
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(320, 8)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(118, 21)
        Me.Button8.TabIndex = 21
        Me.Button8.Text = "Nouvelle catégorie"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'cb_cats
        '
        Me.cb_cats.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_cats.FormattingEnabled = True
        Me.cb_cats.Location = New System.Drawing.Point(168, 8)
        Me.cb_cats.Name = "cb_cats"
        Me.cb_cats.Size = New System.Drawing.Size(146, 21)
        Me.cb_cats.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(156, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Choisissez une catégorie :"
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.edit
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button6.Location = New System.Drawing.Point(96, 36)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 25)
        Me.Button6.TabIndex = 18
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.Vubix_moins
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button5.Location = New System.Drawing.Point(127, 36)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 25)
        Me.Button5.TabIndex = 17
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.a212_plus_sign
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Location = New System.Drawing.Point(3, 36)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 25)
        Me.Button4.TabIndex = 16
        Me.Button4.UseVisualStyleBackColor = True
        '
        'dgv_musiques
        '
        Me.dgv_musiques.AllowDrop = True
        Me.dgv_musiques.AllowUserToAddRows = False
        Me.dgv_musiques.AllowUserToDeleteRows = False
        Me.dgv_musiques.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_musiques.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_musiques.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_musiques.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pl_Titre, Me.pl_Artiste, Me.pl_Album, Me.pl_Genre, Me.pl_Année, Me.pl_Is_Jingle, Me.pl_jingleHoverMusic, Me.pl_Debut, Me.pl_Fin, Me.pl_Hook, Me.Pl_Categorie, Me.pl_Fichier, Me.idRow})
        Me.dgv_musiques.Location = New System.Drawing.Point(3, 66)
        Me.dgv_musiques.Name = "dgv_musiques"
        Me.dgv_musiques.ReadOnly = True
        Me.dgv_musiques.RowHeadersVisible = False
        Me.dgv_musiques.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_musiques.Size = New System.Drawing.Size(446, 239)
        Me.dgv_musiques.TabIndex = 15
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
        'idRow
        '
        Me.idRow.HeaderText = "idRow"
        Me.idRow.Name = "idRow"
        Me.idRow.ReadOnly = True
        Me.idRow.Visible = False
        '
        'Frm_Bdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 366)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(500, 400)
        Me.Name = "Frm_Bdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Base de données"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Pb_BackCat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.list_cats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.dgv_musiques, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents list_cats As System.Windows.Forms.DataGridView
    Friend WithEvents nom_cat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents dgv_musiques As System.Windows.Forms.DataGridView
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents cb_cats As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Pb_BackCat As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LblNumFiles As System.Windows.Forms.Label
    Friend WithEvents lblWaitPlease As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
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
    Friend WithEvents idRow As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
