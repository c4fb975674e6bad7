Partial Class Main_Frm
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Frm))
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.HelpY2_Mnu = New System.Windows.Forms.PictureBox()
        Me.Option2_Btn = New System.Windows.Forms.PictureBox()
        Me.ModAdminY2_Mnu = New System.Windows.Forms.PictureBox()
        Me.Cleaner2_Btn = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.HelpY_Mnu = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ModAdminY_Mnu = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Option_Btn = New System.Windows.Forms.PictureBox()
        Me.Cleaner_Btn = New System.Windows.Forms.PictureBox()
        Me.Serial_Lst = New System.Windows.Forms.ListBox()
        Me.Panel_Btn = New System.Windows.Forms.Panel()
        Me.Pic1_delEdgeH = New System.Windows.Forms.PictureBox()
        Me.Pic2_delEdgeH = New System.Windows.Forms.PictureBox()
        Me.Pic1_delChromeH = New System.Windows.Forms.PictureBox()
        Me.Pic2_delChromeH = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Pic1_EdgeHistory = New System.Windows.Forms.PictureBox()
        Me.Pic2_EdgeHistory = New System.Windows.Forms.PictureBox()
        Me.Pic1_ChromeHistory = New System.Windows.Forms.PictureBox()
        Me.Pic2_ChromeHistory = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.FilesSuppress_Lst = New System.Windows.Forms.ListBox()
        Me.DirectorySuppress_Lst = New System.Windows.Forms.ListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Timeexec_Lbl = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NbrFileSuppress_Lbl = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NbrFileSuppNone_Lbl = New System.Windows.Forms.Label()
        Me.NbrDirSuppress_Lbl = New System.Windows.Forms.Label()
        Me.NbrDirSuppNone_Lbl = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Pic1_CleanDir = New System.Windows.Forms.PictureBox()
        Me.Pic1_CleanDisk = New System.Windows.Forms.PictureBox()
        Me.Pic2_CleanDir = New System.Windows.Forms.PictureBox()
        Me.Pic2_CleanDisk = New System.Windows.Forms.PictureBox()
        Me.Pic1_Analyser = New System.Windows.Forms.PictureBox()
        Me.Pic2_Analyser = New System.Windows.Forms.PictureBox()
        Me.Panel_Selectrep = New System.Windows.Forms.Panel()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Aucunsystem_Lbl = New System.Windows.Forms.Label()
        Me.Toutsystem_Lbl = New System.Windows.Forms.Label()
        Me.Aucuninternet_Lbl = New System.Windows.Forms.Label()
        Me.Toutinternet_Lbl = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ProfilEdge_Lbl = New System.Windows.Forms.Label()
        Me.ProfilChrome_Lbl = New System.Windows.Forms.Label()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel_Admin = New System.Windows.Forms.Panel()
        Me.ToolsInfosY_Mnu = New System.Windows.Forms.Button()
        Me.ToolsRegY_Mnu = New System.Windows.Forms.Button()
        Me.ToolsServicesY_Mnu = New System.Windows.Forms.Button()
        Me.ToolsCmdY_Mnu = New System.Windows.Forms.Button()
        Me.ToolsDevicesY_Mnu = New System.Windows.Forms.Button()
        Me.ToolsMonitorY_Mnu = New System.Windows.Forms.Button()
        Me.ToolsAnalyseurY_Mnu = New System.Windows.Forms.Button()
        Me.ToolsObservateurY_Mnu = New System.Windows.Forms.Button()
        Me.ToolsTacheY_Mnu = New System.Windows.Forms.Button()
        Me.ToolsTaskY_Mnu = New System.Windows.Forms.Button()
        Me.AdminModY_Mnu = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SizeLabel15Alt = New System.Windows.Forms.Label()
        Me.SizeLabel15 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.SizeLabel14Alt = New System.Windows.Forms.Label()
        Me.SizeLabel14 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.SizeLabel13Alt = New System.Windows.Forms.Label()
        Me.SizeLabel13 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.SizeLabel12Alt = New System.Windows.Forms.Label()
        Me.SizeLabel12 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.SizeLabel10Alt = New System.Windows.Forms.Label()
        Me.SizeLabel11Alt = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.SizeLabel10 = New System.Windows.Forms.Label()
        Me.SizeLabel11 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SizeLabel9Alt = New System.Windows.Forms.Label()
        Me.SizeLabel9 = New System.Windows.Forms.Label()
        Me.SizeLabel8Alt = New System.Windows.Forms.Label()
        Me.SizeLabel8 = New System.Windows.Forms.Label()
        Me.SizeLabel7Alt = New System.Windows.Forms.Label()
        Me.SizeLabel7 = New System.Windows.Forms.Label()
        Me.SizeLabel6Alt = New System.Windows.Forms.Label()
        Me.SizeLabel6 = New System.Windows.Forms.Label()
        Me.SizeLabel5Alt = New System.Windows.Forms.Label()
        Me.SizeLabel5 = New System.Windows.Forms.Label()
        Me.SizeLabel4Alt = New System.Windows.Forms.Label()
        Me.SizeLabel4 = New System.Windows.Forms.Label()
        Me.SizeLabel3Alt = New System.Windows.Forms.Label()
        Me.SizeLabel3 = New System.Windows.Forms.Label()
        Me.SizeLabel2Alt = New System.Windows.Forms.Label()
        Me.SizeLabel2 = New System.Windows.Forms.Label()
        Me.SizeLabel1Alt = New System.Windows.Forms.Label()
        Me.SizeLabel1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel_Help = New System.Windows.Forms.Panel()
        Me.KeySoftSend_Txt = New System.Windows.Forms.TextBox()
        Me.AboutY_Mnu = New System.Windows.Forms.Button()
        Me.VerifyUpdateY_Mnu = New System.Windows.Forms.Button()
        Me.SaveKeyY_Mnu = New System.Windows.Forms.Button()
        Me.ActiveFullVersionY_Mnu = New System.Windows.Forms.Button()
        Me.BuyFullVersionY_Mnu = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Processortype_Lbl = New System.Windows.Forms.Label()
        Me.Ram_Lbl = New System.Windows.Forms.Label()
        Me.Processor_Lbl = New System.Windows.Forms.Label()
        Me.OSplateform_Lbl = New System.Windows.Forms.Label()
        Me.OSversion_Lbl = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.NbreCtnsupress_Lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SizeTotalSupress_Lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Conf_Lst = New System.Windows.Forms.ListBox()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.HelpY2_Mnu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option2_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModAdminY2_Mnu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cleaner2_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpY_Mnu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModAdminY_Mnu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cleaner_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Btn.SuspendLayout()
        CType(Me.Pic1_delEdgeH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2_delEdgeH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1_delChromeH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2_delChromeH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1_EdgeHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2_EdgeHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1_ChromeHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2_ChromeHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1_CleanDir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1_CleanDisk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2_CleanDir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2_CleanDisk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1_Analyser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2_Analyser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Selectrep.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Admin.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_Help.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(52, 118)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(147, 20)
        Me.CheckBox1.TabIndex = 7
        Me.CheckBox1.Text = "Dossier Temporaire"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Location = New System.Drawing.Point(52, 142)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(119, 20)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "Dossier Récent"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3.Location = New System.Drawing.Point(284, 118)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(205, 20)
        Me.CheckBox3.TabIndex = 9
        Me.CheckBox3.Text = "Dossier Temporaire Windows"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4.Location = New System.Drawing.Point(284, 142)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(125, 20)
        Me.CheckBox4.TabIndex = 10
        Me.CheckBox4.Text = "Dossier Prefetch"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(529, 18)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Sélection Répertoires à nettoyer"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.Black
        Me.CheckBox5.Location = New System.Drawing.Point(52, 265)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(163, 20)
        Me.CheckBox5.TabIndex = 13
        Me.CheckBox5.Text = "Dossier cache Chrome"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(326, 156)
        Me.Label4.MinimumSize = New System.Drawing.Size(165, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(165, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Nettoyer les répertoires"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(37, 156)
        Me.Label5.MinimumSize = New System.Drawing.Size(180, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 16)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Outil nettoyage de Disque"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 62)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SplitContainer1.Panel1.Controls.Add(Me.HelpY2_Mnu)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Option2_Btn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ModAdminY2_Mnu)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Cleaner2_Btn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label27)
        Me.SplitContainer1.Panel1.Controls.Add(Me.HelpY_Mnu)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label26)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ModAdminY_Mnu)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label24)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label23)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Option_Btn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Cleaner_Btn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Serial_Lst)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel_Btn)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel_Selectrep)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel_Admin)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel_Help)
        Me.SplitContainer1.Size = New System.Drawing.Size(904, 467)
        Me.SplitContainer1.SplitterDistance = 117
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 28
        '
        'HelpY2_Mnu
        '
        Me.HelpY2_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpY2_Mnu.Image = My.Resources.Resources.Button0help
        Me.HelpY2_Mnu.Location = New System.Drawing.Point(25, 359)
        Me.HelpY2_Mnu.Name = "HelpY2_Mnu"
        Me.HelpY2_Mnu.Size = New System.Drawing.Size(64, 64)
        Me.HelpY2_Mnu.TabIndex = 44
        Me.HelpY2_Mnu.TabStop = False
        '
        'Option2_Btn
        '
        Me.Option2_Btn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Option2_Btn.Image = My.Resources.Resources.Button0option
        Me.Option2_Btn.Location = New System.Drawing.Point(25, 246)
        Me.Option2_Btn.Name = "Option2_Btn"
        Me.Option2_Btn.Size = New System.Drawing.Size(64, 64)
        Me.Option2_Btn.TabIndex = 43
        Me.Option2_Btn.TabStop = False
        '
        'ModAdminY2_Mnu
        '
        Me.ModAdminY2_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ModAdminY2_Mnu.Image = My.Resources.Resources.Button0admin
        Me.ModAdminY2_Mnu.Location = New System.Drawing.Point(25, 130)
        Me.ModAdminY2_Mnu.Name = "ModAdminY2_Mnu"
        Me.ModAdminY2_Mnu.Size = New System.Drawing.Size(64, 64)
        Me.ModAdminY2_Mnu.TabIndex = 42
        Me.ModAdminY2_Mnu.TabStop = False
        '
        'Cleaner2_Btn
        '
        Me.Cleaner2_Btn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cleaner2_Btn.Image = My.Resources.Resources.Button0clean
        Me.Cleaner2_Btn.Location = New System.Drawing.Point(25, 17)
        Me.Cleaner2_Btn.Name = "Cleaner2_Btn"
        Me.Cleaner2_Btn.Size = New System.Drawing.Size(64, 64)
        Me.Cleaner2_Btn.TabIndex = 41
        Me.Cleaner2_Btn.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(39, 429)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 16)
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "Aide"
        '
        'HelpY_Mnu
        '
        Me.HelpY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpY_Mnu.Image = My.Resources.Resources.Button1help
        Me.HelpY_Mnu.Location = New System.Drawing.Point(25, 360)
        Me.HelpY_Mnu.Name = "HelpY_Mnu"
        Me.HelpY_Mnu.Size = New System.Drawing.Size(64, 64)
        Me.HelpY_Mnu.TabIndex = 39
        Me.HelpY_Mnu.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(14, 200)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(86, 16)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "Mode Admin"
        '
        'ModAdminY_Mnu
        '
        Me.ModAdminY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ModAdminY_Mnu.Image = My.Resources.Resources.Button1admin
        Me.ModAdminY_Mnu.Location = New System.Drawing.Point(25, 131)
        Me.ModAdminY_Mnu.Name = "ModAdminY_Mnu"
        Me.ModAdminY_Mnu.Size = New System.Drawing.Size(64, 64)
        Me.ModAdminY_Mnu.TabIndex = 37
        Me.ModAdminY_Mnu.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(28, 316)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 16)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "Options"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(23, 85)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 16)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "Nettoyer"
        '
        'Option_Btn
        '
        Me.Option_Btn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Option_Btn.Image = My.Resources.Resources.Button1option
        Me.Option_Btn.Location = New System.Drawing.Point(25, 247)
        Me.Option_Btn.Name = "Option_Btn"
        Me.Option_Btn.Size = New System.Drawing.Size(64, 64)
        Me.Option_Btn.TabIndex = 35
        Me.Option_Btn.TabStop = False
        '
        'Cleaner_Btn
        '
        Me.Cleaner_Btn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cleaner_Btn.Image = My.Resources.Resources.Button1clean
        Me.Cleaner_Btn.Location = New System.Drawing.Point(25, 18)
        Me.Cleaner_Btn.Name = "Cleaner_Btn"
        Me.Cleaner_Btn.Size = New System.Drawing.Size(64, 64)
        Me.Cleaner_Btn.TabIndex = 34
        Me.Cleaner_Btn.TabStop = False
        '
        'Serial_Lst
        '
        Me.Serial_Lst.FormattingEnabled = True
        Me.Serial_Lst.Location = New System.Drawing.Point(3, 451)
        Me.Serial_Lst.Name = "Serial_Lst"
        Me.Serial_Lst.Size = New System.Drawing.Size(10, 17)
        Me.Serial_Lst.TabIndex = 31
        Me.Serial_Lst.Visible = False
        '
        'Panel_Btn
        '
        Me.Panel_Btn.Controls.Add(Me.Conf_Lst)
        Me.Panel_Btn.Controls.Add(Me.Pic1_delEdgeH)
        Me.Panel_Btn.Controls.Add(Me.Pic2_delEdgeH)
        Me.Panel_Btn.Controls.Add(Me.Pic1_delChromeH)
        Me.Panel_Btn.Controls.Add(Me.Pic2_delChromeH)
        Me.Panel_Btn.Controls.Add(Me.Label32)
        Me.Panel_Btn.Controls.Add(Me.Label31)
        Me.Panel_Btn.Controls.Add(Me.Pic1_EdgeHistory)
        Me.Panel_Btn.Controls.Add(Me.Pic2_EdgeHistory)
        Me.Panel_Btn.Controls.Add(Me.Pic1_ChromeHistory)
        Me.Panel_Btn.Controls.Add(Me.Pic2_ChromeHistory)
        Me.Panel_Btn.Controls.Add(Me.Label30)
        Me.Panel_Btn.Controls.Add(Me.FilesSuppress_Lst)
        Me.Panel_Btn.Controls.Add(Me.DirectorySuppress_Lst)
        Me.Panel_Btn.Controls.Add(Me.Label8)
        Me.Panel_Btn.Controls.Add(Me.Timeexec_Lbl)
        Me.Panel_Btn.Controls.Add(Me.Label10)
        Me.Panel_Btn.Controls.Add(Me.Label20)
        Me.Panel_Btn.Controls.Add(Me.Label6)
        Me.Panel_Btn.Controls.Add(Me.NbrFileSuppress_Lbl)
        Me.Panel_Btn.Controls.Add(Me.Label7)
        Me.Panel_Btn.Controls.Add(Me.Label1)
        Me.Panel_Btn.Controls.Add(Me.NbrFileSuppNone_Lbl)
        Me.Panel_Btn.Controls.Add(Me.NbrDirSuppress_Lbl)
        Me.Panel_Btn.Controls.Add(Me.NbrDirSuppNone_Lbl)
        Me.Panel_Btn.Controls.Add(Me.Label2)
        Me.Panel_Btn.Controls.Add(Me.Label4)
        Me.Panel_Btn.Controls.Add(Me.Label5)
        Me.Panel_Btn.Controls.Add(Me.Pic1_CleanDir)
        Me.Panel_Btn.Controls.Add(Me.Pic1_CleanDisk)
        Me.Panel_Btn.Controls.Add(Me.Pic2_CleanDir)
        Me.Panel_Btn.Controls.Add(Me.Pic2_CleanDisk)
        Me.Panel_Btn.Controls.Add(Me.Pic1_Analyser)
        Me.Panel_Btn.Controls.Add(Me.Pic2_Analyser)
        Me.Panel_Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Btn.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Btn.Name = "Panel_Btn"
        Me.Panel_Btn.Size = New System.Drawing.Size(533, 467)
        Me.Panel_Btn.TabIndex = 31
        '
        'Pic1_delEdgeH
        '
        Me.Pic1_delEdgeH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1_delEdgeH.Image = My.Resources.Resources.Trash_1
        Me.Pic1_delEdgeH.Location = New System.Drawing.Point(474, 218)
        Me.Pic1_delEdgeH.Name = "Pic1_delEdgeH"
        Me.Pic1_delEdgeH.Size = New System.Drawing.Size(20, 20)
        Me.Pic1_delEdgeH.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic1_delEdgeH.TabIndex = 60
        Me.Pic1_delEdgeH.TabStop = False
        '
        'Pic2_delEdgeH
        '
        Me.Pic2_delEdgeH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic2_delEdgeH.Image = My.Resources.Resources.Trash_2
        Me.Pic2_delEdgeH.Location = New System.Drawing.Point(474, 218)
        Me.Pic2_delEdgeH.Name = "Pic2_delEdgeH"
        Me.Pic2_delEdgeH.Size = New System.Drawing.Size(20, 20)
        Me.Pic2_delEdgeH.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2_delEdgeH.TabIndex = 59
        Me.Pic2_delEdgeH.TabStop = False
        '
        'Pic1_delChromeH
        '
        Me.Pic1_delChromeH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1_delChromeH.Image = My.Resources.Resources.Trash_1
        Me.Pic1_delChromeH.Location = New System.Drawing.Point(197, 218)
        Me.Pic1_delChromeH.Name = "Pic1_delChromeH"
        Me.Pic1_delChromeH.Size = New System.Drawing.Size(20, 20)
        Me.Pic1_delChromeH.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic1_delChromeH.TabIndex = 58
        Me.Pic1_delChromeH.TabStop = False
        '
        'Pic2_delChromeH
        '
        Me.Pic2_delChromeH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic2_delChromeH.Image = My.Resources.Resources.Trash_2
        Me.Pic2_delChromeH.Location = New System.Drawing.Point(197, 218)
        Me.Pic2_delChromeH.Name = "Pic2_delChromeH"
        Me.Pic2_delChromeH.Size = New System.Drawing.Size(20, 20)
        Me.Pic2_delChromeH.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2_delChromeH.TabIndex = 57
        Me.Pic2_delChromeH.TabStop = False
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(310, 219)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(98, 16)
        Me.Label32.TabIndex = 56
        Me.Label32.Text = "Edge Data"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(31, 219)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(98, 16)
        Me.Label31.TabIndex = 55
        Me.Label31.Text = "Chrome Data"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic1_EdgeHistory
        '
        Me.Pic1_EdgeHistory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1_EdgeHistory.Image = My.Resources.Resources.edge_1
        Me.Pic1_EdgeHistory.Location = New System.Drawing.Point(411, 198)
        Me.Pic1_EdgeHistory.Name = "Pic1_EdgeHistory"
        Me.Pic1_EdgeHistory.Size = New System.Drawing.Size(60, 60)
        Me.Pic1_EdgeHistory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic1_EdgeHistory.TabIndex = 54
        Me.Pic1_EdgeHistory.TabStop = False
        '
        'Pic2_EdgeHistory
        '
        Me.Pic2_EdgeHistory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic2_EdgeHistory.Image = My.Resources.Resources.edge_2
        Me.Pic2_EdgeHistory.Location = New System.Drawing.Point(411, 198)
        Me.Pic2_EdgeHistory.Name = "Pic2_EdgeHistory"
        Me.Pic2_EdgeHistory.Size = New System.Drawing.Size(60, 60)
        Me.Pic2_EdgeHistory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2_EdgeHistory.TabIndex = 53
        Me.Pic2_EdgeHistory.TabStop = False
        '
        'Pic1_ChromeHistory
        '
        Me.Pic1_ChromeHistory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1_ChromeHistory.Image = My.Resources.Resources.chrome_1
        Me.Pic1_ChromeHistory.Location = New System.Drawing.Point(134, 198)
        Me.Pic1_ChromeHistory.Name = "Pic1_ChromeHistory"
        Me.Pic1_ChromeHistory.Size = New System.Drawing.Size(60, 60)
        Me.Pic1_ChromeHistory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic1_ChromeHistory.TabIndex = 52
        Me.Pic1_ChromeHistory.TabStop = False
        '
        'Pic2_ChromeHistory
        '
        Me.Pic2_ChromeHistory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic2_ChromeHistory.Image = My.Resources.Resources.chrome_2
        Me.Pic2_ChromeHistory.Location = New System.Drawing.Point(134, 198)
        Me.Pic2_ChromeHistory.Name = "Pic2_ChromeHistory"
        Me.Pic2_ChromeHistory.Size = New System.Drawing.Size(60, 60)
        Me.Pic2_ChromeHistory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2_ChromeHistory.TabIndex = 51
        Me.Pic2_ChromeHistory.TabStop = False
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(221, 113)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(98, 16)
        Me.Label30.TabIndex = 48
        Me.Label30.Text = "Analyser"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FilesSuppress_Lst
        '
        Me.FilesSuppress_Lst.BackColor = System.Drawing.Color.AliceBlue
        Me.FilesSuppress_Lst.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilesSuppress_Lst.ForeColor = System.Drawing.Color.Gray
        Me.FilesSuppress_Lst.FormattingEnabled = True
        Me.FilesSuppress_Lst.Location = New System.Drawing.Point(497, 405)
        Me.FilesSuppress_Lst.Name = "FilesSuppress_Lst"
        Me.FilesSuppress_Lst.Size = New System.Drawing.Size(32, 26)
        Me.FilesSuppress_Lst.TabIndex = 47
        Me.FilesSuppress_Lst.Visible = False
        '
        'DirectorySuppress_Lst
        '
        Me.DirectorySuppress_Lst.BackColor = System.Drawing.Color.AliceBlue
        Me.DirectorySuppress_Lst.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DirectorySuppress_Lst.ForeColor = System.Drawing.Color.Gray
        Me.DirectorySuppress_Lst.FormattingEnabled = True
        Me.DirectorySuppress_Lst.Location = New System.Drawing.Point(500, 435)
        Me.DirectorySuppress_Lst.Name = "DirectorySuppress_Lst"
        Me.DirectorySuppress_Lst.Size = New System.Drawing.Size(29, 26)
        Me.DirectorySuppress_Lst.TabIndex = 46
        Me.DirectorySuppress_Lst.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.AliceBlue
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label8.Location = New System.Drawing.Point(15, 284)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(264, 16)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Fichiers et repertoires supprimés"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timeexec_Lbl
        '
        Me.Timeexec_Lbl.BackColor = System.Drawing.Color.AliceBlue
        Me.Timeexec_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timeexec_Lbl.Location = New System.Drawing.Point(266, 422)
        Me.Timeexec_Lbl.Name = "Timeexec_Lbl"
        Me.Timeexec_Lbl.Size = New System.Drawing.Size(126, 27)
        Me.Timeexec_Lbl.TabIndex = 41
        Me.Timeexec_Lbl.Text = "0"
        Me.Timeexec_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.AliceBlue
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(15, 353)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(261, 16)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Fichiers et repertoires restants"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.AliceBlue
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(15, 422)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(261, 16)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "Nettoyage terminé en"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.AliceBlue
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(266, 353)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 16)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Fichiers"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NbrFileSuppress_Lbl
        '
        Me.NbrFileSuppress_Lbl.BackColor = System.Drawing.Color.AliceBlue
        Me.NbrFileSuppress_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NbrFileSuppress_Lbl.ForeColor = System.Drawing.Color.Black
        Me.NbrFileSuppress_Lbl.Location = New System.Drawing.Point(266, 304)
        Me.NbrFileSuppress_Lbl.Name = "NbrFileSuppress_Lbl"
        Me.NbrFileSuppress_Lbl.Size = New System.Drawing.Size(126, 27)
        Me.NbrFileSuppress_Lbl.TabIndex = 31
        Me.NbrFileSuppress_Lbl.Text = "0"
        Me.NbrFileSuppress_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.AliceBlue
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(393, 353)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(126, 16)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Répertoires"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.AliceBlue
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(393, 284)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 16)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Répertoires"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NbrFileSuppNone_Lbl
        '
        Me.NbrFileSuppNone_Lbl.BackColor = System.Drawing.Color.AliceBlue
        Me.NbrFileSuppNone_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NbrFileSuppNone_Lbl.ForeColor = System.Drawing.Color.Black
        Me.NbrFileSuppNone_Lbl.Location = New System.Drawing.Point(266, 373)
        Me.NbrFileSuppNone_Lbl.Name = "NbrFileSuppNone_Lbl"
        Me.NbrFileSuppNone_Lbl.Size = New System.Drawing.Size(126, 27)
        Me.NbrFileSuppNone_Lbl.TabIndex = 35
        Me.NbrFileSuppNone_Lbl.Text = "0"
        Me.NbrFileSuppNone_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NbrDirSuppress_Lbl
        '
        Me.NbrDirSuppress_Lbl.BackColor = System.Drawing.Color.AliceBlue
        Me.NbrDirSuppress_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NbrDirSuppress_Lbl.ForeColor = System.Drawing.Color.Black
        Me.NbrDirSuppress_Lbl.Location = New System.Drawing.Point(393, 304)
        Me.NbrDirSuppress_Lbl.Name = "NbrDirSuppress_Lbl"
        Me.NbrDirSuppress_Lbl.Size = New System.Drawing.Size(126, 27)
        Me.NbrDirSuppress_Lbl.TabIndex = 32
        Me.NbrDirSuppress_Lbl.Text = "0"
        Me.NbrDirSuppress_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NbrDirSuppNone_Lbl
        '
        Me.NbrDirSuppNone_Lbl.BackColor = System.Drawing.Color.AliceBlue
        Me.NbrDirSuppNone_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NbrDirSuppNone_Lbl.ForeColor = System.Drawing.Color.Black
        Me.NbrDirSuppNone_Lbl.Location = New System.Drawing.Point(393, 373)
        Me.NbrDirSuppNone_Lbl.Name = "NbrDirSuppNone_Lbl"
        Me.NbrDirSuppNone_Lbl.Size = New System.Drawing.Size(126, 27)
        Me.NbrDirSuppNone_Lbl.TabIndex = 36
        Me.NbrDirSuppNone_Lbl.Text = "0"
        Me.NbrDirSuppNone_Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.AliceBlue
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(266, 284)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 16)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Fichiers"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic1_CleanDir
        '
        Me.Pic1_CleanDir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1_CleanDir.Image = My.Resources.Resources.Carre0cleanning
        Me.Pic1_CleanDir.Location = New System.Drawing.Point(344, 16)
        Me.Pic1_CleanDir.Name = "Pic1_CleanDir"
        Me.Pic1_CleanDir.Size = New System.Drawing.Size(130, 130)
        Me.Pic1_CleanDir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic1_CleanDir.TabIndex = 15
        Me.Pic1_CleanDir.TabStop = False
        '
        'Pic1_CleanDisk
        '
        Me.Pic1_CleanDisk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1_CleanDisk.Image = My.Resources.Resources.Carre0disk
        Me.Pic1_CleanDisk.Location = New System.Drawing.Point(64, 16)
        Me.Pic1_CleanDisk.Name = "Pic1_CleanDisk"
        Me.Pic1_CleanDisk.Size = New System.Drawing.Size(130, 130)
        Me.Pic1_CleanDisk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic1_CleanDisk.TabIndex = 18
        Me.Pic1_CleanDisk.TabStop = False
        '
        'Pic2_CleanDir
        '
        Me.Pic2_CleanDir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic2_CleanDir.Image = My.Resources.Resources.Carre1cleanning
        Me.Pic2_CleanDir.Location = New System.Drawing.Point(344, 17)
        Me.Pic2_CleanDir.Name = "Pic2_CleanDir"
        Me.Pic2_CleanDir.Size = New System.Drawing.Size(130, 130)
        Me.Pic2_CleanDir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2_CleanDir.TabIndex = 16
        Me.Pic2_CleanDir.TabStop = False
        Me.Pic2_CleanDir.Visible = False
        '
        'Pic2_CleanDisk
        '
        Me.Pic2_CleanDisk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic2_CleanDisk.Image = My.Resources.Resources.Carre1disk
        Me.Pic2_CleanDisk.Location = New System.Drawing.Point(64, 17)
        Me.Pic2_CleanDisk.Name = "Pic2_CleanDisk"
        Me.Pic2_CleanDisk.Size = New System.Drawing.Size(130, 130)
        Me.Pic2_CleanDisk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2_CleanDisk.TabIndex = 19
        Me.Pic2_CleanDisk.TabStop = False
        Me.Pic2_CleanDisk.Visible = False
        '
        'Pic1_Analyser
        '
        Me.Pic1_Analyser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1_Analyser.Image = My.Resources.Resources.Carre0analyse
        Me.Pic1_Analyser.Location = New System.Drawing.Point(235, 34)
        Me.Pic1_Analyser.Name = "Pic1_Analyser"
        Me.Pic1_Analyser.Size = New System.Drawing.Size(70, 70)
        Me.Pic1_Analyser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic1_Analyser.TabIndex = 49
        Me.Pic1_Analyser.TabStop = False
        '
        'Pic2_Analyser
        '
        Me.Pic2_Analyser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic2_Analyser.Image = My.Resources.Resources.Carre1analyse
        Me.Pic2_Analyser.Location = New System.Drawing.Point(235, 35)
        Me.Pic2_Analyser.Name = "Pic2_Analyser"
        Me.Pic2_Analyser.Size = New System.Drawing.Size(70, 70)
        Me.Pic2_Analyser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2_Analyser.TabIndex = 50
        Me.Pic2_Analyser.TabStop = False
        '
        'Panel_Selectrep
        '
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox15)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox14)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox12)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox13)
        Me.Panel_Selectrep.Controls.Add(Me.Label36)
        Me.Panel_Selectrep.Controls.Add(Me.Label35)
        Me.Panel_Selectrep.Controls.Add(Me.Aucunsystem_Lbl)
        Me.Panel_Selectrep.Controls.Add(Me.Toutsystem_Lbl)
        Me.Panel_Selectrep.Controls.Add(Me.Aucuninternet_Lbl)
        Me.Panel_Selectrep.Controls.Add(Me.Toutinternet_Lbl)
        Me.Panel_Selectrep.Controls.Add(Me.Label29)
        Me.Panel_Selectrep.Controls.Add(Me.Label28)
        Me.Panel_Selectrep.Controls.Add(Me.ProfilEdge_Lbl)
        Me.Panel_Selectrep.Controls.Add(Me.ProfilChrome_Lbl)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox10)
        Me.Panel_Selectrep.Controls.Add(Me.Label3)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox11)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox5)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox9)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox4)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox3)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox8)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox2)
        Me.Panel_Selectrep.Controls.Add(Me.Label11)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox1)
        Me.Panel_Selectrep.Controls.Add(Me.PictureBox2)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox6)
        Me.Panel_Selectrep.Controls.Add(Me.Label9)
        Me.Panel_Selectrep.Controls.Add(Me.CheckBox7)
        Me.Panel_Selectrep.Controls.Add(Me.PictureBox1)
        Me.Panel_Selectrep.Location = New System.Drawing.Point(20, 315)
        Me.Panel_Selectrep.Name = "Panel_Selectrep"
        Me.Panel_Selectrep.Size = New System.Drawing.Size(485, 117)
        Me.Panel_Selectrep.TabIndex = 33
        Me.Panel_Selectrep.Visible = False
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Enabled = False
        Me.CheckBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.ForeColor = System.Drawing.Color.Black
        Me.CheckBox15.Location = New System.Drawing.Point(52, 382)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(179, 20)
        Me.CheckBox15.TabIndex = 48
        Me.CheckBox15.Text = "IndexedDB Edge Chrome"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Enabled = False
        Me.CheckBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.ForeColor = System.Drawing.Color.Black
        Me.CheckBox14.Location = New System.Drawing.Point(284, 353)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(143, 20)
        Me.CheckBox14.TabIndex = 47
        Me.CheckBox14.Text = "IndexedDB Chrome"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.ForeColor = System.Drawing.Color.Black
        Me.CheckBox12.Location = New System.Drawing.Point(52, 166)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(145, 20)
        Me.CheckBox12.TabIndex = 46
        Me.CheckBox12.Text = "Windows Historique"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.ForeColor = System.Drawing.Color.Black
        Me.CheckBox13.Location = New System.Drawing.Point(284, 166)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(152, 20)
        Me.CheckBox13.TabIndex = 45
        Me.CheckBox13.Text = "Windows WebCache"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(206, 71)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(13, 16)
        Me.Label36.TabIndex = 44
        Me.Label36.Text = "/"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(208, 218)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 16)
        Me.Label35.TabIndex = 43
        Me.Label35.Text = "/"
        '
        'Aucunsystem_Lbl
        '
        Me.Aucunsystem_Lbl.AutoSize = True
        Me.Aucunsystem_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Aucunsystem_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aucunsystem_Lbl.ForeColor = System.Drawing.Color.Blue
        Me.Aucunsystem_Lbl.Location = New System.Drawing.Point(219, 71)
        Me.Aucunsystem_Lbl.Name = "Aucunsystem_Lbl"
        Me.Aucunsystem_Lbl.Size = New System.Drawing.Size(48, 16)
        Me.Aucunsystem_Lbl.TabIndex = 42
        Me.Aucunsystem_Lbl.Text = "Aucun"
        '
        'Toutsystem_Lbl
        '
        Me.Toutsystem_Lbl.AutoSize = True
        Me.Toutsystem_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toutsystem_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toutsystem_Lbl.ForeColor = System.Drawing.Color.Green
        Me.Toutsystem_Lbl.Location = New System.Drawing.Point(170, 71)
        Me.Toutsystem_Lbl.Name = "Toutsystem_Lbl"
        Me.Toutsystem_Lbl.Size = New System.Drawing.Size(37, 16)
        Me.Toutsystem_Lbl.TabIndex = 41
        Me.Toutsystem_Lbl.Text = "Tout"
        '
        'Aucuninternet_Lbl
        '
        Me.Aucuninternet_Lbl.AutoSize = True
        Me.Aucuninternet_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Aucuninternet_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aucuninternet_Lbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Aucuninternet_Lbl.Location = New System.Drawing.Point(219, 218)
        Me.Aucuninternet_Lbl.Name = "Aucuninternet_Lbl"
        Me.Aucuninternet_Lbl.Size = New System.Drawing.Size(48, 16)
        Me.Aucuninternet_Lbl.TabIndex = 40
        Me.Aucuninternet_Lbl.Text = "Aucun"
        '
        'Toutinternet_Lbl
        '
        Me.Toutinternet_Lbl.AutoSize = True
        Me.Toutinternet_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toutinternet_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toutinternet_Lbl.ForeColor = System.Drawing.Color.Green
        Me.Toutinternet_Lbl.Location = New System.Drawing.Point(170, 218)
        Me.Toutinternet_Lbl.Name = "Toutinternet_Lbl"
        Me.Toutinternet_Lbl.Size = New System.Drawing.Size(37, 16)
        Me.Toutinternet_Lbl.TabIndex = 39
        Me.Toutinternet_Lbl.Text = "Tout"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(281, 426)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(136, 16)
        Me.Label29.TabIndex = 38
        Me.Label29.Text = "Profil Edge Chrome:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(49, 426)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(148, 16)
        Me.Label28.TabIndex = 37
        Me.Label28.Text = "Profil Google Chrome:"
        '
        'ProfilEdge_Lbl
        '
        Me.ProfilEdge_Lbl.AutoSize = True
        Me.ProfilEdge_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfilEdge_Lbl.Location = New System.Drawing.Point(419, 426)
        Me.ProfilEdge_Lbl.Name = "ProfilEdge_Lbl"
        Me.ProfilEdge_Lbl.Size = New System.Drawing.Size(15, 16)
        Me.ProfilEdge_Lbl.TabIndex = 36
        Me.ProfilEdge_Lbl.Text = "0"
        '
        'ProfilChrome_Lbl
        '
        Me.ProfilChrome_Lbl.AutoSize = True
        Me.ProfilChrome_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfilChrome_Lbl.Location = New System.Drawing.Point(199, 426)
        Me.ProfilChrome_Lbl.Name = "ProfilChrome_Lbl"
        Me.ProfilChrome_Lbl.Size = New System.Drawing.Size(15, 16)
        Me.ProfilChrome_Lbl.TabIndex = 35
        Me.ProfilChrome_Lbl.Text = "0"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Enabled = False
        Me.CheckBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.ForeColor = System.Drawing.Color.Black
        Me.CheckBox10.Location = New System.Drawing.Point(284, 294)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(185, 20)
        Me.CheckBox10.TabIndex = 34
        Me.CheckBox10.Text = "Code cache Edge Chrome"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Enabled = False
        Me.CheckBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.ForeColor = System.Drawing.Color.Black
        Me.CheckBox11.Location = New System.Drawing.Point(284, 265)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(199, 20)
        Me.CheckBox11.TabIndex = 33
        Me.CheckBox11.Text = "Dossier cache Edge Chrome"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Enabled = False
        Me.CheckBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.ForeColor = System.Drawing.Color.Black
        Me.CheckBox9.Location = New System.Drawing.Point(52, 294)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(149, 20)
        Me.CheckBox9.TabIndex = 32
        Me.CheckBox9.Text = "Code cache Chrome"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Enabled = False
        Me.CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.ForeColor = System.Drawing.Color.Black
        Me.CheckBox8.Location = New System.Drawing.Point(52, 353)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(156, 20)
        Me.CheckBox8.TabIndex = 30
        Me.CheckBox8.Text = "Dossier cache Firefox"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(99, 218)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 14)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Internet"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(42, 200)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 29
        Me.PictureBox2.TabStop = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6.Location = New System.Drawing.Point(52, 324)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(169, 20)
        Me.CheckBox6.TabIndex = 14
        Me.CheckBox6.Text = "Dossier cache IExplorer"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(99, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 14)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Système"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Enabled = False
        Me.CheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.ForeColor = System.Drawing.Color.Black
        Me.CheckBox7.Location = New System.Drawing.Point(284, 324)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(149, 20)
        Me.CheckBox7.TabIndex = 15
        Me.CheckBox7.Text = "Dossier cache Edge"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(42, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'Panel_Admin
        '
        Me.Panel_Admin.Controls.Add(Me.ToolsInfosY_Mnu)
        Me.Panel_Admin.Controls.Add(Me.ToolsRegY_Mnu)
        Me.Panel_Admin.Controls.Add(Me.ToolsServicesY_Mnu)
        Me.Panel_Admin.Controls.Add(Me.ToolsCmdY_Mnu)
        Me.Panel_Admin.Controls.Add(Me.ToolsDevicesY_Mnu)
        Me.Panel_Admin.Controls.Add(Me.ToolsMonitorY_Mnu)
        Me.Panel_Admin.Controls.Add(Me.ToolsAnalyseurY_Mnu)
        Me.Panel_Admin.Controls.Add(Me.ToolsObservateurY_Mnu)
        Me.Panel_Admin.Controls.Add(Me.ToolsTacheY_Mnu)
        Me.Panel_Admin.Controls.Add(Me.ToolsTaskY_Mnu)
        Me.Panel_Admin.Controls.Add(Me.AdminModY_Mnu)
        Me.Panel_Admin.Location = New System.Drawing.Point(255, 6)
        Me.Panel_Admin.Name = "Panel_Admin"
        Me.Panel_Admin.Size = New System.Drawing.Size(182, 123)
        Me.Panel_Admin.TabIndex = 34
        Me.Panel_Admin.Visible = False
        '
        'ToolsInfosY_Mnu
        '
        Me.ToolsInfosY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ToolsInfosY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolsInfosY_Mnu.FlatAppearance.BorderSize = 0
        Me.ToolsInfosY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolsInfosY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolsInfosY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsInfosY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ToolsInfosY_Mnu.Location = New System.Drawing.Point(285, 312)
        Me.ToolsInfosY_Mnu.Name = "ToolsInfosY_Mnu"
        Me.ToolsInfosY_Mnu.Size = New System.Drawing.Size(230, 64)
        Me.ToolsInfosY_Mnu.TabIndex = 11
        Me.ToolsInfosY_Mnu.Text = "Infos Système"
        Me.ToolsInfosY_Mnu.UseVisualStyleBackColor = False
        '
        'ToolsRegY_Mnu
        '
        Me.ToolsRegY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ToolsRegY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolsRegY_Mnu.FlatAppearance.BorderSize = 0
        Me.ToolsRegY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolsRegY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolsRegY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsRegY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ToolsRegY_Mnu.Location = New System.Drawing.Point(285, 234)
        Me.ToolsRegY_Mnu.Name = "ToolsRegY_Mnu"
        Me.ToolsRegY_Mnu.Size = New System.Drawing.Size(230, 64)
        Me.ToolsRegY_Mnu.TabIndex = 10
        Me.ToolsRegY_Mnu.Text = "Registre"
        Me.ToolsRegY_Mnu.UseVisualStyleBackColor = False
        '
        'ToolsServicesY_Mnu
        '
        Me.ToolsServicesY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ToolsServicesY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolsServicesY_Mnu.FlatAppearance.BorderSize = 0
        Me.ToolsServicesY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolsServicesY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolsServicesY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsServicesY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ToolsServicesY_Mnu.Location = New System.Drawing.Point(285, 157)
        Me.ToolsServicesY_Mnu.Name = "ToolsServicesY_Mnu"
        Me.ToolsServicesY_Mnu.Size = New System.Drawing.Size(230, 64)
        Me.ToolsServicesY_Mnu.TabIndex = 9
        Me.ToolsServicesY_Mnu.Text = "Services Windows"
        Me.ToolsServicesY_Mnu.UseVisualStyleBackColor = False
        '
        'ToolsCmdY_Mnu
        '
        Me.ToolsCmdY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ToolsCmdY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolsCmdY_Mnu.FlatAppearance.BorderSize = 0
        Me.ToolsCmdY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolsCmdY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolsCmdY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsCmdY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ToolsCmdY_Mnu.Location = New System.Drawing.Point(285, 82)
        Me.ToolsCmdY_Mnu.Name = "ToolsCmdY_Mnu"
        Me.ToolsCmdY_Mnu.Size = New System.Drawing.Size(230, 64)
        Me.ToolsCmdY_Mnu.TabIndex = 8
        Me.ToolsCmdY_Mnu.Text = "Invité de Command"
        Me.ToolsCmdY_Mnu.UseVisualStyleBackColor = False
        '
        'ToolsDevicesY_Mnu
        '
        Me.ToolsDevicesY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ToolsDevicesY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolsDevicesY_Mnu.FlatAppearance.BorderSize = 0
        Me.ToolsDevicesY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolsDevicesY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolsDevicesY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsDevicesY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ToolsDevicesY_Mnu.Location = New System.Drawing.Point(285, 390)
        Me.ToolsDevicesY_Mnu.Name = "ToolsDevicesY_Mnu"
        Me.ToolsDevicesY_Mnu.Size = New System.Drawing.Size(230, 64)
        Me.ToolsDevicesY_Mnu.TabIndex = 7
        Me.ToolsDevicesY_Mnu.Text = "Gestionnaire de périphériques"
        Me.ToolsDevicesY_Mnu.UseVisualStyleBackColor = False
        '
        'ToolsMonitorY_Mnu
        '
        Me.ToolsMonitorY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ToolsMonitorY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolsMonitorY_Mnu.FlatAppearance.BorderSize = 0
        Me.ToolsMonitorY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolsMonitorY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolsMonitorY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsMonitorY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ToolsMonitorY_Mnu.Location = New System.Drawing.Point(20, 390)
        Me.ToolsMonitorY_Mnu.Name = "ToolsMonitorY_Mnu"
        Me.ToolsMonitorY_Mnu.Size = New System.Drawing.Size(230, 64)
        Me.ToolsMonitorY_Mnu.TabIndex = 6
        Me.ToolsMonitorY_Mnu.Text = "Moniteur de Ressources"
        Me.ToolsMonitorY_Mnu.UseVisualStyleBackColor = False
        '
        'ToolsAnalyseurY_Mnu
        '
        Me.ToolsAnalyseurY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ToolsAnalyseurY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolsAnalyseurY_Mnu.FlatAppearance.BorderSize = 0
        Me.ToolsAnalyseurY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolsAnalyseurY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolsAnalyseurY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsAnalyseurY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ToolsAnalyseurY_Mnu.Location = New System.Drawing.Point(20, 312)
        Me.ToolsAnalyseurY_Mnu.Name = "ToolsAnalyseurY_Mnu"
        Me.ToolsAnalyseurY_Mnu.Size = New System.Drawing.Size(230, 64)
        Me.ToolsAnalyseurY_Mnu.TabIndex = 5
        Me.ToolsAnalyseurY_Mnu.Text = "Analyseur de Performances"
        Me.ToolsAnalyseurY_Mnu.UseVisualStyleBackColor = False
        '
        'ToolsObservateurY_Mnu
        '
        Me.ToolsObservateurY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ToolsObservateurY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolsObservateurY_Mnu.FlatAppearance.BorderSize = 0
        Me.ToolsObservateurY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolsObservateurY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolsObservateurY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsObservateurY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ToolsObservateurY_Mnu.Location = New System.Drawing.Point(20, 234)
        Me.ToolsObservateurY_Mnu.Name = "ToolsObservateurY_Mnu"
        Me.ToolsObservateurY_Mnu.Size = New System.Drawing.Size(230, 64)
        Me.ToolsObservateurY_Mnu.TabIndex = 4
        Me.ToolsObservateurY_Mnu.Text = "Observateur d'évènements"
        Me.ToolsObservateurY_Mnu.UseVisualStyleBackColor = False
        '
        'ToolsTacheY_Mnu
        '
        Me.ToolsTacheY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ToolsTacheY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolsTacheY_Mnu.FlatAppearance.BorderSize = 0
        Me.ToolsTacheY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolsTacheY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolsTacheY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsTacheY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ToolsTacheY_Mnu.Location = New System.Drawing.Point(20, 157)
        Me.ToolsTacheY_Mnu.Name = "ToolsTacheY_Mnu"
        Me.ToolsTacheY_Mnu.Size = New System.Drawing.Size(230, 64)
        Me.ToolsTacheY_Mnu.TabIndex = 3
        Me.ToolsTacheY_Mnu.Text = "Planificateurs de Tâches"
        Me.ToolsTacheY_Mnu.UseVisualStyleBackColor = False
        '
        'ToolsTaskY_Mnu
        '
        Me.ToolsTaskY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ToolsTaskY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolsTaskY_Mnu.FlatAppearance.BorderSize = 0
        Me.ToolsTaskY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolsTaskY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolsTaskY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsTaskY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ToolsTaskY_Mnu.Location = New System.Drawing.Point(20, 82)
        Me.ToolsTaskY_Mnu.Name = "ToolsTaskY_Mnu"
        Me.ToolsTaskY_Mnu.Size = New System.Drawing.Size(230, 64)
        Me.ToolsTaskY_Mnu.TabIndex = 2
        Me.ToolsTaskY_Mnu.Text = "Gestionnaire des Tâches"
        Me.ToolsTaskY_Mnu.UseVisualStyleBackColor = False
        '
        'AdminModY_Mnu
        '
        Me.AdminModY_Mnu.BackColor = System.Drawing.Color.RoyalBlue
        Me.AdminModY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AdminModY_Mnu.FlatAppearance.BorderSize = 0
        Me.AdminModY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Blue
        Me.AdminModY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AdminModY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdminModY_Mnu.ForeColor = System.Drawing.Color.White
        Me.AdminModY_Mnu.Location = New System.Drawing.Point(20, 17)
        Me.AdminModY_Mnu.Name = "AdminModY_Mnu"
        Me.AdminModY_Mnu.Size = New System.Drawing.Size(495, 50)
        Me.AdminModY_Mnu.TabIndex = 1
        Me.AdminModY_Mnu.Text = "Admin Tools"
        Me.AdminModY_Mnu.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Panel1.Controls.Add(Me.SizeLabel15Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel15)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.SizeLabel14Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel14)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.SizeLabel13Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel13)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.SizeLabel12Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel12)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.SizeLabel10Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel11Alt)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.SizeLabel10)
        Me.Panel1.Controls.Add(Me.SizeLabel11)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.SizeLabel9Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel9)
        Me.Panel1.Controls.Add(Me.SizeLabel8Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel8)
        Me.Panel1.Controls.Add(Me.SizeLabel7Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel7)
        Me.Panel1.Controls.Add(Me.SizeLabel6Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel6)
        Me.Panel1.Controls.Add(Me.SizeLabel5Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel5)
        Me.Panel1.Controls.Add(Me.SizeLabel4Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel4)
        Me.Panel1.Controls.Add(Me.SizeLabel3Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel3)
        Me.Panel1.Controls.Add(Me.SizeLabel2Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel2)
        Me.Panel1.Controls.Add(Me.SizeLabel1Alt)
        Me.Panel1.Controls.Add(Me.SizeLabel1)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(533, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(253, 467)
        Me.Panel1.TabIndex = 29
        '
        'SizeLabel15Alt
        '
        Me.SizeLabel15Alt.AutoSize = True
        Me.SizeLabel15Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel15Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel15Alt.Location = New System.Drawing.Point(132, 235)
        Me.SizeLabel15Alt.Name = "SizeLabel15Alt"
        Me.SizeLabel15Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel15Alt.TabIndex = 79
        '
        'SizeLabel15
        '
        Me.SizeLabel15.AutoSize = True
        Me.SizeLabel15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel15.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel15.Location = New System.Drawing.Point(20, 233)
        Me.SizeLabel15.Name = "SizeLabel15"
        Me.SizeLabel15.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel15.TabIndex = 78
        Me.SizeLabel15.Text = "0"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(20, 213)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(139, 16)
        Me.Label40.TabIndex = 77
        Me.Label40.Text = "Windows WebCache"
        '
        'SizeLabel14Alt
        '
        Me.SizeLabel14Alt.AutoSize = True
        Me.SizeLabel14Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel14Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel14Alt.Location = New System.Drawing.Point(132, 194)
        Me.SizeLabel14Alt.Name = "SizeLabel14Alt"
        Me.SizeLabel14Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel14Alt.TabIndex = 76
        '
        'SizeLabel14
        '
        Me.SizeLabel14.AutoSize = True
        Me.SizeLabel14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel14.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel14.Location = New System.Drawing.Point(20, 192)
        Me.SizeLabel14.Name = "SizeLabel14"
        Me.SizeLabel14.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel14.TabIndex = 75
        Me.SizeLabel14.Text = "0"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(20, 172)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(135, 16)
        Me.Label39.TabIndex = 74
        Me.Label39.Text = "Windows Historique"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(115, 632)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(0, 13)
        Me.Label33.TabIndex = 73
        '
        'SizeLabel13Alt
        '
        Me.SizeLabel13Alt.AutoSize = True
        Me.SizeLabel13Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel13Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel13Alt.Location = New System.Drawing.Point(132, 614)
        Me.SizeLabel13Alt.Name = "SizeLabel13Alt"
        Me.SizeLabel13Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel13Alt.TabIndex = 69
        '
        'SizeLabel13
        '
        Me.SizeLabel13.AutoSize = True
        Me.SizeLabel13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel13.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel13.Location = New System.Drawing.Point(20, 612)
        Me.SizeLabel13.Name = "SizeLabel13"
        Me.SizeLabel13.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel13.TabIndex = 68
        Me.SizeLabel13.Text = "0"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(20, 592)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(167, 16)
        Me.Label41.TabIndex = 67
        Me.Label41.Text = "IndexedDB Edge Chrome"
        '
        'SizeLabel12Alt
        '
        Me.SizeLabel12Alt.AutoSize = True
        Me.SizeLabel12Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel12Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel12Alt.Location = New System.Drawing.Point(132, 572)
        Me.SizeLabel12Alt.Name = "SizeLabel12Alt"
        Me.SizeLabel12Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel12Alt.TabIndex = 66
        '
        'SizeLabel12
        '
        Me.SizeLabel12.AutoSize = True
        Me.SizeLabel12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel12.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel12.Location = New System.Drawing.Point(20, 570)
        Me.SizeLabel12.Name = "SizeLabel12"
        Me.SizeLabel12.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel12.TabIndex = 65
        Me.SizeLabel12.Text = "0"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(20, 550)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(130, 16)
        Me.Label38.TabIndex = 64
        Me.Label38.Text = "IndexedDB Chrome"
        '
        'SizeLabel10Alt
        '
        Me.SizeLabel10Alt.AutoSize = True
        Me.SizeLabel10Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel10Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel10Alt.Location = New System.Drawing.Point(132, 401)
        Me.SizeLabel10Alt.Name = "SizeLabel10Alt"
        Me.SizeLabel10Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel10Alt.TabIndex = 62
        '
        'SizeLabel11Alt
        '
        Me.SizeLabel11Alt.AutoSize = True
        Me.SizeLabel11Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel11Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel11Alt.Location = New System.Drawing.Point(132, 358)
        Me.SizeLabel11Alt.Name = "SizeLabel11Alt"
        Me.SizeLabel11Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel11Alt.TabIndex = 61
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(20, 379)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(176, 16)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "Code cache Edge Chrome"
        '
        'SizeLabel10
        '
        Me.SizeLabel10.AutoSize = True
        Me.SizeLabel10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel10.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel10.Location = New System.Drawing.Point(20, 401)
        Me.SizeLabel10.Name = "SizeLabel10"
        Me.SizeLabel10.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel10.TabIndex = 59
        Me.SizeLabel10.Text = "0"
        '
        'SizeLabel11
        '
        Me.SizeLabel11.AutoSize = True
        Me.SizeLabel11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel11.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel11.Location = New System.Drawing.Point(20, 358)
        Me.SizeLabel11.Name = "SizeLabel11"
        Me.SizeLabel11.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel11.TabIndex = 58
        Me.SizeLabel11.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(20, 338)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(190, 16)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "Dossier cache Edge Chrome"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(20, 295)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(139, 16)
        Me.Label21.TabIndex = 56
        Me.Label21.Text = "Code cache Chrome"
        '
        'SizeLabel9Alt
        '
        Me.SizeLabel9Alt.AutoSize = True
        Me.SizeLabel9Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel9Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel9Alt.Location = New System.Drawing.Point(132, 315)
        Me.SizeLabel9Alt.Name = "SizeLabel9Alt"
        Me.SizeLabel9Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel9Alt.TabIndex = 55
        '
        'SizeLabel9
        '
        Me.SizeLabel9.AutoSize = True
        Me.SizeLabel9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel9.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel9.Location = New System.Drawing.Point(20, 317)
        Me.SizeLabel9.Name = "SizeLabel9"
        Me.SizeLabel9.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel9.TabIndex = 54
        Me.SizeLabel9.Text = "0"
        '
        'SizeLabel8Alt
        '
        Me.SizeLabel8Alt.AutoSize = True
        Me.SizeLabel8Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel8Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel8Alt.Location = New System.Drawing.Point(132, 530)
        Me.SizeLabel8Alt.Name = "SizeLabel8Alt"
        Me.SizeLabel8Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel8Alt.TabIndex = 53
        '
        'SizeLabel8
        '
        Me.SizeLabel8.AutoSize = True
        Me.SizeLabel8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel8.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel8.Location = New System.Drawing.Point(20, 528)
        Me.SizeLabel8.Name = "SizeLabel8"
        Me.SizeLabel8.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel8.TabIndex = 52
        Me.SizeLabel8.Text = "0"
        '
        'SizeLabel7Alt
        '
        Me.SizeLabel7Alt.AutoSize = True
        Me.SizeLabel7Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel7Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel7Alt.Location = New System.Drawing.Point(132, 487)
        Me.SizeLabel7Alt.Name = "SizeLabel7Alt"
        Me.SizeLabel7Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel7Alt.TabIndex = 51
        '
        'SizeLabel7
        '
        Me.SizeLabel7.AutoSize = True
        Me.SizeLabel7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel7.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel7.Location = New System.Drawing.Point(20, 486)
        Me.SizeLabel7.Name = "SizeLabel7"
        Me.SizeLabel7.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel7.TabIndex = 50
        Me.SizeLabel7.Text = "0"
        '
        'SizeLabel6Alt
        '
        Me.SizeLabel6Alt.AutoSize = True
        Me.SizeLabel6Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel6Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel6Alt.Location = New System.Drawing.Point(132, 443)
        Me.SizeLabel6Alt.Name = "SizeLabel6Alt"
        Me.SizeLabel6Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel6Alt.TabIndex = 49
        '
        'SizeLabel6
        '
        Me.SizeLabel6.AutoSize = True
        Me.SizeLabel6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel6.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel6.Location = New System.Drawing.Point(20, 444)
        Me.SizeLabel6.Name = "SizeLabel6"
        Me.SizeLabel6.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel6.TabIndex = 48
        Me.SizeLabel6.Text = "0"
        '
        'SizeLabel5Alt
        '
        Me.SizeLabel5Alt.AutoSize = True
        Me.SizeLabel5Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel5Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel5Alt.Location = New System.Drawing.Point(132, 274)
        Me.SizeLabel5Alt.Name = "SizeLabel5Alt"
        Me.SizeLabel5Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel5Alt.TabIndex = 47
        '
        'SizeLabel5
        '
        Me.SizeLabel5.AutoSize = True
        Me.SizeLabel5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel5.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel5.Location = New System.Drawing.Point(20, 274)
        Me.SizeLabel5.Name = "SizeLabel5"
        Me.SizeLabel5.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel5.TabIndex = 46
        Me.SizeLabel5.Text = "0"
        '
        'SizeLabel4Alt
        '
        Me.SizeLabel4Alt.AutoSize = True
        Me.SizeLabel4Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel4Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel4Alt.Location = New System.Drawing.Point(132, 151)
        Me.SizeLabel4Alt.Name = "SizeLabel4Alt"
        Me.SizeLabel4Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel4Alt.TabIndex = 45
        '
        'SizeLabel4
        '
        Me.SizeLabel4.AutoSize = True
        Me.SizeLabel4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel4.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel4.Location = New System.Drawing.Point(20, 151)
        Me.SizeLabel4.Name = "SizeLabel4"
        Me.SizeLabel4.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel4.TabIndex = 44
        Me.SizeLabel4.Text = "0"
        '
        'SizeLabel3Alt
        '
        Me.SizeLabel3Alt.AutoSize = True
        Me.SizeLabel3Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel3Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel3Alt.Location = New System.Drawing.Point(132, 110)
        Me.SizeLabel3Alt.Name = "SizeLabel3Alt"
        Me.SizeLabel3Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel3Alt.TabIndex = 43
        '
        'SizeLabel3
        '
        Me.SizeLabel3.AutoSize = True
        Me.SizeLabel3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel3.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel3.Location = New System.Drawing.Point(20, 110)
        Me.SizeLabel3.Name = "SizeLabel3"
        Me.SizeLabel3.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel3.TabIndex = 42
        Me.SizeLabel3.Text = "0"
        '
        'SizeLabel2Alt
        '
        Me.SizeLabel2Alt.AutoSize = True
        Me.SizeLabel2Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel2Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel2Alt.Location = New System.Drawing.Point(132, 69)
        Me.SizeLabel2Alt.Name = "SizeLabel2Alt"
        Me.SizeLabel2Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel2Alt.TabIndex = 41
        '
        'SizeLabel2
        '
        Me.SizeLabel2.AutoSize = True
        Me.SizeLabel2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel2.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel2.Location = New System.Drawing.Point(20, 69)
        Me.SizeLabel2.Name = "SizeLabel2"
        Me.SizeLabel2.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel2.TabIndex = 40
        Me.SizeLabel2.Text = "0"
        '
        'SizeLabel1Alt
        '
        Me.SizeLabel1Alt.AutoSize = True
        Me.SizeLabel1Alt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel1Alt.ForeColor = System.Drawing.Color.Red
        Me.SizeLabel1Alt.Location = New System.Drawing.Point(132, 28)
        Me.SizeLabel1Alt.Name = "SizeLabel1Alt"
        Me.SizeLabel1Alt.Size = New System.Drawing.Size(0, 16)
        Me.SizeLabel1Alt.TabIndex = 39
        '
        'SizeLabel1
        '
        Me.SizeLabel1.AutoSize = True
        Me.SizeLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeLabel1.ForeColor = System.Drawing.Color.Yellow
        Me.SizeLabel1.Location = New System.Drawing.Point(20, 28)
        Me.SizeLabel1.Name = "SizeLabel1"
        Me.SizeLabel1.Size = New System.Drawing.Size(15, 16)
        Me.SizeLabel1.TabIndex = 38
        Me.SizeLabel1.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(20, 508)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(148, 16)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Dossier cache Firefox"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(20, 466)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(136, 16)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Dossier cache Edge"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(20, 423)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(161, 16)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Dossier cache IExplorer"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(20, 254)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 16)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Dossier cache Chrome"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(20, 131)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 16)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Dossier Prefetch"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(20, 90)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(194, 16)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Dossier Temporaire Windows"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(20, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 16)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Dossier Récent"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(20, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(131, 16)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Dossier Temporaire"
        '
        'Panel_Help
        '
        Me.Panel_Help.Controls.Add(Me.KeySoftSend_Txt)
        Me.Panel_Help.Controls.Add(Me.AboutY_Mnu)
        Me.Panel_Help.Controls.Add(Me.VerifyUpdateY_Mnu)
        Me.Panel_Help.Controls.Add(Me.SaveKeyY_Mnu)
        Me.Panel_Help.Controls.Add(Me.ActiveFullVersionY_Mnu)
        Me.Panel_Help.Controls.Add(Me.BuyFullVersionY_Mnu)
        Me.Panel_Help.Location = New System.Drawing.Point(307, 166)
        Me.Panel_Help.Name = "Panel_Help"
        Me.Panel_Help.Size = New System.Drawing.Size(173, 134)
        Me.Panel_Help.TabIndex = 36
        Me.Panel_Help.Visible = False
        '
        'KeySoftSend_Txt
        '
        Me.KeySoftSend_Txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeySoftSend_Txt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeySoftSend_Txt.Location = New System.Drawing.Point(22, 172)
        Me.KeySoftSend_Txt.Name = "KeySoftSend_Txt"
        Me.KeySoftSend_Txt.Size = New System.Drawing.Size(489, 23)
        Me.KeySoftSend_Txt.TabIndex = 8
        Me.KeySoftSend_Txt.Text = "Entrez votre clé ici et cliquez sur le bouton"
        Me.KeySoftSend_Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AboutY_Mnu
        '
        Me.AboutY_Mnu.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AboutY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AboutY_Mnu.FlatAppearance.BorderSize = 0
        Me.AboutY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AboutY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AboutY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutY_Mnu.ForeColor = System.Drawing.Color.White
        Me.AboutY_Mnu.Image = My.Resources.Resources.Aboutbtn
        Me.AboutY_Mnu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AboutY_Mnu.Location = New System.Drawing.Point(22, 384)
        Me.AboutY_Mnu.Name = "AboutY_Mnu"
        Me.AboutY_Mnu.Size = New System.Drawing.Size(489, 64)
        Me.AboutY_Mnu.TabIndex = 7
        Me.AboutY_Mnu.Text = "About Cleaning Privacy"
        Me.AboutY_Mnu.UseVisualStyleBackColor = False
        '
        'VerifyUpdateY_Mnu
        '
        Me.VerifyUpdateY_Mnu.BackColor = System.Drawing.Color.DarkMagenta
        Me.VerifyUpdateY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VerifyUpdateY_Mnu.FlatAppearance.BorderSize = 0
        Me.VerifyUpdateY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VerifyUpdateY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VerifyUpdateY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerifyUpdateY_Mnu.ForeColor = System.Drawing.Color.White
        Me.VerifyUpdateY_Mnu.Image = My.Resources.Resources.Softwaresbtn
        Me.VerifyUpdateY_Mnu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VerifyUpdateY_Mnu.Location = New System.Drawing.Point(22, 301)
        Me.VerifyUpdateY_Mnu.Name = "VerifyUpdateY_Mnu"
        Me.VerifyUpdateY_Mnu.Size = New System.Drawing.Size(489, 64)
        Me.VerifyUpdateY_Mnu.TabIndex = 6
        Me.VerifyUpdateY_Mnu.Text = "Vérifier les Mises à Jour"
        Me.VerifyUpdateY_Mnu.UseVisualStyleBackColor = False
        '
        'SaveKeyY_Mnu
        '
        Me.SaveKeyY_Mnu.BackColor = System.Drawing.Color.Green
        Me.SaveKeyY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveKeyY_Mnu.FlatAppearance.BorderSize = 0
        Me.SaveKeyY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SaveKeyY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveKeyY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveKeyY_Mnu.ForeColor = System.Drawing.Color.White
        Me.SaveKeyY_Mnu.Image = My.Resources.Resources.Savebtn
        Me.SaveKeyY_Mnu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SaveKeyY_Mnu.Location = New System.Drawing.Point(22, 215)
        Me.SaveKeyY_Mnu.Name = "SaveKeyY_Mnu"
        Me.SaveKeyY_Mnu.Size = New System.Drawing.Size(489, 64)
        Me.SaveKeyY_Mnu.TabIndex = 5
        Me.SaveKeyY_Mnu.Text = "Sauvegarder clé d'enregistrement"
        Me.SaveKeyY_Mnu.UseVisualStyleBackColor = False
        '
        'ActiveFullVersionY_Mnu
        '
        Me.ActiveFullVersionY_Mnu.BackColor = System.Drawing.Color.Green
        Me.ActiveFullVersionY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActiveFullVersionY_Mnu.FlatAppearance.BorderSize = 0
        Me.ActiveFullVersionY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ActiveFullVersionY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActiveFullVersionY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveFullVersionY_Mnu.ForeColor = System.Drawing.Color.White
        Me.ActiveFullVersionY_Mnu.Image = My.Resources.Resources.Keybtn
        Me.ActiveFullVersionY_Mnu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActiveFullVersionY_Mnu.Location = New System.Drawing.Point(22, 108)
        Me.ActiveFullVersionY_Mnu.Name = "ActiveFullVersionY_Mnu"
        Me.ActiveFullVersionY_Mnu.Size = New System.Drawing.Size(489, 64)
        Me.ActiveFullVersionY_Mnu.TabIndex = 4
        Me.ActiveFullVersionY_Mnu.Text = "Activer clé d'enregistrement"
        Me.ActiveFullVersionY_Mnu.UseVisualStyleBackColor = False
        '
        'BuyFullVersionY_Mnu
        '
        Me.BuyFullVersionY_Mnu.BackColor = System.Drawing.Color.Red
        Me.BuyFullVersionY_Mnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BuyFullVersionY_Mnu.FlatAppearance.BorderSize = 0
        Me.BuyFullVersionY_Mnu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BuyFullVersionY_Mnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuyFullVersionY_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuyFullVersionY_Mnu.ForeColor = System.Drawing.Color.White
        Me.BuyFullVersionY_Mnu.Image = My.Resources.Resources.Orderbtnpng
        Me.BuyFullVersionY_Mnu.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BuyFullVersionY_Mnu.Location = New System.Drawing.Point(22, 25)
        Me.BuyFullVersionY_Mnu.Name = "BuyFullVersionY_Mnu"
        Me.BuyFullVersionY_Mnu.Size = New System.Drawing.Size(489, 64)
        Me.BuyFullVersionY_Mnu.TabIndex = 3
        Me.BuyFullVersionY_Mnu.Text = "Acheter la version Complète"
        Me.BuyFullVersionY_Mnu.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Processortype_Lbl)
        Me.Panel2.Controls.Add(Me.Ram_Lbl)
        Me.Panel2.Controls.Add(Me.Processor_Lbl)
        Me.Panel2.Controls.Add(Me.OSplateform_Lbl)
        Me.Panel2.Controls.Add(Me.OSversion_Lbl)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(904, 62)
        Me.Panel2.TabIndex = 30
        '
        'Processortype_Lbl
        '
        Me.Processortype_Lbl.AutoSize = True
        Me.Processortype_Lbl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Processortype_Lbl.ForeColor = System.Drawing.Color.DimGray
        Me.Processortype_Lbl.Location = New System.Drawing.Point(407, 13)
        Me.Processortype_Lbl.Name = "Processortype_Lbl"
        Me.Processortype_Lbl.Size = New System.Drawing.Size(14, 13)
        Me.Processortype_Lbl.TabIndex = 5
        Me.Processortype_Lbl.Text = "0"
        '
        'Ram_Lbl
        '
        Me.Ram_Lbl.AutoSize = True
        Me.Ram_Lbl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ram_Lbl.ForeColor = System.Drawing.Color.DimGray
        Me.Ram_Lbl.Location = New System.Drawing.Point(292, 13)
        Me.Ram_Lbl.Name = "Ram_Lbl"
        Me.Ram_Lbl.Size = New System.Drawing.Size(14, 13)
        Me.Ram_Lbl.TabIndex = 4
        Me.Ram_Lbl.Text = "0"
        '
        'Processor_Lbl
        '
        Me.Processor_Lbl.AutoSize = True
        Me.Processor_Lbl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Processor_Lbl.ForeColor = System.Drawing.Color.DimGray
        Me.Processor_Lbl.Location = New System.Drawing.Point(292, 36)
        Me.Processor_Lbl.Name = "Processor_Lbl"
        Me.Processor_Lbl.Size = New System.Drawing.Size(14, 13)
        Me.Processor_Lbl.TabIndex = 3
        Me.Processor_Lbl.Text = "0"
        '
        'OSplateform_Lbl
        '
        Me.OSplateform_Lbl.AutoSize = True
        Me.OSplateform_Lbl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OSplateform_Lbl.ForeColor = System.Drawing.Color.DimGray
        Me.OSplateform_Lbl.Location = New System.Drawing.Point(72, 36)
        Me.OSplateform_Lbl.Name = "OSplateform_Lbl"
        Me.OSplateform_Lbl.Size = New System.Drawing.Size(14, 13)
        Me.OSplateform_Lbl.TabIndex = 2
        Me.OSplateform_Lbl.Text = "0"
        '
        'OSversion_Lbl
        '
        Me.OSversion_Lbl.AutoSize = True
        Me.OSversion_Lbl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OSversion_Lbl.ForeColor = System.Drawing.Color.DimGray
        Me.OSversion_Lbl.Location = New System.Drawing.Point(72, 13)
        Me.OSversion_Lbl.Name = "OSversion_Lbl"
        Me.OSversion_Lbl.Size = New System.Drawing.Size(14, 13)
        Me.OSversion_Lbl.TabIndex = 1
        Me.OSversion_Lbl.Text = "0"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.MCbtn1
        Me.PictureBox3.Location = New System.Drawing.Point(9, 7)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.White
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NbreCtnsupress_Lbl, Me.SizeTotalSupress_Lbl})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 529)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(904, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 27
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'NbreCtnsupress_Lbl
        '
        Me.NbreCtnsupress_Lbl.ForeColor = System.Drawing.Color.Gray
        Me.NbreCtnsupress_Lbl.Name = "NbreCtnsupress_Lbl"
        Me.NbreCtnsupress_Lbl.Size = New System.Drawing.Size(13, 17)
        Me.NbreCtnsupress_Lbl.Text = "0"
        '
        'SizeTotalSupress_Lbl
        '
        Me.SizeTotalSupress_Lbl.ForeColor = System.Drawing.Color.Gray
        Me.SizeTotalSupress_Lbl.Name = "SizeTotalSupress_Lbl"
        Me.SizeTotalSupress_Lbl.Size = New System.Drawing.Size(13, 17)
        Me.SizeTotalSupress_Lbl.Text = "0"
        Me.SizeTotalSupress_Lbl.Visible = False
        '
        'Conf_Lst
        '
        Me.Conf_Lst.BackColor = System.Drawing.Color.AliceBlue
        Me.Conf_Lst.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Conf_Lst.ForeColor = System.Drawing.Color.Gray
        Me.Conf_Lst.FormattingEnabled = True
        Me.Conf_Lst.Location = New System.Drawing.Point(465, 433)
        Me.Conf_Lst.Name = "Conf_Lst"
        Me.Conf_Lst.Size = New System.Drawing.Size(29, 26)
        Me.Conf_Lst.TabIndex = 61
        Me.Conf_Lst.Visible = False
        '
        'Main_Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(904, 551)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(920, 590)
        Me.MinimumSize = New System.Drawing.Size(920, 590)
        Me.Name = "Main_Frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cleaning Privacy"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.HelpY2_Mnu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option2_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModAdminY2_Mnu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cleaner2_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelpY_Mnu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModAdminY_Mnu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cleaner_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Btn.ResumeLayout(False)
        Me.Panel_Btn.PerformLayout()
        CType(Me.Pic1_delEdgeH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2_delEdgeH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1_delChromeH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2_delChromeH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1_EdgeHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2_EdgeHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1_ChromeHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2_ChromeHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1_CleanDir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1_CleanDisk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2_CleanDir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2_CleanDisk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1_Analyser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2_Analyser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Selectrep.ResumeLayout(False)
        Me.Panel_Selectrep.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Admin.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_Help.ResumeLayout(False)
        Me.Panel_Help.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
