<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStreamer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStreamer))
        Me.OpenMedia = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlStreamerBottom = New System.Windows.Forms.Panel()
        Me.lblZoom = New System.Windows.Forms.Label()
        Me.ZOOMSLIDE = New System.Windows.Forms.TrackBar()
        Me.pnlMiddle = New System.Windows.Forms.Panel()
        Me.brwFlv = New MyWebBrowser()
        Me.brw_ScrollBar = New System.Windows.Forms.VScrollBar()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.TS_STREAMER = New System.Windows.Forms.ToolStrip()
        Me.MoviePlayerToolbar = New System.Windows.Forms.ToolStrip()
        Me.saveas1 = New System.Windows.Forms.ToolStripComboBox()
        Me.STREAMER_CONTROL = New System.Windows.Forms.ToolStripButton()
        Me.btnSHOW_MAIN = New System.Windows.Forms.ToolStripLabel()
        Me.dlButton = New System.Windows.Forms.ToolStripLabel()
        Me.btnBack = New System.Windows.Forms.ToolStripButton()
        Me.btnForward = New System.Windows.Forms.ToolStripButton()
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.stopNetPortal = New System.Windows.Forms.ToolStripButton()
        Me.btnOptions = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DOWNLOAD = New System.Windows.Forms.ToolStripMenuItem()
        Me.SCREENSIZE = New System.Windows.Forms.ToolStripMenuItem()
        Me.MAXSCREEN = New System.Windows.Forms.ToolStripMenuItem()
        Me.NORMSCREEN = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.RECORDING_RESTART = New System.Windows.Forms.ToolStripMenuItem()
        Me.CANCEL_RECORDING = New System.Windows.Forms.ToolStripMenuItem()
        Me.STOP_CONTENT = New System.Windows.Forms.ToolStripMenuItem()
        Me.STOPYOUTUBE = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CATCH_A_MOVIE = New System.Windows.Forms.ToolStripMenuItem()
        Me.GOOGLE_DRIVE_HELP = New System.Windows.Forms.ToolStripMenuItem()
        Me.MOVE_TO_BROWSER = New System.Windows.Forms.ToolStripMenuItem()
        Me.MOVE_TO_IE = New System.Windows.Forms.ToolStripMenuItem()
        Me.MOVE_TO_DEFAULT_BROWSER = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSiteLinks = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnShowSiteLinks = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAddSiteLink = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnClearSiteLinks = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnGetFlash = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnBrowseForDefaultStorage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CLEARCACHE = New System.Windows.Forms.ToolStripMenuItem()
        Me.COPY_CACHE = New System.Windows.Forms.ToolStripMenuItem()
        Me.SHOW_SCROLLBAR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblRecStatus = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnStartRecording = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRecordingHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.show_hide_ZOOM = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlStreamerBottom.SuspendLayout()
        CType(Me.ZOOMSLIDE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMiddle.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.TS_STREAMER.SuspendLayout()
        Me.MoviePlayerToolbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenMedia
        '
        Me.OpenMedia.Filter = "Flash FLV|*.flv|All File|*.*"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'pnlStreamerBottom
        '
        Me.pnlStreamerBottom.BackColor = System.Drawing.Color.Black
        Me.pnlStreamerBottom.Controls.Add(Me.lblZoom)
        Me.pnlStreamerBottom.Controls.Add(Me.ZOOMSLIDE)
        Me.pnlStreamerBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlStreamerBottom.Location = New System.Drawing.Point(0, 638)
        Me.pnlStreamerBottom.Name = "pnlStreamerBottom"
        Me.pnlStreamerBottom.Size = New System.Drawing.Size(984, 23)
        Me.pnlStreamerBottom.TabIndex = 66
        '
        'lblZoom
        '
        Me.lblZoom.AutoSize = True
        Me.lblZoom.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblZoom.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblZoom.ForeColor = System.Drawing.Color.Magenta
        Me.lblZoom.Location = New System.Drawing.Point(809, 0)
        Me.lblZoom.Name = "lblZoom"
        Me.lblZoom.Size = New System.Drawing.Size(59, 21)
        Me.lblZoom.TabIndex = 67
        Me.lblZoom.Text = "ZOOM"
        '
        'ZOOMSLIDE
        '
        Me.ZOOMSLIDE.AutoSize = False
        Me.ZOOMSLIDE.Dock = System.Windows.Forms.DockStyle.Right
        Me.ZOOMSLIDE.Location = New System.Drawing.Point(868, 0)
        Me.ZOOMSLIDE.Maximum = 250
        Me.ZOOMSLIDE.Minimum = 50
        Me.ZOOMSLIDE.Name = "ZOOMSLIDE"
        Me.ZOOMSLIDE.Size = New System.Drawing.Size(116, 23)
        Me.ZOOMSLIDE.TabIndex = 65
        Me.ZOOMSLIDE.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ZOOMSLIDE.Value = 100
        '
        'pnlMiddle
        '
        Me.pnlMiddle.BackColor = System.Drawing.Color.Black
        Me.pnlMiddle.Controls.Add(Me.brwFlv)
        Me.pnlMiddle.Controls.Add(Me.brw_ScrollBar)
        Me.pnlMiddle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMiddle.Location = New System.Drawing.Point(0, 0)
        Me.pnlMiddle.Name = "pnlMiddle"
        Me.pnlMiddle.Size = New System.Drawing.Size(984, 638)
        Me.pnlMiddle.TabIndex = 106
        '
        'brwFlv
        '
        Me.brwFlv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwFlv.Location = New System.Drawing.Point(0, 0)
        Me.brwFlv.Margin = New System.Windows.Forms.Padding(0)
        Me.brwFlv.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwFlv.Name = "brwFlv"
        Me.brwFlv.ScriptErrorsSuppressed = True
        Me.brwFlv.Size = New System.Drawing.Size(967, 638)
        Me.brwFlv.TabIndex = 108
        Me.brwFlv.Url = New System.Uri("", System.UriKind.Relative)
        '
        'brw_ScrollBar
        '
        Me.brw_ScrollBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.brw_ScrollBar.Dock = System.Windows.Forms.DockStyle.Right
        Me.brw_ScrollBar.Location = New System.Drawing.Point(967, 0)
        Me.brw_ScrollBar.Maximum = 3000
        Me.brw_ScrollBar.Minimum = 1
        Me.brw_ScrollBar.Name = "brw_ScrollBar"
        Me.brw_ScrollBar.Size = New System.Drawing.Size(17, 638)
        Me.brw_ScrollBar.SmallChange = 10
        Me.brw_ScrollBar.TabIndex = 109
        Me.brw_ScrollBar.Value = 1
        Me.brw_ScrollBar.Visible = False
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 2000
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.Black
        Me.pnlTop.Controls.Add(Me.TS_STREAMER)
        Me.pnlTop.Controls.Add(Me.MoviePlayerToolbar)
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(950, 37)
        Me.pnlTop.TabIndex = 107
        '
        'TS_STREAMER
        '
        Me.TS_STREAMER.Dock = System.Windows.Forms.DockStyle.None
        Me.TS_STREAMER.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TS_STREAMER.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.STREAMER_CONTROL, Me.btnSHOW_MAIN, Me.dlButton})
        Me.TS_STREAMER.Location = New System.Drawing.Point(0, 0)
        Me.TS_STREAMER.Name = "TS_STREAMER"
        Me.TS_STREAMER.Size = New System.Drawing.Size(168, 41)
        Me.TS_STREAMER.TabIndex = 22
        '
        'MoviePlayerToolbar
        '
        Me.MoviePlayerToolbar.AllowItemReorder = True
        Me.MoviePlayerToolbar.AutoSize = False
        Me.MoviePlayerToolbar.BackColor = System.Drawing.Color.Black
        Me.MoviePlayerToolbar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MoviePlayerToolbar.CanOverflow = False
        Me.MoviePlayerToolbar.Dock = System.Windows.Forms.DockStyle.None
        Me.MoviePlayerToolbar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MoviePlayerToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBack, Me.btnForward, Me.btnRefresh, Me.stopNetPortal, Me.btnOptions, Me.lblRecStatus, Me.saveas1})
        Me.MoviePlayerToolbar.Location = New System.Drawing.Point(168, 0)
        Me.MoviePlayerToolbar.Name = "MoviePlayerToolbar"
        Me.MoviePlayerToolbar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MoviePlayerToolbar.Size = New System.Drawing.Size(904, 39)
        Me.MoviePlayerToolbar.TabIndex = 20
        '
        'saveas1
        '
        Me.saveas1.BackColor = System.Drawing.Color.White
        Me.saveas1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.saveas1.ForeColor = System.Drawing.Color.Black
        Me.saveas1.Name = "saveas1"
        Me.saveas1.Size = New System.Drawing.Size(350, 39)
        Me.saveas1.ToolTipText = "Edit file name for your recording"
        Me.saveas1.Visible = False
        '
        'STREAMER_CONTROL
        '
        Me.STREAMER_CONTROL.BackColor = System.Drawing.Color.Black
        Me.STREAMER_CONTROL.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.STREAMER_CONTROL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STREAMER_CONTROL.ForeColor = System.Drawing.Color.White
        Me.STREAMER_CONTROL.Image = My.Resources.Resources.startool1
        Me.STREAMER_CONTROL.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.STREAMER_CONTROL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.STREAMER_CONTROL.Name = "STREAMER_CONTROL"
        Me.STREAMER_CONTROL.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.STREAMER_CONTROL.Size = New System.Drawing.Size(38, 38)
        Me.STREAMER_CONTROL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.STREAMER_CONTROL.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.STREAMER_CONTROL.ToolTipText = "HIDE / SHOW TOOLS"
        '
        'btnSHOW_MAIN
        '
        Me.btnSHOW_MAIN.AutoSize = False
        Me.btnSHOW_MAIN.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.btnSHOW_MAIN.ForeColor = System.Drawing.Color.White
        Me.btnSHOW_MAIN.Image = My.Resources.Resources.lefttarrow150x30
        Me.btnSHOW_MAIN.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSHOW_MAIN.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSHOW_MAIN.Name = "btnSHOW_MAIN"
        Me.btnSHOW_MAIN.Size = New System.Drawing.Size(105, 36)
        Me.btnSHOW_MAIN.Text = "Show Main"
        Me.btnSHOW_MAIN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSHOW_MAIN.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'dlButton
        '
        Me.dlButton.BackColor = System.Drawing.Color.Black
        Me.dlButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dlButton.ForeColor = System.Drawing.Color.DodgerBlue
        Me.dlButton.Image = My.Resources.Resources.DOWNARROW
        Me.dlButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.dlButton.Name = "dlButton"
        Me.dlButton.Size = New System.Drawing.Size(22, 38)
        Me.dlButton.Text = "DL"
        Me.dlButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.dlButton.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.dlButton.ToolTipText = "Download Video"
        '
        'btnBack
        '
        Me.btnBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnBack.Image = My.Resources.Resources.Back
        Me.btnBack.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(36, 36)
        '
        'btnForward
        '
        Me.btnForward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnForward.Image = My.Resources.Resources.Forward
        Me.btnForward.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnForward.Name = "btnForward"
        Me.btnForward.Size = New System.Drawing.Size(36, 36)
        '
        'btnRefresh
        '
        Me.btnRefresh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefresh.ForeColor = System.Drawing.Color.White
        Me.btnRefresh.Image = My.Resources.Resources.Button_Reload
        Me.btnRefresh.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(57, 36)
        Me.btnRefresh.Text = "RELOAD"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRefresh.ToolTipText = "Refresh The Video"
        '
        'stopNetPortal
        '
        Me.stopNetPortal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.stopNetPortal.ForeColor = System.Drawing.Color.Red
        Me.stopNetPortal.Image = CType(resources.GetObject("stopNetPortal.Image"), System.Drawing.Image)
        Me.stopNetPortal.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.stopNetPortal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stopNetPortal.Name = "stopNetPortal"
        Me.stopNetPortal.Size = New System.Drawing.Size(41, 36)
        Me.stopNetPortal.Text = "STOP"
        Me.stopNetPortal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.stopNetPortal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.stopNetPortal.ToolTipText = "STOP the Video or page you are viewing"
        '
        'btnOptions
        '
        Me.btnOptions.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DOWNLOAD, Me.SCREENSIZE, Me.ToolStripSeparator3, Me.RECORDING_RESTART, Me.CANCEL_RECORDING, Me.STOP_CONTENT, Me.STOPYOUTUBE, Me.ToolStripSeparator1, Me.CATCH_A_MOVIE, Me.GOOGLE_DRIVE_HELP, Me.MOVE_TO_BROWSER, Me.btnSiteLinks, Me.btnGetFlash, Me.btnBrowseForDefaultStorage, Me.ToolStripSeparator2, Me.CLEARCACHE, Me.COPY_CACHE, Me.SHOW_SCROLLBAR, Me.show_hide_ZOOM, Me.ToolStripMenuItem1})
        Me.btnOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOptions.ForeColor = System.Drawing.Color.White
        Me.btnOptions.Image = CType(resources.GetObject("btnOptions.Image"), System.Drawing.Image)
        Me.btnOptions.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOptions.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(99, 36)
        Me.btnOptions.Text = "OPTIONS"
        Me.btnOptions.ToolTipText = "RECORDING OPTIONS"
        '
        'DOWNLOAD
        '
        Me.DOWNLOAD.BackColor = System.Drawing.Color.Black
        Me.DOWNLOAD.ForeColor = System.Drawing.Color.White
        Me.DOWNLOAD.Image = CType(resources.GetObject("DOWNLOAD.Image"), System.Drawing.Image)
        Me.DOWNLOAD.Name = "DOWNLOAD"
        Me.DOWNLOAD.Size = New System.Drawing.Size(451, 26)
        Me.DOWNLOAD.Text = "DOWNLOAD VIDEO"
        Me.DOWNLOAD.Visible = False
        '
        'SCREENSIZE
        '
        Me.SCREENSIZE.BackColor = System.Drawing.Color.Black
        Me.SCREENSIZE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MAXSCREEN, Me.NORMSCREEN})
        Me.SCREENSIZE.ForeColor = System.Drawing.Color.White
        Me.SCREENSIZE.Name = "SCREENSIZE"
        Me.SCREENSIZE.Size = New System.Drawing.Size(451, 26)
        Me.SCREENSIZE.Text = "HD SETUP"
        '
        'MAXSCREEN
        '
        Me.MAXSCREEN.BackColor = System.Drawing.Color.Black
        Me.MAXSCREEN.ForeColor = System.Drawing.Color.White
        Me.MAXSCREEN.Name = "MAXSCREEN"
        Me.MAXSCREEN.Size = New System.Drawing.Size(333, 24)
        Me.MAXSCREEN.Text = "Set MAXSCREEN for better HD"
        '
        'NORMSCREEN
        '
        Me.NORMSCREEN.BackColor = System.Drawing.Color.Black
        Me.NORMSCREEN.ForeColor = System.Drawing.Color.White
        Me.NORMSCREEN.Name = "NORMSCREEN"
        Me.NORMSCREEN.Size = New System.Drawing.Size(333, 24)
        Me.NORMSCREEN.Text = "Exit MAXSCREEN"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(448, 6)
        '
        'RECORDING_RESTART
        '
        Me.RECORDING_RESTART.BackColor = System.Drawing.Color.Black
        Me.RECORDING_RESTART.ForeColor = System.Drawing.Color.White
        Me.RECORDING_RESTART.Name = "RECORDING_RESTART"
        Me.RECORDING_RESTART.Size = New System.Drawing.Size(451, 26)
        Me.RECORDING_RESTART.Text = "RE-START RECORDING"
        '
        'CANCEL_RECORDING
        '
        Me.CANCEL_RECORDING.BackColor = System.Drawing.Color.Black
        Me.CANCEL_RECORDING.ForeColor = System.Drawing.Color.White
        Me.CANCEL_RECORDING.Name = "CANCEL_RECORDING"
        Me.CANCEL_RECORDING.Size = New System.Drawing.Size(451, 26)
        Me.CANCEL_RECORDING.Text = "CANCEL RECORDING"
        '
        'STOP_CONTENT
        '
        Me.STOP_CONTENT.BackColor = System.Drawing.Color.Black
        Me.STOP_CONTENT.ForeColor = System.Drawing.Color.White
        Me.STOP_CONTENT.Image = My.Resources.Resources.Delete16
        Me.STOP_CONTENT.Name = "STOP_CONTENT"
        Me.STOP_CONTENT.Size = New System.Drawing.Size(451, 26)
        Me.STOP_CONTENT.Text = "STOP THIS VIDEO"
        '
        'STOPYOUTUBE
        '
        Me.STOPYOUTUBE.BackColor = System.Drawing.Color.Black
        Me.STOPYOUTUBE.ForeColor = System.Drawing.Color.White
        Me.STOPYOUTUBE.Image = My.Resources.Resources.Delete16
        Me.STOPYOUTUBE.Name = "STOPYOUTUBE"
        Me.STOPYOUTUBE.Size = New System.Drawing.Size(451, 26)
        Me.STOPYOUTUBE.Text = "STOP YOUTUBE VIDEO"
        Me.STOPYOUTUBE.ToolTipText = "This stops a YouTube Downloader browser video"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.BackColor = System.Drawing.Color.Black
        Me.ToolStripSeparator1.ForeColor = System.Drawing.Color.White
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(448, 6)
        '
        'CATCH_A_MOVIE
        '
        Me.CATCH_A_MOVIE.BackColor = System.Drawing.Color.Black
        Me.CATCH_A_MOVIE.ForeColor = System.Drawing.Color.White
        Me.CATCH_A_MOVIE.Name = "CATCH_A_MOVIE"
        Me.CATCH_A_MOVIE.Size = New System.Drawing.Size(451, 26)
        Me.CATCH_A_MOVIE.Text = "SHOW Catch A Movie"
        '
        'GOOGLE_DRIVE_HELP
        '
        Me.GOOGLE_DRIVE_HELP.BackColor = System.Drawing.Color.Black
        Me.GOOGLE_DRIVE_HELP.ForeColor = System.Drawing.Color.White
        Me.GOOGLE_DRIVE_HELP.Name = "GOOGLE_DRIVE_HELP"
        Me.GOOGLE_DRIVE_HELP.Size = New System.Drawing.Size(451, 26)
        Me.GOOGLE_DRIVE_HELP.Text = "Shared Google Drive Movie HELP"
        Me.GOOGLE_DRIVE_HELP.Visible = False
        '
        'MOVE_TO_BROWSER
        '
        Me.MOVE_TO_BROWSER.BackColor = System.Drawing.Color.Black
        Me.MOVE_TO_BROWSER.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MOVE_TO_IE, Me.MOVE_TO_DEFAULT_BROWSER})
        Me.MOVE_TO_BROWSER.ForeColor = System.Drawing.Color.White
        Me.MOVE_TO_BROWSER.Name = "MOVE_TO_BROWSER"
        Me.MOVE_TO_BROWSER.Size = New System.Drawing.Size(451, 26)
        Me.MOVE_TO_BROWSER.Text = "OPEN THIS IN YOUR BROWSER"
        '
        'MOVE_TO_IE
        '
        Me.MOVE_TO_IE.BackColor = System.Drawing.Color.Black
        Me.MOVE_TO_IE.ForeColor = System.Drawing.Color.White
        Me.MOVE_TO_IE.Name = "MOVE_TO_IE"
        Me.MOVE_TO_IE.Size = New System.Drawing.Size(379, 24)
        Me.MOVE_TO_IE.Text = "Internet Explorer (To Record a Video)"
        '
        'MOVE_TO_DEFAULT_BROWSER
        '
        Me.MOVE_TO_DEFAULT_BROWSER.BackColor = System.Drawing.Color.Black
        Me.MOVE_TO_DEFAULT_BROWSER.ForeColor = System.Drawing.Color.White
        Me.MOVE_TO_DEFAULT_BROWSER.Name = "MOVE_TO_DEFAULT_BROWSER"
        Me.MOVE_TO_DEFAULT_BROWSER.Size = New System.Drawing.Size(379, 24)
        Me.MOVE_TO_DEFAULT_BROWSER.Text = "Your DEFAULT Browser"
        '
        'btnSiteLinks
        '
        Me.btnSiteLinks.BackColor = System.Drawing.Color.Black
        Me.btnSiteLinks.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSiteLinks.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnShowSiteLinks, Me.btnAddSiteLink, Me.btnClearSiteLinks, Me.CloseMenuToolStripMenuItem})
        Me.btnSiteLinks.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSiteLinks.ForeColor = System.Drawing.Color.White
        Me.btnSiteLinks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSiteLinks.Name = "btnSiteLinks"
        Me.btnSiteLinks.Size = New System.Drawing.Size(451, 26)
        Me.btnSiteLinks.Text = "My Links"
        Me.btnSiteLinks.ToolTipText = "My Links"
        '
        'btnShowSiteLinks
        '
        Me.btnShowSiteLinks.Name = "btnShowSiteLinks"
        Me.btnShowSiteLinks.Size = New System.Drawing.Size(447, 26)
        Me.btnShowSiteLinks.Text = "Show My Links I added to the list to view or play"
        '
        'btnAddSiteLink
        '
        Me.btnAddSiteLink.Name = "btnAddSiteLink"
        Me.btnAddSiteLink.Size = New System.Drawing.Size(447, 26)
        Me.btnAddSiteLink.Text = "Save a Link to the current page to recall later"
        '
        'btnClearSiteLinks
        '
        Me.btnClearSiteLinks.Name = "btnClearSiteLinks"
        Me.btnClearSiteLinks.Size = New System.Drawing.Size(447, 26)
        Me.btnClearSiteLinks.Text = "The list is to long - Clear It"
        '
        'CloseMenuToolStripMenuItem
        '
        Me.CloseMenuToolStripMenuItem.Name = "CloseMenuToolStripMenuItem"
        Me.CloseMenuToolStripMenuItem.Size = New System.Drawing.Size(447, 26)
        Me.CloseMenuToolStripMenuItem.Text = "(Close Menu)"
        '
        'btnGetFlash
        '
        Me.btnGetFlash.BackColor = System.Drawing.Color.Black
        Me.btnGetFlash.ForeColor = System.Drawing.Color.White
        Me.btnGetFlash.Name = "btnGetFlash"
        Me.btnGetFlash.Size = New System.Drawing.Size(451, 26)
        Me.btnGetFlash.Text = "Get the Latest Flash Version"
        '
        'btnBrowseForDefaultStorage
        '
        Me.btnBrowseForDefaultStorage.BackColor = System.Drawing.Color.Black
        Me.btnBrowseForDefaultStorage.ForeColor = System.Drawing.Color.White
        Me.btnBrowseForDefaultStorage.Name = "btnBrowseForDefaultStorage"
        Me.btnBrowseForDefaultStorage.Size = New System.Drawing.Size(451, 26)
        Me.btnBrowseForDefaultStorage.Text = "Change the 'braneDor Movies' Storage location"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(448, 6)
        '
        'CLEARCACHE
        '
        Me.CLEARCACHE.BackColor = System.Drawing.Color.Black
        Me.CLEARCACHE.ForeColor = System.Drawing.Color.White
        Me.CLEARCACHE.Name = "CLEARCACHE"
        Me.CLEARCACHE.Size = New System.Drawing.Size(451, 26)
        Me.CLEARCACHE.Text = "Clear the cache - The recording won't start !"
        '
        'COPY_CACHE
        '
        Me.COPY_CACHE.BackColor = System.Drawing.Color.Black
        Me.COPY_CACHE.ForeColor = System.Drawing.Color.White
        Me.COPY_CACHE.Name = "COPY_CACHE"
        Me.COPY_CACHE.Size = New System.Drawing.Size(451, 26)
        Me.COPY_CACHE.Text = "COPY MOVIE CACHE FILE (if available)"
        '
        'SHOW_SCROLLBAR
        '
        Me.SHOW_SCROLLBAR.BackColor = System.Drawing.Color.Black
        Me.SHOW_SCROLLBAR.ForeColor = System.Drawing.Color.White
        Me.SHOW_SCROLLBAR.Name = "SHOW_SCROLLBAR"
        Me.SHOW_SCROLLBAR.Size = New System.Drawing.Size(451, 26)
        Me.SHOW_SCROLLBAR.Text = "Hide / Show  vertical scrollbar control"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(451, 26)
        Me.ToolStripMenuItem1.Text = "(Close Menu)"
        '
        'lblRecStatus
        '
        Me.lblRecStatus.BackgroundImage = CType(resources.GetObject("lblRecStatus.BackgroundImage"), System.Drawing.Image)
        Me.lblRecStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.lblRecStatus.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnStartRecording, Me.btnRecordingHelp})
        Me.lblRecStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecStatus.ForeColor = System.Drawing.Color.White
        Me.lblRecStatus.Image = My.Resources.Resources.REC
        Me.lblRecStatus.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblRecStatus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblRecStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.lblRecStatus.Name = "lblRecStatus"
        Me.lblRecStatus.Size = New System.Drawing.Size(49, 39)
        Me.lblRecStatus.Text = "CLICK HERE TO ATTEMPT TO RECORD AN ACTIVE VIDEO STREAM"
        '
        'btnStartRecording
        '
        Me.btnStartRecording.Name = "btnStartRecording"
        Me.btnStartRecording.Size = New System.Drawing.Size(224, 22)
        Me.btnStartRecording.Text = "START the Recording Process"
        '
        'btnRecordingHelp
        '
        Me.btnRecordingHelp.BackColor = System.Drawing.Color.Black
        Me.btnRecordingHelp.ForeColor = System.Drawing.Color.White
        Me.btnRecordingHelp.Name = "btnRecordingHelp"
        Me.btnRecordingHelp.Size = New System.Drawing.Size(224, 22)
        Me.btnRecordingHelp.Text = "HELP - Recording Help"
        '
        'show_hide_ZOOM
        '
        Me.show_hide_ZOOM.BackColor = System.Drawing.Color.Black
        Me.show_hide_ZOOM.ForeColor = System.Drawing.Color.White
        Me.show_hide_ZOOM.Name = "show_hide_ZOOM"
        Me.show_hide_ZOOM.Size = New System.Drawing.Size(451, 26)
        Me.show_hide_ZOOM.Text = "SHOW / HIDE ZOOM CONTROL"
        '
        'frmStreamer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.pnlMiddle)
        Me.Controls.Add(Me.pnlStreamerBottom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStreamer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Streamer + Recorder + Downloader + Ad Ignore"
        Me.pnlStreamerBottom.ResumeLayout(False)
        Me.pnlStreamerBottom.PerformLayout()
        CType(Me.ZOOMSLIDE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddle.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.TS_STREAMER.ResumeLayout(False)
        Me.TS_STREAMER.PerformLayout()
        Me.MoviePlayerToolbar.ResumeLayout(False)
        Me.MoviePlayerToolbar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenMedia As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents pnlStreamerBottom As System.Windows.Forms.Panel
    Friend WithEvents lblZoom As System.Windows.Forms.Label
    Friend WithEvents ZOOMSLIDE As System.Windows.Forms.TrackBar
    Friend WithEvents pnlMiddle As System.Windows.Forms.Panel
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents TS_STREAMER As System.Windows.Forms.ToolStrip
    Friend WithEvents MoviePlayerToolbar As System.Windows.Forms.ToolStrip
    Friend WithEvents btnBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOptions As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RECORDING_RESTART As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CANCEL_RECORDING As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnGetFlash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CLEARCACHE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnBrowseForDefaultStorage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents saveas1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents COPY_CACHE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents brwFlv As MyWebBrowser
    Friend WithEvents brw_ScrollBar As System.Windows.Forms.VScrollBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents stopNetPortal As System.Windows.Forms.ToolStripButton
    Friend WithEvents MOVE_TO_BROWSER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DOWNLOAD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STOP_CONTENT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SCREENSIZE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MAXSCREEN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NORMSCREEN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CATCH_A_MOVIE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnSiteLinks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAddSiteLink As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnShowSiteLinks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnClearSiteLinks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SHOW_SCROLLBAR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MOVE_TO_IE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MOVE_TO_DEFAULT_BROWSER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STREAMER_CONTROL As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GOOGLE_DRIVE_HELP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dlButton As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnSHOW_MAIN As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lblRecStatus As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btnStartRecording As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRecordingHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STOPYOUTUBE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents show_hide_ZOOM As System.Windows.Forms.ToolStripMenuItem
End Class
