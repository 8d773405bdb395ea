<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGsiJobs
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBoxProjekti = New System.Windows.Forms.ListBox()
        Me.ButtonIzberi = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxNovProjekt = New System.Windows.Forms.TextBox()
        Me.ButtonNovProjekt = New System.Windows.Forms.Button()
        Me.ButtonZapri = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Projekti"
        '
        'ListBoxProjekti
        '
        Me.ListBoxProjekti.FormattingEnabled = True
        Me.ListBoxProjekti.Location = New System.Drawing.Point(12, 28)
        Me.ListBoxProjekti.Name = "ListBoxProjekti"
        Me.ListBoxProjekti.Size = New System.Drawing.Size(260, 160)
        Me.ListBoxProjekti.TabIndex = 1
        '
        'ButtonIzberi
        '
        Me.ButtonIzberi.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_ok_50
        Me.ButtonIzberi.Location = New System.Drawing.Point(12, 194)
        Me.ButtonIzberi.Name = "ButtonIzberi"
        Me.ButtonIzberi.Size = New System.Drawing.Size(128, 30)
        Me.ButtonIzberi.TabIndex = 2
        Me.ButtonIzberi.Text = "Izberi projekt"
        Me.ButtonIzberi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 236)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Nov projekt"
        '
        'TextBoxNovProjekt
        '
        Me.TextBoxNovProjekt.Location = New System.Drawing.Point(12, 255)
        Me.TextBoxNovProjekt.Name = "TextBoxNovProjekt"
        Me.TextBoxNovProjekt.Size = New System.Drawing.Size(160, 20)
        Me.TextBoxNovProjekt.TabIndex = 4
        '
        'ButtonNovProjekt
        '
        Me.ButtonNovProjekt.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_add_folder_50
        Me.ButtonNovProjekt.Location = New System.Drawing.Point(178, 250)
        Me.ButtonNovProjekt.Name = "ButtonNovProjekt"
        Me.ButtonNovProjekt.Size = New System.Drawing.Size(94, 30)
        Me.ButtonNovProjekt.TabIndex = 5
        Me.ButtonNovProjekt.Text = "Ustvari"
        Me.ButtonNovProjekt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ButtonZapri
        '
        Me.ButtonZapri.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonZapri.Location = New System.Drawing.Point(197, 292)
        Me.ButtonZapri.Name = "ButtonZapri"
        Me.ButtonZapri.Size = New System.Drawing.Size(75, 28)
        Me.ButtonZapri.TabIndex = 6
        Me.ButtonZapri.Text = "Zapri"
        '
        'FormGsiJobs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonZapri
        Me.ClientSize = New System.Drawing.Size(284, 332)
        Me.Controls.Add(Me.ButtonZapri)
        Me.Controls.Add(Me.ButtonNovProjekt)
        Me.Controls.Add(Me.TextBoxNovProjekt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonIzberi)
        Me.Controls.Add(Me.ListBoxProjekti)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormGsiJobs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Projekti"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents ListBoxProjekti As ListBox
    Friend WithEvents ButtonIzberi As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBoxNovProjekt As TextBox
    Friend WithEvents ButtonNovProjekt As Button
    Friend WithEvents ButtonZapri As Button
End Class
