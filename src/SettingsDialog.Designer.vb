<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsDialog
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LGtaErr = New System.Windows.Forms.Label()
        Me.BDetect = New System.Windows.Forms.Button()
        Me.BBrowseGta = New System.Windows.Forms.Button()
        Me.TbGtaPath = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BRestoreProfilePath = New System.Windows.Forms.Button()
        Me.LProfileErr = New System.Windows.Forms.Label()
        Me.BBrowseProfile = New System.Windows.Forms.Button()
        Me.TbProfilePath = New System.Windows.Forms.TextBox()
        Me.CbAutoSave = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CbAutoconfig = New System.Windows.Forms.CheckBox()
        Me.CbAutoUpdate = New System.Windows.Forms.CheckBox()
        Me.BrowseFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.BCheckForUpdates = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 295)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.settings_x32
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
        Me.Label1.Size = New System.Drawing.Size(118, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Application settings"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(50, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(373, 32)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "If for some reason the GTA folder path is incorrect or you are unable to save or " & _
            "load profiles, change the locations here."
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.LGtaErr)
        Me.GroupBox1.Controls.Add(Me.BDetect)
        Me.GroupBox1.Controls.Add(Me.BBrowseGta)
        Me.GroupBox1.Controls.Add(Me.TbGtaPath)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(411, 65)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GTA San Andreas"
        '
        'LGtaErr
        '
        Me.LGtaErr.AutoSize = True
        Me.LGtaErr.ForeColor = System.Drawing.Color.Red
        Me.LGtaErr.Location = New System.Drawing.Point(92, 42)
        Me.LGtaErr.Name = "LGtaErr"
        Me.LGtaErr.Size = New System.Drawing.Size(149, 13)
        Me.LGtaErr.TabIndex = 4
        Me.LGtaErr.Text = "The specified path is incorrect"
        Me.LGtaErr.Visible = False
        '
        'BDetect
        '
        Me.BDetect.Image = My.Resources.Resources.searchprogram_x16
        Me.BDetect.Location = New System.Drawing.Point(349, 16)
        Me.BDetect.Name = "BDetect"
        Me.BDetect.Size = New System.Drawing.Size(25, 24)
        Me.BDetect.TabIndex = 3
        Me.BDetect.UseVisualStyleBackColor = True
        '
        'BBrowseGta
        '
        Me.BBrowseGta.Image = My.Resources.Resources.browse
        Me.BBrowseGta.Location = New System.Drawing.Point(380, 16)
        Me.BBrowseGta.Name = "BBrowseGta"
        Me.BBrowseGta.Size = New System.Drawing.Size(25, 24)
        Me.BBrowseGta.TabIndex = 2
        Me.BBrowseGta.UseVisualStyleBackColor = True
        '
        'TbGtaPath
        '
        Me.TbGtaPath.Location = New System.Drawing.Point(95, 19)
        Me.TbGtaPath.Name = "TbGtaPath"
        Me.TbGtaPath.Size = New System.Drawing.Size(248, 20)
        Me.TbGtaPath.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Folder path:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BRestoreProfilePath)
        Me.GroupBox2.Controls.Add(Me.LProfileErr)
        Me.GroupBox2.Controls.Add(Me.BBrowseProfile)
        Me.GroupBox2.Controls.Add(Me.TbProfilePath)
        Me.GroupBox2.Controls.Add(Me.CbAutoSave)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(411, 86)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Profiles"
        '
        'BRestoreProfilePath
        '
        Me.BRestoreProfilePath.Image = My.Resources.Resources.undo_16
        Me.BRestoreProfilePath.Location = New System.Drawing.Point(349, 16)
        Me.BRestoreProfilePath.Name = "BRestoreProfilePath"
        Me.BRestoreProfilePath.Size = New System.Drawing.Size(25, 24)
        Me.BRestoreProfilePath.TabIndex = 8
        Me.BRestoreProfilePath.UseVisualStyleBackColor = True
        '
        'LProfileErr
        '
        Me.LProfileErr.AutoSize = True
        Me.LProfileErr.ForeColor = System.Drawing.Color.Red
        Me.LProfileErr.Location = New System.Drawing.Point(92, 47)
        Me.LProfileErr.Name = "LProfileErr"
        Me.LProfileErr.Size = New System.Drawing.Size(149, 13)
        Me.LProfileErr.TabIndex = 7
        Me.LProfileErr.Text = "The specified path is incorrect"
        Me.LProfileErr.Visible = False
        '
        'BBrowseProfile
        '
        Me.BBrowseProfile.Image = My.Resources.Resources.browse
        Me.BBrowseProfile.Location = New System.Drawing.Point(380, 16)
        Me.BBrowseProfile.Name = "BBrowseProfile"
        Me.BBrowseProfile.Size = New System.Drawing.Size(25, 24)
        Me.BBrowseProfile.TabIndex = 6
        Me.BBrowseProfile.UseVisualStyleBackColor = True
        '
        'TbProfilePath
        '
        Me.TbProfilePath.Location = New System.Drawing.Point(95, 19)
        Me.TbProfilePath.Name = "TbProfilePath"
        Me.TbProfilePath.Size = New System.Drawing.Size(248, 20)
        Me.TbProfilePath.TabIndex = 5
        '
        'CbAutoSave
        '
        Me.CbAutoSave.AutoSize = True
        Me.CbAutoSave.Location = New System.Drawing.Point(6, 63)
        Me.CbAutoSave.Name = "CbAutoSave"
        Me.CbAutoSave.Size = New System.Drawing.Size(235, 17)
        Me.CbAutoSave.TabIndex = 0
        Me.CbAutoSave.Text = "Automatically save changes made to profiles"
        Me.CbAutoSave.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Profile folder:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BCheckForUpdates)
        Me.GroupBox3.Controls.Add(Me.CbAutoconfig)
        Me.GroupBox3.Controls.Add(Me.CbAutoUpdate)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 223)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(411, 66)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Updates"
        '
        'CbAutoconfig
        '
        Me.CbAutoconfig.AutoSize = True
        Me.CbAutoconfig.Location = New System.Drawing.Point(6, 42)
        Me.CbAutoconfig.Name = "CbAutoconfig"
        Me.CbAutoconfig.Size = New System.Drawing.Size(204, 17)
        Me.CbAutoconfig.TabIndex = 1
        Me.CbAutoconfig.Text = "Retrieve autoconfig information online"
        Me.CbAutoconfig.UseVisualStyleBackColor = True
        '
        'CbAutoUpdate
        '
        Me.CbAutoUpdate.AutoSize = True
        Me.CbAutoUpdate.Location = New System.Drawing.Point(6, 19)
        Me.CbAutoUpdate.Name = "CbAutoUpdate"
        Me.CbAutoUpdate.Size = New System.Drawing.Size(230, 17)
        Me.CbAutoUpdate.TabIndex = 0
        Me.CbAutoUpdate.Text = "Automatically check for updates on start-up"
        Me.CbAutoUpdate.UseVisualStyleBackColor = True
        '
        'BrowseFolder
        '
        Me.BrowseFolder.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'BCheckForUpdates
        '
        Me.BCheckForUpdates.Location = New System.Drawing.Point(294, 15)
        Me.BCheckForUpdates.Name = "BCheckForUpdates"
        Me.BCheckForUpdates.Size = New System.Drawing.Size(111, 23)
        Me.BCheckForUpdates.TabIndex = 2
        Me.BCheckForUpdates.Text = "Check for updates"
        Me.BCheckForUpdates.UseVisualStyleBackColor = True
        '
        'SettingsDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 336)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Application settings"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BBrowseGta As System.Windows.Forms.Button
    Friend WithEvents TbGtaPath As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BDetect As System.Windows.Forms.Button
    Friend WithEvents LGtaErr As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CbAutoSave As System.Windows.Forms.CheckBox
    Friend WithEvents BBrowseProfile As System.Windows.Forms.Button
    Friend WithEvents TbProfilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CbAutoUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents CbAutoconfig As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents LProfileErr As System.Windows.Forms.Label
    Friend WithEvents BRestoreProfilePath As System.Windows.Forms.Button
    Friend WithEvents BCheckForUpdates As System.Windows.Forms.Button

End Class
