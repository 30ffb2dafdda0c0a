<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabeledHorizontalTrackBar
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.MainTrackBar = New System.Windows.Forms.TrackBar()
        Me.LMin = New System.Windows.Forms.Label()
        Me.LMax = New System.Windows.Forms.Label()
        Me.LValue = New System.Windows.Forms.Label()
        Me.LabelLayout = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LabelLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTrackBar
        '
        Me.MainTrackBar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MainTrackBar.Location = New System.Drawing.Point(3, 3)
        Me.MainTrackBar.Name = "MainTrackBar"
        Me.MainTrackBar.Size = New System.Drawing.Size(196, 45)
        Me.MainTrackBar.TabIndex = 0
        '
        'LMin
        '
        Me.LMin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LMin.Location = New System.Drawing.Point(3, 0)
        Me.LMin.Name = "LMin"
        Me.LMin.Size = New System.Drawing.Size(61, 15)
        Me.LMin.TabIndex = 1
        Me.LMin.Text = "Min"
        Me.LMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LMax
        '
        Me.LMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LMax.Location = New System.Drawing.Point(137, 0)
        Me.LMax.Name = "LMax"
        Me.LMax.Size = New System.Drawing.Size(62, 15)
        Me.LMax.TabIndex = 2
        Me.LMax.Text = "Max"
        Me.LMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LValue
        '
        Me.LValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LValue.Location = New System.Drawing.Point(70, 0)
        Me.LValue.Name = "LValue"
        Me.LValue.Size = New System.Drawing.Size(61, 15)
        Me.LValue.TabIndex = 3
        Me.LValue.Text = "Value"
        Me.LValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLayout
        '
        Me.LabelLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelLayout.CausesValidation = False
        Me.LabelLayout.ColumnCount = 3
        Me.LabelLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.LabelLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.LabelLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.LabelLayout.Controls.Add(Me.LMax, 2, 0)
        Me.LabelLayout.Controls.Add(Me.LMin, 0, 0)
        Me.LabelLayout.Controls.Add(Me.LValue, 1, 0)
        Me.LabelLayout.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.LabelLayout.Location = New System.Drawing.Point(0, 31)
        Me.LabelLayout.Name = "LabelLayout"
        Me.LabelLayout.RowCount = 1
        Me.LabelLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LabelLayout.Size = New System.Drawing.Size(202, 15)
        Me.LabelLayout.TabIndex = 4
        '
        'LabeledHorizontalTrackBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LabelLayout)
        Me.Controls.Add(Me.MainTrackBar)
        Me.Name = "LabeledHorizontalTrackBar"
        Me.Size = New System.Drawing.Size(202, 45)
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LabelLayout.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents LMin As System.Windows.Forms.Label
    Friend WithEvents LMax As System.Windows.Forms.Label
    Friend WithEvents LValue As System.Windows.Forms.Label
    Friend WithEvents LabelLayout As System.Windows.Forms.TableLayoutPanel
End Class
