<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.FlowPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddFavoriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblMore = New VelviRio.SuperLabel()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblDocuments = New VelviRio.SuperLabel()
        Me.lblMusic = New VelviRio.SuperLabel()
        Me.lblPictures = New VelviRio.SuperLabel()
        Me.lblVideos = New VelviRio.SuperLabel()
        Me.lblGames = New VelviRio.SuperLabel()
        Me.lblExplore = New VelviRio.SuperLabel()
        Me.lblOptions = New VelviRio.SuperLabel()
        Me.lblSearch = New VelviRio.SuperLabel()
        Me.lblHelp = New VelviRio.SuperLabel()
        Me.lblEject = New VelviRio.SuperLabel()
        Me.lblExit = New VelviRio.SuperLabel()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowPanel2
        '
        Me.FlowPanel2.AutoScroll = True
        Me.FlowPanel2.BackColor = System.Drawing.Color.White
        Me.FlowPanel2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FlowPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowPanel2.Location = New System.Drawing.Point(12, 12)
        Me.FlowPanel2.Name = "FlowPanel2"
        Me.FlowPanel2.Size = New System.Drawing.Size(200, 340)
        Me.FlowPanel2.TabIndex = 0
        Me.FlowPanel2.WrapContents = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddProgramToolStripMenuItem, Me.AddFavoriteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'AddProgramToolStripMenuItem
        '
        Me.AddProgramToolStripMenuItem.Name = "AddProgramToolStripMenuItem"
        Me.AddProgramToolStripMenuItem.Text = "Add a program..."
        '
        'AddFavoriteToolStripMenuItem
        '
        Me.AddFavoriteToolStripMenuItem.Name = "AddFavoriteToolStripMenuItem"
        Me.AddFavoriteToolStripMenuItem.Text = "Add a favorite..."
        '
        'lblMore
        '
        Me.lblMore.Info = ""
        Me.lblMore.Location = New System.Drawing.Point(12, 358)
        Me.lblMore.Name = "lblMore"
        Me.lblMore.TabIndex = 1
        Me.lblMore.Title = "More"
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(230, 12)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(64, 64)
        Me.lblUser.TabIndex = 2
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.lblDocuments)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblMusic)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblPictures)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblVideos)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblGames)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblExplore)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblOptions)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblSearch)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblHelp)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblEject)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblExit)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(230, 82)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(180, 310)
        Me.FlowLayoutPanel1.TabIndex = 3
        '
        'lblDocuments
        '
        Me.lblDocuments.Info = ""
        Me.lblDocuments.Name = "lblDocuments"
        Me.lblDocuments.TabIndex = 0
        Me.lblDocuments.Tag = "\Documents"
        Me.lblDocuments.Title = "Documents"
        '
        'lblMusic
        '
        Me.lblMusic.Info = ""
        Me.lblMusic.Name = "lblMusic"
        Me.lblMusic.TabIndex = 1
        Me.lblMusic.Tag = "\Documents\Music"
        Me.lblMusic.Title = "Music"
        '
        'lblPictures
        '
        Me.lblPictures.Info = ""
        Me.lblPictures.Name = "lblPictures"
        Me.lblPictures.TabIndex = 2
        Me.lblPictures.Tag = "\Documents\Pictures"
        Me.lblPictures.Title = "Pictures"
        '
        'lblVideos
        '
        Me.lblVideos.Info = ""
        Me.lblVideos.Name = "lblVideos"
        Me.lblVideos.TabIndex = 3
        Me.lblVideos.Tag = "\Documents\Videos"
        Me.lblVideos.Title = "Videos"
        '
        'lblGames
        '
        Me.lblGames.Info = ""
        Me.lblGames.Name = "lblGames"
        Me.lblGames.TabIndex = 4
        Me.lblGames.Tag = "\Documents\Games"
        Me.lblGames.Title = "Games"
        '
        'lblExplore
        '
        Me.lblExplore.Info = ""
        Me.lblExplore.Name = "lblExplore"
        Me.lblExplore.TabIndex = 5
        Me.lblExplore.Tag = ""
        Me.lblExplore.Title = "Explore"
        '
        'lblOptions
        '
        Me.lblOptions.Info = ""
        Me.lblOptions.Name = "lblOptions"
        Me.lblOptions.TabIndex = 6
        Me.lblOptions.Tag = "\Applications\_Options"
        Me.lblOptions.Title = "Options"
        '
        'lblSearch
        '
        Me.lblSearch.Info = ""
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.TabIndex = 7
        Me.lblSearch.Title = "Search"
        '
        'lblHelp
        '
        Me.lblHelp.Info = ""
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.TabIndex = 8
        Me.lblHelp.Title = "Help"
        '
        'lblEject
        '
        Me.lblEject.Info = ""
        Me.lblEject.Name = "lblEject"
        Me.lblEject.TabIndex = 9
        Me.lblEject.Title = "Eject"
        '
        'lblExit
        '
        Me.lblExit.Info = ""
        Me.lblExit.Name = "lblExit"
        Me.lblExit.TabIndex = 10
        Me.lblExit.Title = "Exit"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 400)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblMore)
        Me.Controls.Add(Me.FlowPanel2)
        Me.Name = "Form1"
        Me.Text = "iPortable"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddFavoriteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblMore As VelviRio.SuperLabel
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblDocuments As VelviRio.SuperLabel
    Friend WithEvents lblMusic As VelviRio.SuperLabel
    Friend WithEvents lblPictures As VelviRio.SuperLabel
    Friend WithEvents lblVideos As VelviRio.SuperLabel
    Friend WithEvents lblGames As VelviRio.SuperLabel
    Friend WithEvents lblExplore As VelviRio.SuperLabel
    Friend WithEvents lblOptions As VelviRio.SuperLabel
    Friend WithEvents lblSearch As VelviRio.SuperLabel
    Friend WithEvents lblHelp As VelviRio.SuperLabel
    Friend WithEvents lblEject As VelviRio.SuperLabel
    Friend WithEvents lblExit As VelviRio.SuperLabel
End Class
