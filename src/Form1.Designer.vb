<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonProjekti = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbKartica = New System.Windows.Forms.ToolStripButton()
        Me.tsbOpenFile = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonPripravi = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonUrediDat = New System.Windows.Forms.ToolStripButton()
        Me.tsbConvert = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonGeo = New System.Windows.Forms.ToolStripButton()
        Me.tsbPointsOnly = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.OpenFileDialogTocke = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NastavitveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.NavodilaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PosodobitevToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoOAplikacijiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.IzhodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbUvoziTocke = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShraniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrodjaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PripraviKarticoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbPripravaFormat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbPripravaZav = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbMapaZav = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzračunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbPodMer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbHzCor = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderDialogKartica = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.tsbFileName = New System.Windows.Forms.ToolStripTextBox()
        Me.LabelDatoteka = New System.Windows.Forms.ToolStripLabel()
        Me.tsbZacetek = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSaveAs = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichTextBox1.DetectUrls = False
        Me.RichTextBox1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(9, 121)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(1233, 598)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        Me.RichTextBox1.WordWrap = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 719)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1251, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.ForeColor = System.Drawing.Color.LimeGreen
        Me.ToolStripProgressBar1.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBar1.Step = 1
        Me.ToolStripProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(157, 17)
        Me.ToolStripStatusLabel1.Text = "Made by: Jan Novak / Example Studio"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "GSI"
        Me.OpenFileDialog1.Filter = "GSI Files|*.GSI"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.Title = "Save As..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonProjekti, Me.ToolStripButton2, Me.ToolStripSeparator8, Me.tsbKartica, Me.tsbOpenFile, Me.ToolStripButtonPripravi, Me.ToolStripSeparator11, Me.ButtonUrediDat, Me.ToolStripSeparator1, Me.tsbConvert, Me.ToolStripButtonGeo, Me.tsbPointsOnly, Me.ToolStripButton3, Me.ToolStripSeparator4, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(1251, 52)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonProjekti
        '
        Me.ToolStripButtonProjekti.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_tree_structure_50
        Me.ToolStripButtonProjekti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonProjekti.Name = "ToolStripButtonProjekti"
        Me.ToolStripButtonProjekti.Size = New System.Drawing.Size(51, 49)
        Me.ToolStripButtonProjekti.Text = "Projekti"
        Me.ToolStripButtonProjekti.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonProjekti.ToolTipText = "Urejenje projektov"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_product_documents_50
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(62, 49)
        Me.ToolStripButton2.Text = "Odpri Job"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton2.ToolTipText = "Izberi Job iz projekta..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 52)
        '
        'tsbKartica
        '
        Me.tsbKartica.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_sdb_import_50
        Me.tsbKartica.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbKartica.Name = "tsbKartica"
        Me.tsbKartica.Size = New System.Drawing.Size(47, 49)
        Me.tsbKartica.Text = "Kartica"
        Me.tsbKartica.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbOpenFile
        '
        Me.tsbOpenFile.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_move_to_folder_50
        Me.tsbOpenFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOpenFile.Name = "tsbOpenFile"
        Me.tsbOpenFile.Size = New System.Drawing.Size(61, 49)
        Me.tsbOpenFile.Text = "Uvozi Job"
        Me.tsbOpenFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbOpenFile.ToolTipText = "Uvozi GSI job v trenutni projekt..."
        '
        'ToolStripButtonPripravi
        '
        Me.ToolStripButtonPripravi.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_send_file_50
        Me.ToolStripButtonPripravi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPripravi.Name = "ToolStripButtonPripravi"
        Me.ToolStripButtonPripravi.Size = New System.Drawing.Size(73, 49)
        Me.ToolStripButtonPripravi.Text = "Uvozi Točke"
        Me.ToolStripButtonPripravi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonPripravi.ToolTipText = "Pripravi GSI iz datoteke z točkami..."
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 52)
        '
        'ButtonUrediDat
        '
        Me.ButtonUrediDat.Enabled = False
        Me.ButtonUrediDat.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_design_48
        Me.ButtonUrediDat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonUrediDat.Name = "ButtonUrediDat"
        Me.ButtonUrediDat.Size = New System.Drawing.Size(39, 49)
        Me.ButtonUrediDat.Text = "Uredi"
        Me.ButtonUrediDat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonUrediDat.ToolTipText = "Uredi podatke GSI datoteke..."
        '
        'tsbConvert
        '
        Me.tsbConvert.AutoSize = False
        Me.tsbConvert.Enabled = False
        Me.tsbConvert.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_land_surveying_48
        Me.tsbConvert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbConvert.Name = "tsbConvert"
        Me.tsbConvert.Size = New System.Drawing.Size(55, 49)
        Me.tsbConvert.Text = "Zapisnik"
        Me.tsbConvert.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbConvert.ToolTipText = "Izvozi zapisnik meritev."
        '
        'ToolStripButtonGeo
        '
        Me.ToolStripButtonGeo.AutoSize = False
        Me.ToolStripButtonGeo.Enabled = False
        Me.ToolStripButtonGeo.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_drawing_compass_48
        Me.ToolStripButtonGeo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGeo.Name = "ToolStripButtonGeo"
        Me.ToolStripButtonGeo.Size = New System.Drawing.Size(55, 49)
        Me.ToolStripButtonGeo.Text = "GEO"
        Me.ToolStripButtonGeo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonGeo.ToolTipText = "Priprava GEO skripte..."
        '
        'tsbPointsOnly
        '
        Me.tsbPointsOnly.AutoSize = False
        Me.tsbPointsOnly.Enabled = False
        Me.tsbPointsOnly.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_my_location_50
        Me.tsbPointsOnly.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPointsOnly.Name = "tsbPointsOnly"
        Me.tsbPointsOnly.Size = New System.Drawing.Size(55, 49)
        Me.tsbPointsOnly.Text = "Točke"
        Me.tsbPointsOnly.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbPointsOnly.ToolTipText = "Izvozi seznam koordinat točk..."
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_mesh_48
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(48, 49)
        Me.ToolStripButton3.Text = "Grafika"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton3.ToolTipText = "Odpri grafiko z točkami..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(0, 49)
        '
        'OpenFileDialogTocke
        '
        Me.OpenFileDialogTocke.Filter = "Datoteke točk|*.koo;*.txt|All files|*.*"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.ToolStripMenuItem1, Me.OrodjaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1251, 28)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NastavitveToolStripMenuItem, Me.ToolStripSeparator6, Me.NavodilaToolStripMenuItem, Me.ToolStripSeparator7, Me.PosodobitevToolStripMenuItem, Me.InfoOAplikacijiToolStripMenuItem, Me.ToolStripSeparator12, Me.IzhodToolStripMenuItem})
        Me.MenuToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_menu_50
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(85, 24)
        Me.MenuToolStripMenuItem.Text = "Program"
        '
        'NastavitveToolStripMenuItem
        '
        Me.NastavitveToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_tools_50
        Me.NastavitveToolStripMenuItem.Name = "NastavitveToolStripMenuItem"
        Me.NastavitveToolStripMenuItem.Size = New System.Drawing.Size(153, 26)
        Me.NastavitveToolStripMenuItem.Text = "Nastavitve"
        Me.NastavitveToolStripMenuItem.ToolTipText = "Odpri Nastavitve aplikacije..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(150, 6)
        '
        'NavodilaToolStripMenuItem
        '
        Me.NavodilaToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_question_mark_48
        Me.NavodilaToolStripMenuItem.Name = "NavodilaToolStripMenuItem"
        Me.NavodilaToolStripMenuItem.Size = New System.Drawing.Size(153, 26)
        Me.NavodilaToolStripMenuItem.Text = "Navodila"
        Me.NavodilaToolStripMenuItem.ToolTipText = "Odpri navodila za uporabo aplikacije..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(150, 6)
        '
        'PosodobitevToolStripMenuItem
        '
        Me.PosodobitevToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_rotate_48
        Me.PosodobitevToolStripMenuItem.Name = "PosodobitevToolStripMenuItem"
        Me.PosodobitevToolStripMenuItem.Size = New System.Drawing.Size(153, 26)
        Me.PosodobitevToolStripMenuItem.Text = "Posodobitev..."
        Me.PosodobitevToolStripMenuItem.ToolTipText = "Preveri za nove posodobitve..."
        '
        'InfoOAplikacijiToolStripMenuItem
        '
        Me.InfoOAplikacijiToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_information_50
        Me.InfoOAplikacijiToolStripMenuItem.Name = "InfoOAplikacijiToolStripMenuItem"
        Me.InfoOAplikacijiToolStripMenuItem.Size = New System.Drawing.Size(153, 26)
        Me.InfoOAplikacijiToolStripMenuItem.Text = "Info"
        Me.InfoOAplikacijiToolStripMenuItem.ToolTipText = "Pokaži podatke o aplikaciji..."
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(150, 6)
        '
        'IzhodToolStripMenuItem
        '
        Me.IzhodToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_close_50
        Me.IzhodToolStripMenuItem.Name = "IzhodToolStripMenuItem"
        Me.IzhodToolStripMenuItem.Size = New System.Drawing.Size(153, 26)
        Me.IzhodToolStripMenuItem.Text = "I&zhod"
        Me.IzhodToolStripMenuItem.ToolTipText = "Izhod iz programa..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManagerToolStripMenuItem, Me.ToolStripSeparator10, Me.ToolStripMenuItem2, Me.ToolStripMenuItem4, Me.tsbUvoziTocke, Me.ToolStripSeparator13, Me.ShraniToolStripMenuItem})
        Me.ToolStripMenuItem1.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_folder_tree_50
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(79, 24)
        Me.ToolStripMenuItem1.Text = "Podatki"
        '
        'ManagerToolStripMenuItem
        '
        Me.ManagerToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_tree_structure_50
        Me.ManagerToolStripMenuItem.Name = "ManagerToolStripMenuItem"
        Me.ManagerToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.ManagerToolStripMenuItem.Text = "&Projekti | Virtualna Kartica"
        Me.ManagerToolStripMenuItem.ToolTipText = "Urejevalnik projektov"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(210, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_product_documents_50
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(213, 26)
        Me.ToolStripMenuItem2.Text = "&Odpri Job"
        Me.ToolStripMenuItem2.ToolTipText = "Odpri GSI Job..."
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_move_to_folder_50
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(213, 26)
        Me.ToolStripMenuItem4.Text = "&Uvozi Job"
        Me.ToolStripMenuItem4.ToolTipText = "Uvozi GSI v aktivni projekt..."
        '
        'tsbUvoziTocke
        '
        Me.tsbUvoziTocke.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_send_file_50
        Me.tsbUvoziTocke.Name = "tsbUvoziTocke"
        Me.tsbUvoziTocke.Size = New System.Drawing.Size(213, 26)
        Me.tsbUvoziTocke.Text = "Uvozi Točke"
        Me.tsbUvoziTocke.ToolTipText = "Uvozi TXT/KOO in pretvori v GSI format."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(210, 6)
        '
        'ShraniToolStripMenuItem
        '
        Me.ShraniToolStripMenuItem.Enabled = False
        Me.ShraniToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_save_as_50
        Me.ShraniToolStripMenuItem.Name = "ShraniToolStripMenuItem"
        Me.ShraniToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.ShraniToolStripMenuItem.Text = "&Shrani..."
        Me.ShraniToolStripMenuItem.ToolTipText = "Shrani podatke rezultata procesiranja..."
        '
        'OrodjaToolStripMenuItem
        '
        Me.OrodjaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PripraviKarticoToolStripMenuItem, Me.IzračunToolStripMenuItem})
        Me.OrodjaToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_support_50
        Me.OrodjaToolStripMenuItem.Name = "OrodjaToolStripMenuItem"
        Me.OrodjaToolStripMenuItem.Size = New System.Drawing.Size(75, 24)
        Me.OrodjaToolStripMenuItem.Text = "Orodja"
        Me.OrodjaToolStripMenuItem.ToolTipText = "Uvozi točke iz TXT v GSI"
        '
        'PripraviKarticoToolStripMenuItem
        '
        Me.PripraviKarticoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbPripravaFormat, Me.tsbPripravaZav, Me.ToolStripSeparator3, Me.tsbMapaZav})
        Me.PripraviKarticoToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_sd_50
        Me.PripraviKarticoToolStripMenuItem.Name = "PripraviKarticoToolStripMenuItem"
        Me.PripraviKarticoToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.PripraviKarticoToolStripMenuItem.Text = "PC-Kartica"
        Me.PripraviKarticoToolStripMenuItem.ToolTipText = "Pripravi kartico instrumenta za delo..."
        '
        'tsbPripravaFormat
        '
        Me.tsbPripravaFormat.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_sdb_import_50
        Me.tsbPripravaFormat.Name = "tsbPripravaFormat"
        Me.tsbPripravaFormat.Size = New System.Drawing.Size(184, 26)
        Me.tsbPripravaFormat.Text = "Priprava Kartice"
        Me.tsbPripravaFormat.ToolTipText = "Pripravi kartico za delo z instrumentom..."
        '
        'tsbPripravaZav
        '
        Me.tsbPripravaZav.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_add_to_collection_50
        Me.tsbPripravaZav.Name = "tsbPripravaZav"
        Me.tsbPripravaZav.Size = New System.Drawing.Size(184, 26)
        Me.tsbPripravaZav.Text = "Zavarovanje Kartive"
        Me.tsbPripravaZav.ToolTipText = "Zavaruj podatke kartice v zavarovanja..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(181, 6)
        '
        'tsbMapaZav
        '
        Me.tsbMapaZav.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_browse_folder_50_2
        Me.tsbMapaZav.Name = "tsbMapaZav"
        Me.tsbMapaZav.Size = New System.Drawing.Size(184, 26)
        Me.tsbMapaZav.Text = "Odpri Zavarovanja"
        Me.tsbMapaZav.ToolTipText = "Odpri mapo z zavarovanji podatkov..."
        '
        'IzračunToolStripMenuItem
        '
        Me.IzračunToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbPodMer, Me.tsbHzCor})
        Me.IzračunToolStripMenuItem.Image = Global.TPS1100_Convert.My.Resources.Resources.digital_32
        Me.IzračunToolStripMenuItem.Name = "IzračunToolStripMenuItem"
        Me.IzračunToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.IzračunToolStripMenuItem.Text = "Izračun"
        '
        'tsbPodMer
        '
        Me.tsbPodMer.Name = "tsbPodMer"
        Me.tsbPodMer.Size = New System.Drawing.Size(252, 22)
        Me.tsbPodMer.Text = "Podatki Meritve (Stojišče > Točka)"
        '
        'tsbHzCor
        '
        Me.tsbHzCor.Name = "tsbHzCor"
        Me.tsbHzCor.Size = New System.Drawing.Size(252, 22)
        Me.tsbHzCor.Text = "Popravek Orientacije (HzCor)"
        '
        'FolderDialogKartica
        '
        Me.FolderDialogKartica.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderDialogKartica.ShowNewFolderButton = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.tsbFileName, Me.LabelDatoteka, Me.tsbZacetek, Me.ToolStripSeparator2, Me.tsbSaveAs})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 80)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Padding = New System.Windows.Forms.Padding(5)
        Me.ToolStrip2.Size = New System.Drawing.Size(1251, 41)
        Me.ToolStrip2.TabIndex = 4
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripLabel2.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_micro_sd_50
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 28)
        Me.ToolStripLabel2.Text = "<projekt>"
        Me.ToolStripLabel2.ToolTipText = "Izbran projekt"
        '
        'tsbFileName
        '
        Me.tsbFileName.AutoSize = False
        Me.tsbFileName.BackColor = System.Drawing.SystemColors.MenuBar
        Me.tsbFileName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tsbFileName.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tsbFileName.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tsbFileName.Name = "tsbFileName"
        Me.tsbFileName.ReadOnly = True
        Me.tsbFileName.Size = New System.Drawing.Size(150, 25)
        '
        'LabelDatoteka
        '
        Me.LabelDatoteka.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LabelDatoteka.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_close_window_50
        Me.LabelDatoteka.Name = "LabelDatoteka"
        Me.LabelDatoteka.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.LabelDatoteka.Size = New System.Drawing.Size(29, 28)
        Me.LabelDatoteka.ToolTipText = "Ni datoteke"
        '
        'tsbZacetek
        '
        Me.tsbZacetek.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbZacetek.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_caps_lock_on_50
        Me.tsbZacetek.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbZacetek.Name = "tsbZacetek"
        Me.tsbZacetek.Size = New System.Drawing.Size(94, 28)
        Me.tsbZacetek.Text = "Na Začetek"
        Me.tsbZacetek.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'tsbSaveAs
        '
        Me.tsbSaveAs.Enabled = False
        Me.tsbSaveAs.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsbSaveAs.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_save_as_50
        Me.tsbSaveAs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveAs.Name = "tsbSaveAs"
        Me.tsbSaveAs.Size = New System.Drawing.Size(87, 28)
        Me.tsbSaveAs.Text = "Shrani ..."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1251, 741)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(1000, 480)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TPS1100 Convert"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents tsbOpenFile As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents tsbConvert As ToolStripButton
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents tsbPointsOnly As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ButtonUrediDat As ToolStripButton
    Friend WithEvents ToolStripProgressBar1 As ToolStripProgressBar
    Friend WithEvents ToolStripButtonPripravi As ToolStripButton
    Friend WithEvents OpenFileDialogTocke As OpenFileDialog
    Friend WithEvents ToolStripButtonGeo As ToolStripButton
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MenuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NastavitveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NavodilaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents InfoOAplikacijiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PosodobitevToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ManagerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents OrodjaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents IzhodToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents PripraviKarticoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FolderDialogKartica As FolderBrowserDialog
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents ShraniToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents ToolStripButtonProjekti As ToolStripButton
    Friend WithEvents tsbFileName As ToolStripTextBox
    Friend WithEvents LabelDatoteka As ToolStripLabel
    Friend WithEvents tsbZacetek As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents tsbSaveAs As ToolStripButton
    Friend WithEvents tsbUvoziTocke As ToolStripMenuItem
    Friend WithEvents tsbPripravaFormat As ToolStripMenuItem
    Friend WithEvents tsbPripravaZav As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents tsbMapaZav As ToolStripMenuItem
    Friend WithEvents IzračunToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tsbPodMer As ToolStripMenuItem
    Friend WithEvents tsbHzCor As ToolStripMenuItem
    Friend WithEvents tsbKartica As ToolStripButton
End Class
