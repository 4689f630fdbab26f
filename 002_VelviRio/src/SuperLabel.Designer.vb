<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SuperLabel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.fPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.fPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fPanel2.SuspendLayout()
        Me.fPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'fPanel2
        '
        Me.fPanel2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.fPanel2.AutoSize = True
        Me.fPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fPanel2.Controls.Add(Me.lbl1)
        Me.fPanel2.Controls.Add(Me.lbl2)
        Me.fPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.fPanel2.Location = New System.Drawing.Point(33, 3)
        Me.fPanel2.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.fPanel2.Name = "fPanel2"
        Me.fPanel2.Size = New System.Drawing.Size(63, 26)
        Me.fPanel2.TabIndex = 3
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(0, 0)
        Me.lbl1.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(27, 13)
        Me.lbl1.TabIndex = 1
        Me.lbl1.Text = "Title"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.lbl2.Location = New System.Drawing.Point(0, 13)
        Me.lbl2.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(63, 13)
        Me.lbl2.TabIndex = 2
        Me.lbl2.Text = "Information"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fPanel1
        '
        Me.fPanel1.AutoSize = True
        Me.fPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fPanel1.BackColor = System.Drawing.Color.Transparent
        Me.fPanel1.Controls.Add(Me.PictureBox1)
        Me.fPanel1.Controls.Add(Me.fPanel2)
        Me.fPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fPanel1.Location = New System.Drawing.Point(0, 0)
        Me.fPanel1.Name = "fPanel1"
        Me.fPanel1.Size = New System.Drawing.Size(97, 32)
        Me.fPanel1.TabIndex = 1
        '
        'SuperLabel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.fPanel1)
        Me.Name = "SuperLabel"
        Me.Size = New System.Drawing.Size(97, 32)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fPanel2.ResumeLayout(False)
        Me.fPanel2.PerformLayout()
        Me.fPanel1.ResumeLayout(False)
        Me.fPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents fPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents fPanel1 As System.Windows.Forms.FlowLayoutPanel

End Class
