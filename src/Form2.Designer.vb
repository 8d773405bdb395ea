<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.RichTextBoxEdit = New System.Windows.Forms.RichTextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.BtnShraniF2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ComBoxKoda = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.MyApplicationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyApplicationBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DatotekaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShraniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShraniKotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZapriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkripteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzračunMeritveStMerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzračunOrientacijeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyApplicationBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.MyApplicationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyApplicationBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.MyApplicationBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBoxEdit
        '
        Me.RichTextBoxEdit.BackColor = System.Drawing.Color.Ivory
        Me.RichTextBoxEdit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxEdit.DetectUrls = False
        Me.RichTextBoxEdit.EnableAutoDragDrop = True
        Me.RichTextBoxEdit.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxEdit.Location = New System.Drawing.Point(12, 68)
        Me.RichTextBoxEdit.Name = "RichTextBoxEdit"
        Me.RichTextBoxEdit.Size = New System.Drawing.Size(1160, 548)
        Me.RichTextBoxEdit.TabIndex = 2
        Me.RichTextBoxEdit.Text = ""
        Me.RichTextBoxEdit.WordWrap = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.BtnShraniF2, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.ComBoxKoda, Me.ToolStripButton1, Me.ToolStripLabel2, Me.ToolStripTextBox1, Me.ToolStripLabel3, Me.ToolStripTextBox2, Me.ToolStripLabel6, Me.ToolStripTextBox5, Me.ToolStripLabel4, Me.ToolStripTextBox3, Me.ToolStripLabel5, Me.ToolStripTextBox4, Me.ToolStripSeparator2, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(10, 5, 10, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(1184, 40)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton3.Image = My.Resources.Resources.icons8_close_50
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(58, 32)
        Me.ToolStripButton3.Text = "Zapri"
        '
        'BtnShraniF2
        '
        Me.BtnShraniF2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BtnShraniF2.Enabled = False
        Me.BtnShraniF2.Image = My.Resources.Resources.Save_as_24
        Me.BtnShraniF2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnShraniF2.Name = "BtnShraniF2"
        Me.BtnShraniF2.Size = New System.Drawing.Size(73, 32)
        Me.BtnShraniF2.Text = "Shrani..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 35)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Image = My.Resources.Resources.icons8_scroll_50
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(54, 32)
        Me.ToolStripLabel1.Text = "Koda"
        '
        'ComBoxKoda
        '
        Me.ComBoxKoda.AutoSize = False
        Me.ComBoxKoda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBoxKoda.DropDownWidth = 200
        Me.ComBoxKoda.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ComBoxKoda.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComBoxKoda.Items.AddRange(New Object() {" ", "1   | Setup: Quick Set", "2   | Setup: Set Azimuth", "3   | Setup: Resection", "4   | Setup: Free Station", "5   | Setup: Ori. & Ht. Transfer", "6   | Measure: Orientation", "7   | Measure: Points", "8   | Points: User/Imported", "9   | Info: Station + Ht.", "10 | Info: Temp. + Press.", "11 | Info: Orientation + Hz"})
        Me.ComBoxKoda.MaxDropDownItems = 15
        Me.ComBoxKoda.Name = "ComBoxKoda"
        Me.ComBoxKoda.Size = New System.Drawing.Size(200, 25)
        Me.ComBoxKoda.ToolTipText = "Izberi kodo..."
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.Image = My.Resources.Resources.icons8_undo_48
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(65, 32)
        Me.ToolStripButton1.Text = "Povrni"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(36, 32)
        Me.ToolStripLabel2.Text = "PntID"
        Me.ToolStripLabel2.Visible = False
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(90, 35)
        Me.ToolStripTextBox1.Text = "NAME"
        Me.ToolStripTextBox1.ToolTipText = "Ime točke"
        Me.ToolStripTextBox1.Visible = False
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(41, 32)
        Me.ToolStripLabel3.Text = "H Inst."
        Me.ToolStripLabel3.Visible = False
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(60, 35)
        Me.ToolStripTextBox2.Text = "0.000"
        Me.ToolStripTextBox2.ToolTipText = "Višina instrumenta (m)"
        Me.ToolStripTextBox2.Visible = False
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(21, 32)
        Me.ToolStripLabel6.Text = "Hz"
        Me.ToolStripLabel6.Visible = False
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(70, 35)
        Me.ToolStripTextBox5.Text = "0.0000"
        Me.ToolStripTextBox5.ToolTipText = "Hz /Azimut ""D.MMSS"""
        Me.ToolStripTextBox5.Visible = False
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(73, 32)
        Me.ToolStripLabel4.Text = "Temperatura"
        Me.ToolStripLabel4.Visible = False
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(50, 35)
        Me.ToolStripTextBox3.Text = "20.0"
        Me.ToolStripTextBox3.ToolTipText = "Temperatura (°C)"
        Me.ToolStripTextBox3.Visible = False
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(39, 32)
        Me.ToolStripLabel5.Text = "Pritisk"
        Me.ToolStripLabel5.Visible = False
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(60, 35)
        Me.ToolStripTextBox4.Text = "1013"
        Me.ToolStripTextBox4.ToolTipText = "Pritisk (mbar)"
        Me.ToolStripTextBox4.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 35)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = My.Resources.Resources.icons8_advance_48
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(62, 32)
        Me.ToolStripButton2.Text = "Vstavi"
        Me.ToolStripButton2.ToolTipText = "Vstavi vrstico..."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 619)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1184, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(69, 17)
        Me.ToolStripStatusLabel1.Text = "Nalaganje..."
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "GSI Files|*.GSI"
        '
        'MyApplicationBindingSource
        '
        Me.MyApplicationBindingSource.DataSource = GetType(My.MyApplication)
        '
        'MyApplicationBindingSource1
        '
        Me.MyApplicationBindingSource1.DataSource = GetType(My.MyApplication)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatotekaToolStripMenuItem, Me.SkripteToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1184, 25)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DatotekaToolStripMenuItem
        '
        Me.DatotekaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShraniToolStripMenuItem, Me.ShraniKotToolStripMenuItem, Me.ToolStripSeparator1, Me.ZapriToolStripMenuItem})
        Me.DatotekaToolStripMenuItem.Image = My.Resources.Resources.Save_as_24
        Me.DatotekaToolStripMenuItem.Name = "DatotekaToolStripMenuItem"
        Me.DatotekaToolStripMenuItem.Size = New System.Drawing.Size(82, 21)
        Me.DatotekaToolStripMenuItem.Text = "&Datoteka"
        '
        'ShraniToolStripMenuItem
        '
        Me.ShraniToolStripMenuItem.Image = My.Resources.Resources.icons8_save_as_50
        Me.ShraniToolStripMenuItem.Name = "ShraniToolStripMenuItem"
        Me.ShraniToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ShraniToolStripMenuItem.Text = "Shrani..."
        '
        'ShraniKotToolStripMenuItem
        '
        Me.ShraniKotToolStripMenuItem.Image = My.Resources.Resources.icons8_compare_50
        Me.ShraniKotToolStripMenuItem.Name = "ShraniKotToolStripMenuItem"
        Me.ShraniKotToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ShraniKotToolStripMenuItem.Text = "Shrani Kopijo"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(141, 6)
        '
        'ZapriToolStripMenuItem
        '
        Me.ZapriToolStripMenuItem.Image = My.Resources.Resources.icons8_close_50
        Me.ZapriToolStripMenuItem.Name = "ZapriToolStripMenuItem"
        Me.ZapriToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ZapriToolStripMenuItem.Text = "Zapri"
        '
        'SkripteToolStripMenuItem
        '
        Me.SkripteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IzračunMeritveStMerToolStripMenuItem, Me.IzračunOrientacijeToolStripMenuItem})
        Me.SkripteToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkripteToolStripMenuItem.Image = My.Resources.Resources.icons8_stationery_50
        Me.SkripteToolStripMenuItem.Name = "SkripteToolStripMenuItem"
        Me.SkripteToolStripMenuItem.Size = New System.Drawing.Size(80, 21)
        Me.SkripteToolStripMenuItem.Text = "Izračuni"
        '
        'IzračunMeritveStMerToolStripMenuItem
        '
        Me.IzračunMeritveStMerToolStripMenuItem.Image = My.Resources.Resources.icons8_land_surveying_48
        Me.IzračunMeritveStMerToolStripMenuItem.Name = "IzračunMeritveStMerToolStripMenuItem"
        Me.IzračunMeritveStMerToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.IzračunMeritveStMerToolStripMenuItem.Text = "Dodaj Meritev (Stoj. > Merjena)"
        '
        'IzračunOrientacijeToolStripMenuItem
        '
        Me.IzračunOrientacijeToolStripMenuItem.Image = My.Resources.Resources.icons8_drawing_compass_48
        Me.IzračunOrientacijeToolStripMenuItem.Name = "IzračunOrientacijeToolStripMenuItem"
        Me.IzračunOrientacijeToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.IzračunOrientacijeToolStripMenuItem.Text = "Preračun Hz Orientacije (HzCor)"
        '
        'MyApplicationBindingSource2
        '
        Me.MyApplicationBindingSource2.DataSource = GetType(My.MyApplication)
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 641)
        Me.Controls.Add(Me.RichTextBoxEdit)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TPS1100 Convert - Urejanje"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.MyApplicationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyApplicationBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.MyApplicationBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MyApplicationBindingSource As BindingSource
    Friend WithEvents MyApplicationBindingSource1 As BindingSource
    Friend WithEvents RichTextBoxEdit As RichTextBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents BtnShraniF2 As ToolStripButton
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ComBoxKoda As ToolStripComboBox
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents SaveFileDialog2 As SaveFileDialog
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents ToolStripLabel3 As ToolStripLabel
    Friend WithEvents ToolStripLabel4 As ToolStripLabel
    Friend WithEvents ToolStripTextBox3 As ToolStripTextBox
    Friend WithEvents ToolStripLabel5 As ToolStripLabel
    Friend WithEvents ToolStripTextBox4 As ToolStripTextBox
    Friend WithEvents ToolStripLabel6 As ToolStripLabel
    Friend WithEvents ToolStripTextBox5 As ToolStripTextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents DatotekaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShraniKotToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShraniToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ZapriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SkripteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IzračunMeritveStMerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IzračunOrientacijeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MyApplicationBindingSource2 As BindingSource
End Class
