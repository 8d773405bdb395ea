<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen1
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ApplicationTitle = New System.Windows.Forms.Label()
        Me.Version = New System.Windows.Forms.Label()
        Me.Copyright = New System.Windows.Forms.Label()
        Me.ButtonZapri = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.TPS1100_Convert.My.Resources.Resources.icons8_land_surveying_48
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ApplicationTitle
        '
        Me.ApplicationTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplicationTitle.Location = New System.Drawing.Point(70, 12)
        Me.ApplicationTitle.Name = "ApplicationTitle"
        Me.ApplicationTitle.Size = New System.Drawing.Size(270, 30)
        Me.ApplicationTitle.TabIndex = 1
        Me.ApplicationTitle.Text = "Naslov aplikacije"
        '
        'Version
        '
        Me.Version.Location = New System.Drawing.Point(72, 48)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(268, 20)
        Me.Version.TabIndex = 2
        Me.Version.Text = "Verzija"
        '
        'Copyright
        '
        Me.Copyright.Location = New System.Drawing.Point(72, 72)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(268, 20)
        Me.Copyright.TabIndex = 3
        Me.Copyright.Text = "Copyright"
        '
        'ButtonZapri
        '
        Me.ButtonZapri.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonZapri.Location = New System.Drawing.Point(265, 104)
        Me.ButtonZapri.Name = "ButtonZapri"
        Me.ButtonZapri.Size = New System.Drawing.Size(75, 28)
        Me.ButtonZapri.TabIndex = 4
        Me.ButtonZapri.Text = "Zapri"
        '
        'SplashScreen1
        '
        Me.AcceptButton = Me.ButtonZapri
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonZapri
        Me.ClientSize = New System.Drawing.Size(352, 144)
        Me.Controls.Add(Me.ButtonZapri)
        Me.Controls.Add(Me.Copyright)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.ApplicationTitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Info"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ApplicationTitle As Label
    Friend WithEvents Version As Label
    Friend WithEvents Copyright As Label
    Friend WithEvents ButtonZapri As Button
End Class
