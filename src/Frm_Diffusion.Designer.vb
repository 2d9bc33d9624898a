<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Diffusion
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Diffusion))
        Me.dgv_encodeurs = New System.Windows.Forms.DataGridView
        Me.Enc_Statut = New System.Windows.Forms.DataGridViewImageColumn
        Me.Enc_ServType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_ServAdresse = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_ServPort = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_ServPass = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_ServMount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_ServNom = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_ServGenre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_ServWeb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_ServIsPublic = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_IRC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_ICQ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_AIM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_Format = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_Bitrate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_Autoreconnect = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_AutoreconnectDelay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_TitleFormat1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_TitleFormat2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_Freq = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enc_Mode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtMount = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAIM = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtICQ = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtIRC = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtGenre = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtWeb = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.rb_icecast = New System.Windows.Forms.RadioButton
        Me.rb_shoutcast = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtNom = New System.Windows.Forms.TextBox
        Me.cb_IsPublic = New System.Windows.Forms.CheckBox
        Me.txtMDP = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPort = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAdresse = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rbStereo = New System.Windows.Forms.RadioButton
        Me.cbFreq = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.txtTitleFormat2 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.txtTitleFormat1 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.nud_ardelay = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.cb_AutoReconnect = New System.Windows.Forms.CheckBox
        Me.cb_debit = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cb_format = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.rbMono = New System.Windows.Forms.RadioButton
        CType(Me.dgv_encodeurs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.nud_ardelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv_encodeurs
        '
        Me.dgv_encodeurs.AllowDrop = True
        Me.dgv_encodeurs.AllowUserToAddRows = False
        Me.dgv_encodeurs.AllowUserToDeleteRows = False
        Me.dgv_encodeurs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgv_encodeurs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_encodeurs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_encodeurs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Enc_Statut, Me.Enc_ServType, Me.Enc_ServAdresse, Me.Enc_ServPort, Me.Enc_ServPass, Me.Enc_ServMount, Me.Enc_ServNom, Me.Enc_ServGenre, Me.Enc_ServWeb, Me.Enc_ServIsPublic, Me.Enc_IRC, Me.Enc_ICQ, Me.Enc_AIM, Me.Enc_Format, Me.Enc_Bitrate, Me.Enc_Autoreconnect, Me.Enc_AutoreconnectDelay, Me.Enc_TitleFormat1, Me.Enc_TitleFormat2, Me.Enc_Freq, Me.Enc_Mode})
        Me.dgv_encodeurs.Location = New System.Drawing.Point(0, 32)
        Me.dgv_encodeurs.MultiSelect = False
        Me.dgv_encodeurs.Name = "dgv_encodeurs"
        Me.dgv_encodeurs.ReadOnly = True
        Me.dgv_encodeurs.RowHeadersVisible = False
        Me.dgv_encodeurs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_encodeurs.Size = New System.Drawing.Size(316, 450)
        Me.dgv_encodeurs.TabIndex = 2
        '
        'Enc_Statut
        '
        Me.Enc_Statut.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Enc_Statut.FillWeight = 30.0!
        Me.Enc_Statut.HeaderText = ""
        Me.Enc_Statut.MinimumWidth = 30
        Me.Enc_Statut.Name = "Enc_Statut"
        Me.Enc_Statut.ReadOnly = True
        Me.Enc_Statut.Width = 30
        '
        'Enc_ServType
        '
        Me.Enc_ServType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Enc_ServType.FillWeight = 120.0!
        Me.Enc_ServType.HeaderText = "Type"
        Me.Enc_ServType.Name = "Enc_ServType"
        Me.Enc_ServType.ReadOnly = True
        Me.Enc_ServType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Enc_ServType.Width = 120
        '
        'Enc_ServAdresse
        '
        Me.Enc_ServAdresse.HeaderText = "Adresse"
        Me.Enc_ServAdresse.Name = "Enc_ServAdresse"
        Me.Enc_ServAdresse.ReadOnly = True
        Me.Enc_ServAdresse.Visible = False
        '
        'Enc_ServPort
        '
        Me.Enc_ServPort.HeaderText = "Port"
        Me.Enc_ServPort.Name = "Enc_ServPort"
        Me.Enc_ServPort.ReadOnly = True
        Me.Enc_ServPort.Visible = False
        '
        'Enc_ServPass
        '
        Me.Enc_ServPass.HeaderText = "Pass"
        Me.Enc_ServPass.Name = "Enc_ServPass"
        Me.Enc_ServPass.ReadOnly = True
        Me.Enc_ServPass.Visible = False
        '
        'Enc_ServMount
        '
        Me.Enc_ServMount.HeaderText = "Mount"
        Me.Enc_ServMount.Name = "Enc_ServMount"
        Me.Enc_ServMount.ReadOnly = True
        Me.Enc_ServMount.Visible = False
        '
        'Enc_ServNom
        '
        Me.Enc_ServNom.HeaderText = "Nom"
        Me.Enc_ServNom.Name = "Enc_ServNom"
        Me.Enc_ServNom.ReadOnly = True
        Me.Enc_ServNom.Visible = False
        '
        'Enc_ServGenre
        '
        Me.Enc_ServGenre.HeaderText = "Genre"
        Me.Enc_ServGenre.Name = "Enc_ServGenre"
        Me.Enc_ServGenre.ReadOnly = True
        Me.Enc_ServGenre.Visible = False
        '
        'Enc_ServWeb
        '
        Me.Enc_ServWeb.HeaderText = "Web"
        Me.Enc_ServWeb.Name = "Enc_ServWeb"
        Me.Enc_ServWeb.ReadOnly = True
        Me.Enc_ServWeb.Visible = False
        '
        'Enc_ServIsPublic
        '
        Me.Enc_ServIsPublic.HeaderText = "IsPublic"
        Me.Enc_ServIsPublic.Name = "Enc_ServIsPublic"
        Me.Enc_ServIsPublic.ReadOnly = True
        Me.Enc_ServIsPublic.Visible = False
        '
        'Enc_IRC
        '
        Me.Enc_IRC.HeaderText = "IRC"
        Me.Enc_IRC.Name = "Enc_IRC"
        Me.Enc_IRC.ReadOnly = True
        Me.Enc_IRC.Visible = False
        '
        'Enc_ICQ
        '
        Me.Enc_ICQ.HeaderText = "ICQ"
        Me.Enc_ICQ.Name = "Enc_ICQ"
        Me.Enc_ICQ.ReadOnly = True
        Me.Enc_ICQ.Visible = False
        '
        'Enc_AIM
        '
        Me.Enc_AIM.HeaderText = "AIM"
        Me.Enc_AIM.Name = "Enc_AIM"
        Me.Enc_AIM.ReadOnly = True
        Me.Enc_AIM.Visible = False
        '
        'Enc_Format
        '
        Me.Enc_Format.FillWeight = 32.76475!
        Me.Enc_Format.HeaderText = "Format"
        Me.Enc_Format.Name = "Enc_Format"
        Me.Enc_Format.ReadOnly = True
        Me.Enc_Format.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Enc_Bitrate
        '
        Me.Enc_Bitrate.FillWeight = 33.81194!
        Me.Enc_Bitrate.HeaderText = "Débit"
        Me.Enc_Bitrate.Name = "Enc_Bitrate"
        Me.Enc_Bitrate.ReadOnly = True
        Me.Enc_Bitrate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Enc_Autoreconnect
        '
        Me.Enc_Autoreconnect.HeaderText = "Autoreconnect"
        Me.Enc_Autoreconnect.Name = "Enc_Autoreconnect"
        Me.Enc_Autoreconnect.ReadOnly = True
        Me.Enc_Autoreconnect.Visible = False
        '
        'Enc_AutoreconnectDelay
        '
        Me.Enc_AutoreconnectDelay.HeaderText = "AutoreconnectDelay"
        Me.Enc_AutoreconnectDelay.Name = "Enc_AutoreconnectDelay"
        Me.Enc_AutoreconnectDelay.ReadOnly = True
        Me.Enc_AutoreconnectDelay.Visible = False
        '
        'Enc_TitleFormat1
        '
        Me.Enc_TitleFormat1.HeaderText = "TitleFormat1"
        Me.Enc_TitleFormat1.Name = "Enc_TitleFormat1"
        Me.Enc_TitleFormat1.ReadOnly = True
        Me.Enc_TitleFormat1.Visible = False
        '
        'Enc_TitleFormat2
        '
        Me.Enc_TitleFormat2.HeaderText = "TitleFormat2"
        Me.Enc_TitleFormat2.Name = "Enc_TitleFormat2"
        Me.Enc_TitleFormat2.ReadOnly = True
        Me.Enc_TitleFormat2.Visible = False
        '
        'Enc_Freq
        '
        Me.Enc_Freq.FillWeight = 28.55379!
        Me.Enc_Freq.HeaderText = "Fréquence"
        Me.Enc_Freq.Name = "Enc_Freq"
        Me.Enc_Freq.ReadOnly = True
        Me.Enc_Freq.Visible = False
        '
        'Enc_Mode
        '
        Me.Enc_Mode.FillWeight = 28.55379!
        Me.Enc_Mode.HeaderText = "Mode"
        Me.Enc_Mode.Name = "Enc_Mode"
        Me.Enc_Mode.ReadOnly = True
        Me.Enc_Mode.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtMount)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtAIM)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtICQ)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtIRC)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtGenre)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtWeb)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.rb_icecast)
        Me.Panel1.Controls.Add(Me.rb_shoutcast)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtNom)
        Me.Panel1.Controls.Add(Me.cb_IsPublic)
        Me.Panel1.Controls.Add(Me.txtMDP)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtPort)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtAdresse)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(332, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 202)
        Me.Panel1.TabIndex = 16
        '
        'txtMount
        '
        Me.txtMount.Location = New System.Drawing.Point(113, 94)
        Me.txtMount.Name = "txtMount"
        Me.txtMount.Size = New System.Drawing.Size(208, 20)
        Me.txtMount.TabIndex = 17
        Me.txtMount.Text = "/"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 97)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 13)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Fichier de montage"
        '
        'txtAIM
        '
        Me.txtAIM.Location = New System.Drawing.Point(248, 170)
        Me.txtAIM.Name = "txtAIM"
        Me.txtAIM.Size = New System.Drawing.Size(73, 20)
        Me.txtAIM.TabIndex = 23
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(216, 173)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "AIM"
        '
        'txtICQ
        '
        Me.txtICQ.Location = New System.Drawing.Point(248, 149)
        Me.txtICQ.Name = "txtICQ"
        Me.txtICQ.Size = New System.Drawing.Size(73, 20)
        Me.txtICQ.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(216, 152)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "ICQ"
        '
        'txtIRC
        '
        Me.txtIRC.Location = New System.Drawing.Point(248, 128)
        Me.txtIRC.Name = "txtIRC"
        Me.txtIRC.Size = New System.Drawing.Size(73, 20)
        Me.txtIRC.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(216, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "IRC"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 173)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Genre"
        '
        'txtGenre
        '
        Me.txtGenre.Location = New System.Drawing.Point(51, 170)
        Me.txtGenre.Name = "txtGenre"
        Me.txtGenre.Size = New System.Drawing.Size(144, 20)
        Me.txtGenre.TabIndex = 20
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Site web"
        '
        'txtWeb
        '
        Me.txtWeb.Location = New System.Drawing.Point(63, 149)
        Me.txtWeb.Name = "txtWeb"
        Me.txtWeb.Size = New System.Drawing.Size(132, 20)
        Me.txtWeb.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 131)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Nom de la radio"
        '
        'rb_icecast
        '
        Me.rb_icecast.AutoSize = True
        Me.rb_icecast.Location = New System.Drawing.Point(219, 15)
        Me.rb_icecast.Name = "rb_icecast"
        Me.rb_icecast.Size = New System.Drawing.Size(60, 17)
        Me.rb_icecast.TabIndex = 12
        Me.rb_icecast.TabStop = True
        Me.rb_icecast.Text = "Icecast"
        Me.rb_icecast.UseVisualStyleBackColor = True
        '
        'rb_shoutcast
        '
        Me.rb_shoutcast.AutoSize = True
        Me.rb_shoutcast.Location = New System.Drawing.Point(111, 15)
        Me.rb_shoutcast.Name = "rb_shoutcast"
        Me.rb_shoutcast.Size = New System.Drawing.Size(83, 17)
        Me.rb_shoutcast.TabIndex = 11
        Me.rb_shoutcast.TabStop = True
        Me.rb_shoutcast.Text = "SHOUTcast"
        Me.rb_shoutcast.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Type de serveur"
        '
        'txtNom
        '
        Me.txtNom.Location = New System.Drawing.Point(95, 128)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(100, 20)
        Me.txtNom.TabIndex = 18
        '
        'cb_IsPublic
        '
        Me.cb_IsPublic.AutoSize = True
        Me.cb_IsPublic.Location = New System.Drawing.Point(219, 75)
        Me.cb_IsPublic.Name = "cb_IsPublic"
        Me.cb_IsPublic.Size = New System.Drawing.Size(102, 17)
        Me.cb_IsPublic.TabIndex = 16
        Me.cb_IsPublic.Text = "Station publique"
        Me.cb_IsPublic.UseVisualStyleBackColor = True
        '
        'txtMDP
        '
        Me.txtMDP.Location = New System.Drawing.Point(85, 73)
        Me.txtMDP.Name = "txtMDP"
        Me.txtMDP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtMDP.Size = New System.Drawing.Size(110, 20)
        Me.txtMDP.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Mot de passe"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(248, 52)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(73, 20)
        Me.txtPort.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(216, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Port"
        '
        'txtAdresse
        '
        Me.txtAdresse.Location = New System.Drawing.Point(58, 52)
        Me.txtAdresse.Name = "txtAdresse"
        Me.txtAdresse.Size = New System.Drawing.Size(137, 20)
        Me.txtAdresse.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Adresse"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = My.Resources.a212_plus_sign
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Location = New System.Drawing.Point(260, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 25)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackgroundImage = My.Resources.Vubix_moins
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Location = New System.Drawing.Point(291, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 25)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.cbFreq)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.txtTitleFormat2)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.txtTitleFormat1)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.nud_ardelay)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.cb_AutoReconnect)
        Me.Panel2.Controls.Add(Me.cb_debit)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.cb_format)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Location = New System.Drawing.Point(332, 241)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(328, 186)
        Me.Panel2.TabIndex = 17
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbStereo)
        Me.Panel3.Controls.Add(Me.rbMono)
        Me.Panel3.Location = New System.Drawing.Point(177, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(129, 20)
        Me.Panel3.TabIndex = 62
        '
        'rbStereo
        '
        Me.rbStereo.AutoSize = True
        Me.rbStereo.Checked = True
        Me.rbStereo.Location = New System.Drawing.Point(78, 1)
        Me.rbStereo.Name = "rbStereo"
        Me.rbStereo.Size = New System.Drawing.Size(56, 17)
        Me.rbStereo.TabIndex = 24
        Me.rbStereo.TabStop = True
        Me.rbStereo.Text = "Stéréo"
        Me.rbStereo.UseVisualStyleBackColor = True
        '
        'cbFreq
        '
        Me.cbFreq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFreq.FormattingEnabled = True
        Me.cbFreq.Items.AddRange(New Object() {"32000 Hz (32 kHz)", "44100 Hz (44 kHz)", "48000 Hz (48 Khz)", "96000 Hz (96 kHz)", "192000 Hz (192 kHz)"})
        Me.cbFreq.Location = New System.Drawing.Point(76, 42)
        Me.cbFreq.Name = "cbFreq"
        Me.cbFreq.Size = New System.Drawing.Size(118, 21)
        Me.cbFreq.TabIndex = 59
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 13)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "Fréquence :"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 159)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(134, 13)
        Me.LinkLabel1.TabIndex = 53
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Pourquoi deux messages ?"
        '
        'txtTitleFormat2
        '
        Me.txtTitleFormat2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFormat2.Location = New System.Drawing.Point(76, 136)
        Me.txtTitleFormat2.Name = "txtTitleFormat2"
        Me.txtTitleFormat2.Size = New System.Drawing.Size(203, 20)
        Me.txtTitleFormat2.TabIndex = 29
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 139)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 13)
        Me.Label18.TabIndex = 51
        Me.Label18.Text = "Message 2"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button3.Location = New System.Drawing.Point(285, 121)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 25)
        Me.Button3.TabIndex = 30
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtTitleFormat1
        '
        Me.txtTitleFormat1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFormat1.Location = New System.Drawing.Point(76, 114)
        Me.txtTitleFormat1.Name = "txtTitleFormat1"
        Me.txtTitleFormat1.Size = New System.Drawing.Size(203, 20)
        Me.txtTitleFormat1.TabIndex = 28
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(11, 117)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 13)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "Message 1"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Enabled = False
        Me.Label17.Location = New System.Drawing.Point(279, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 13)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "sec."
        '
        'nud_ardelay
        '
        Me.nud_ardelay.Enabled = False
        Me.nud_ardelay.Location = New System.Drawing.Point(217, 79)
        Me.nud_ardelay.Name = "nud_ardelay"
        Me.nud_ardelay.Size = New System.Drawing.Size(59, 20)
        Me.nud_ardelay.TabIndex = 27
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Enabled = False
        Me.Label16.Location = New System.Drawing.Point(179, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Délai :"
        '
        'cb_AutoReconnect
        '
        Me.cb_AutoReconnect.AutoSize = True
        Me.cb_AutoReconnect.Enabled = False
        Me.cb_AutoReconnect.Location = New System.Drawing.Point(15, 80)
        Me.cb_AutoReconnect.Name = "cb_AutoReconnect"
        Me.cb_AutoReconnect.Size = New System.Drawing.Size(120, 17)
        Me.cb_AutoReconnect.TabIndex = 26
        Me.cb_AutoReconnect.Text = "Reconnection auto."
        Me.cb_AutoReconnect.UseVisualStyleBackColor = True
        '
        'cb_debit
        '
        Me.cb_debit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_debit.FormattingEnabled = True
        Me.cb_debit.Items.AddRange(New Object() {"32 kbps", "40 kbps", "48 kbps", "64 kbps", "80 kbps", "96 kbps", "112 kbps", "128 kbps", "144 kbps", "160 kbps", "192 kbps", "224 kbps", "256 kbps", "320 kbps"})
        Me.cb_debit.Location = New System.Drawing.Point(248, 42)
        Me.cb_debit.Name = "cb_debit"
        Me.cb_debit.Size = New System.Drawing.Size(73, 21)
        Me.cb_debit.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(206, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Débit :"
        '
        'cb_format
        '
        Me.cb_format.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_format.FormattingEnabled = True
        Me.cb_format.Items.AddRange(New Object() {"MP3", "OGG", "AAC+"})
        Me.cb_format.Location = New System.Drawing.Point(63, 19)
        Me.cb_format.Name = "cb_format"
        Me.cb_format.Size = New System.Drawing.Size(83, 21)
        Me.cb_format.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Format :"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(343, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Informations serveur"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(343, 234)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 15)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Informations encodeur"
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(331, 447)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(170, 28)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "Lancer la diffusion"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(556, 447)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(103, 28)
        Me.Button5.TabIndex = 32
        Me.Button5.Text = "Fermer"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'rbMono
        '
        Me.rbMono.AutoSize = True
        Me.rbMono.Location = New System.Drawing.Point(3, 0)
        Me.rbMono.Name = "rbMono"
        Me.rbMono.Size = New System.Drawing.Size(52, 17)
        Me.rbMono.TabIndex = 23
        Me.rbMono.Text = "Mono"
        Me.rbMono.UseVisualStyleBackColor = True
        '
        'Frm_Diffusion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 482)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgv_encodeurs)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(607, 455)
        Me.Name = "Frm_Diffusion"
        Me.Text = "Diffusion sur Internet"
        CType(Me.dgv_encodeurs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.nud_ardelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgv_encodeurs As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAdresse As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rb_icecast As System.Windows.Forms.RadioButton
    Friend WithEvents rb_shoutcast As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents cb_IsPublic As System.Windows.Forms.CheckBox
    Friend WithEvents txtMDP As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtGenre As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtWeb As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAIM As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtICQ As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtIRC As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Private WithEvents txtTitleFormat1 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents nud_ardelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cb_AutoReconnect As System.Windows.Forms.CheckBox
    Friend WithEvents cb_debit As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cb_format As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents txtMount As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents txtTitleFormat2 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cbFreq As System.Windows.Forms.ComboBox
    Friend WithEvents Enc_Statut As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Enc_ServType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_ServAdresse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_ServPort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_ServPass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_ServMount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_ServNom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_ServGenre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_ServWeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_ServIsPublic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_IRC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_ICQ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_AIM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_Format As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_Bitrate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_Autoreconnect As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_AutoreconnectDelay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_TitleFormat1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_TitleFormat2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_Freq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enc_Mode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rbStereo As System.Windows.Forms.RadioButton
    Friend WithEvents rbMono As System.Windows.Forms.RadioButton
End Class
