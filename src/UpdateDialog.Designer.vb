<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateDialog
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BDownload = New System.Windows.Forms.Button()
        Me.CbAutoUpdate = New System.Windows.Forms.CheckBox()
        Me.BClose = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.net_x32
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(50, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Update available"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(50, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(373, 22)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "A new version of ENBSeries Configurator for GTA SA is available!"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(9, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(414, 30)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "It is recommened to download the latest version. Newer versions generally contain" & _
            " bug fixes, extra features, etc."
        '
        'BDownload
        '
        Me.BDownload.Image = My.Resources.Resources.go_x21
        Me.BDownload.Location = New System.Drawing.Point(87, 80)
        Me.BDownload.Name = "BDownload"
        Me.BDownload.Size = New System.Drawing.Size(272, 52)
        Me.BDownload.TabIndex = 5
        Me.BDownload.Text = "Click here to download the latest version of ENBSeries Configurator for GTA SA"
        Me.BDownload.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BDownload.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BDownload.UseVisualStyleBackColor = True
        '
        'CbAutoUpdate
        '
        Me.CbAutoUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CbAutoUpdate.AutoSize = True
        Me.CbAutoUpdate.Location = New System.Drawing.Point(12, 150)
        Me.CbAutoUpdate.Name = "CbAutoUpdate"
        Me.CbAutoUpdate.Size = New System.Drawing.Size(125, 17)
        Me.CbAutoUpdate.TabIndex = 6
        Me.CbAutoUpdate.Text = "Don't notify me again"
        Me.CbAutoUpdate.UseVisualStyleBackColor = True
        '
        'BClose
        '
        Me.BClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BClose.Location = New System.Drawing.Point(348, 146)
        Me.BClose.Name = "BClose"
        Me.BClose.Size = New System.Drawing.Size(75, 23)
        Me.BClose.TabIndex = 7
        Me.BClose.Text = "Close"
        Me.BClose.UseVisualStyleBackColor = True
        '
        'UpdateDialog
        '
        Me.AcceptButton = Me.BDownload
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BClose
        Me.ClientSize = New System.Drawing.Size(435, 181)
        Me.Controls.Add(Me.BClose)
        Me.Controls.Add(Me.CbAutoUpdate)
        Me.Controls.Add(Me.BDownload)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UpdateDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update available"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BDownload As System.Windows.Forms.Button
    Friend WithEvents CbAutoUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents BClose As System.Windows.Forms.Button
End Class
