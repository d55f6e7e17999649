#Region " -- frmMain -- "
Partial Public Class frmMain

	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart2()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		'
		'pnlWikiSearch
		'
		Me.pnlWikiSearch.Location = New System.Drawing.Point(16, 394)
		Me.pnlWikiSearch.Name = "pnlWikiSearch"
		Me.pnlWikiSearch.Size = New System.Drawing.Size(880, 50)
		Me.pnlWikiSearch.TabIndex = 8
		Me.pnlWikiSearch.Visible = False
		'
		'ToolStrip6
		'
		Me.ToolStrip6.AutoSize = False
		Me.ToolStrip6.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.ToolStrip6.BackgroundImage = CType(resources.GetObject("ToolStrip6.BackgroundImage"), System.Drawing.Image)
		Me.ToolStrip6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ToolStrip6.Dock = System.Windows.Forms.DockStyle.None
		Me.ToolStrip6.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBackFilmSearch, Me.btnForwardFilmSearch, Me.btnRefreshFilmSearch})
		Me.ToolStrip6.Location = New System.Drawing.Point(4, 5)
		Me.ToolStrip6.Name = "ToolStrip6"
		Me.ToolStrip6.Size = New System.Drawing.Size(104, 21)
		Me.ToolStrip6.TabIndex = 58
		Me.ToolStrip6.Text = "ToolStrip6"
		'
		'btnBackFilmSearch
		'
		Me.btnBackFilmSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnBackFilmSearch.Image = CType(resources.GetObject("btnBackFilmSearch.Image"), System.Drawing.Image)
		Me.btnBackFilmSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnBackFilmSearch.Name = "btnBackFilmSearch"
		Me.btnBackFilmSearch.Size = New System.Drawing.Size(16, 18)
		Me.btnBackFilmSearch.ToolTipText = "go Back "
		'
		'btnForwardFilmSearch
		'
		Me.btnForwardFilmSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnForwardFilmSearch.Image = CType(resources.GetObject("btnForwardFilmSearch.Image"), System.Drawing.Image)
		Me.btnForwardFilmSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnForwardFilmSearch.Name = "btnForwardFilmSearch"
		Me.btnForwardFilmSearch.Size = New System.Drawing.Size(16, 18)
		Me.btnForwardFilmSearch.ToolTipText = "go Forward"
		'
		'btnRefreshFilmSearch
		'
		Me.btnRefreshFilmSearch.BackColor = System.Drawing.Color.Transparent
		Me.btnRefreshFilmSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.btnRefreshFilmSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnRefreshFilmSearch.Image = CType(resources.GetObject("btnRefreshFilmSearch.Image"), System.Drawing.Image)
		Me.btnRefreshFilmSearch.ImageTransparentColor = System.Drawing.Color.White
		Me.btnRefreshFilmSearch.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
		Me.btnRefreshFilmSearch.Name = "btnRefreshFilmSearch"
		Me.btnRefreshFilmSearch.Size = New System.Drawing.Size(16, 18)
		Me.btnRefreshFilmSearch.ToolTipText = "Refresh"
		'
		'brwFilmSearch
		'
		Me.brwFilmSearch.Dock = System.Windows.Forms.DockStyle.Fill
		Me.brwFilmSearch.Location = New System.Drawing.Point(0, 29)
		Me.brwFilmSearch.MinimumSize = New System.Drawing.Size(20, 20)
		Me.brwFilmSearch.Name = "brwFilmSearch"
		Me.brwFilmSearch.ScriptErrorsSuppressed = True
		Me.brwFilmSearch.Size = New System.Drawing.Size(880, 21)
		Me.brwFilmSearch.TabIndex = 54
		Me.brwFilmSearch.Url = New System.Uri("", System.UriKind.Relative)
		'
		'WIKI_INSTRUCT
		'
		Me.WIKI_INSTRUCT.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.WIKI_INSTRUCT.BackgroundImage = CType(resources.GetObject("WIKI_INSTRUCT.BackgroundImage"), System.Drawing.Image)
		Me.WIKI_INSTRUCT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.WIKI_INSTRUCT.Dock = System.Windows.Forms.DockStyle.Top
		Me.WIKI_INSTRUCT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.WIKI_INSTRUCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.WIKI_INSTRUCT.ForeColor = System.Drawing.Color.White
		Me.WIKI_INSTRUCT.Location = New System.Drawing.Point(0, 0)
		Me.WIKI_INSTRUCT.Name = "WIKI_INSTRUCT"
		Me.WIKI_INSTRUCT.Size = New System.Drawing.Size(880, 29)
		Me.WIKI_INSTRUCT.TabIndex = 53
		Me.WIKI_INSTRUCT.UseVisualStyleBackColor = False
		'
		'pnlCrackleSearch
		'
		Me.pnlCrackleSearch.BackColor = System.Drawing.Color.Black
		Me.pnlCrackleSearch.Controls.Add(Me.ToolStrip8)
		Me.pnlCrackleSearch.Controls.Add(Me.brwOnlineSearch)
		Me.pnlCrackleSearch.Controls.Add(Me.Button10)
		Me.pnlCrackleSearch.Location = New System.Drawing.Point(16, 331)
		Me.pnlCrackleSearch.Name = "pnlCrackleSearch"
		Me.pnlCrackleSearch.Size = New System.Drawing.Size(880, 50)
		Me.pnlCrackleSearch.TabIndex = 2
		Me.pnlCrackleSearch.Visible = False
		'
		'ToolStrip8
		'
		Me.ToolStrip8.AutoSize = False
		Me.ToolStrip8.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.ToolStrip8.BackgroundImage = CType(resources.GetObject("ToolStrip8.BackgroundImage"), System.Drawing.Image)
		Me.ToolStrip8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ToolStrip8.Dock = System.Windows.Forms.DockStyle.None
		Me.ToolStrip8.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.ToolStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBackOnlineSearch, Me.btnForwardOnlineSearch, Me.btnRefreshOnlineSearch, Me.btnMoveVidToStreamerRecorder})
		Me.ToolStrip8.Location = New System.Drawing.Point(0, 4)
		Me.ToolStrip8.Name = "ToolStrip8"
		Me.ToolStrip8.Size = New System.Drawing.Size(225, 21)
		Me.ToolStrip8.TabIndex = 57
		Me.ToolStrip8.Text = "ToolStrip8"
		'
		'btnBackOnlineSearch
		'
		Me.btnBackOnlineSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnBackOnlineSearch.Image = CType(resources.GetObject("btnBackOnlineSearch.Image"), System.Drawing.Image)
		Me.btnBackOnlineSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnBackOnlineSearch.Name = "btnBackOnlineSearch"
		Me.btnBackOnlineSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnBackOnlineSearch.ToolTipText = "go Back "
		'
		'btnForwardOnlineSearch
		'
		Me.btnForwardOnlineSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnForwardOnlineSearch.Image = CType(resources.GetObject("btnForwardOnlineSearch.Image"), System.Drawing.Image)
		Me.btnForwardOnlineSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnForwardOnlineSearch.Name = "btnForwardOnlineSearch"
		Me.btnForwardOnlineSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnForwardOnlineSearch.ToolTipText = "go Forward"
		'
		'btnRefreshOnlineSearch
		'
		Me.btnRefreshOnlineSearch.BackColor = System.Drawing.Color.Transparent
		Me.btnRefreshOnlineSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.btnRefreshOnlineSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnRefreshOnlineSearch.Image = CType(resources.GetObject("btnRefreshOnlineSearch.Image"), System.Drawing.Image)
		Me.btnRefreshOnlineSearch.ImageTransparentColor = System.Drawing.Color.White
		Me.btnRefreshOnlineSearch.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
		Me.btnRefreshOnlineSearch.Name = "btnRefreshOnlineSearch"
		Me.btnRefreshOnlineSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnRefreshOnlineSearch.ToolTipText = "Refresh"
		'
		'btnMoveVidToStreamerRecorder
		'
		Me.btnMoveVidToStreamerRecorder.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnMoveVidToStreamerRecorder.Image = CType(resources.GetObject("btnMoveVidToStreamerRecorder.Image"), System.Drawing.Image)
		Me.btnMoveVidToStreamerRecorder.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnMoveVidToStreamerRecorder.Name = "btnMoveVidToStreamerRecorder"
		Me.btnMoveVidToStreamerRecorder.Size = New System.Drawing.Size(179, 17)
		Me.btnMoveVidToStreamerRecorder.Text = "Move Vid To Streamer && Recorder"
		Me.btnMoveVidToStreamerRecorder.ToolTipText = "Move video to avoid popups ONLY  AFTER Video will play !!"
		'
		'brwOnlineSearch
		'
		Me.brwOnlineSearch.Dock = System.Windows.Forms.DockStyle.Fill
		Me.brwOnlineSearch.Location = New System.Drawing.Point(0, 29)
		Me.brwOnlineSearch.MinimumSize = New System.Drawing.Size(20, 20)
		Me.brwOnlineSearch.Name = "brwOnlineSearch"
		Me.brwOnlineSearch.ScriptErrorsSuppressed = True
		Me.brwOnlineSearch.Size = New System.Drawing.Size(880, 21)
		Me.brwOnlineSearch.TabIndex = 51
		'
		'Button10
		'
		Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
		Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Button10.Dock = System.Windows.Forms.DockStyle.Top
		Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
		Me.Button10.ForeColor = System.Drawing.Color.Gold
		Me.Button10.Location = New System.Drawing.Point(0, 0)
		Me.Button10.Name = "Button10"
		Me.Button10.Size = New System.Drawing.Size(880, 29)
		Me.Button10.TabIndex = 52
		Me.Button10.Text = "ALL Sites Watch Online  Results"
		Me.Button10.UseVisualStyleBackColor = False
		'
		'pnlVioozSearch
		'
		Me.pnlVioozSearch.BackColor = System.Drawing.Color.Black
		Me.pnlVioozSearch.Controls.Add(Me.TSearch5)
		Me.pnlVioozSearch.Controls.Add(Me.brwVioozSearch)
		Me.pnlVioozSearch.Controls.Add(Me.Button5)
		Me.pnlVioozSearch.Location = New System.Drawing.Point(16, 272)
		Me.pnlVioozSearch.Name = "pnlVioozSearch"
		Me.pnlVioozSearch.Size = New System.Drawing.Size(880, 50)
		Me.pnlVioozSearch.TabIndex = 9
		Me.pnlVioozSearch.Visible = False
		'
		'TSearch5
		'
		Me.TSearch5.AutoSize = False
		Me.TSearch5.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.TSearch5.BackgroundImage = CType(resources.GetObject("TSearch5.BackgroundImage"), System.Drawing.Image)
		Me.TSearch5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.TSearch5.Dock = System.Windows.Forms.DockStyle.None
		Me.TSearch5.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.TSearch5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBackVIOOZSearch, Me.btnForwardVIOOZSearch, Me.btnRefreshVIOOZSearch, Me.ToolStripDropDownButton2})
		Me.TSearch5.Location = New System.Drawing.Point(0, 4)
		Me.TSearch5.Name = "TSearch5"
		Me.TSearch5.Size = New System.Drawing.Size(217, 21)
		Me.TSearch5.TabIndex = 59
		Me.TSearch5.Text = "ToolStrip7"
		'
		'btnBackVIOOZSearch
		'
		Me.btnBackVIOOZSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnBackVIOOZSearch.Image = CType(resources.GetObject("btnBackVIOOZSearch.Image"), System.Drawing.Image)
		Me.btnBackVIOOZSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnBackVIOOZSearch.Name = "btnBackVIOOZSearch"
		Me.btnBackVIOOZSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnBackVIOOZSearch.ToolTipText = "go Back "
		'
		'btnForwardVIOOZSearch
		'
		Me.btnForwardVIOOZSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnForwardVIOOZSearch.Image = CType(resources.GetObject("btnForwardVIOOZSearch.Image"), System.Drawing.Image)
		Me.btnForwardVIOOZSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnForwardVIOOZSearch.Name = "btnForwardVIOOZSearch"
		Me.btnForwardVIOOZSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnForwardVIOOZSearch.ToolTipText = "go Forward"
		'
		'btnRefreshVIOOZSearch
		'
		Me.btnRefreshVIOOZSearch.BackColor = System.Drawing.Color.Transparent
		Me.btnRefreshVIOOZSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.btnRefreshVIOOZSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnRefreshVIOOZSearch.Image = CType(resources.GetObject("btnRefreshVIOOZSearch.Image"), System.Drawing.Image)
		Me.btnRefreshVIOOZSearch.ImageTransparentColor = System.Drawing.Color.White
		Me.btnRefreshVIOOZSearch.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
		Me.btnRefreshVIOOZSearch.Name = "btnRefreshVIOOZSearch"
		Me.btnRefreshVIOOZSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnRefreshVIOOZSearch.ToolTipText = "Refresh"
		'
		'ToolStripDropDownButton2
		'
		Me.ToolStripDropDownButton2.BackgroundImage = CType(resources.GetObject("ToolStripDropDownButton2.BackgroundImage"), System.Drawing.Image)
		Me.ToolStripDropDownButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnGotoViooz, Me.btnRefreshViooz})
		Me.ToolStripDropDownButton2.ForeColor = System.Drawing.Color.White
		Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
		Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(58, 18)
		Me.ToolStripDropDownButton2.Text = "Options"
		'
		'btnGotoViooz
		'
		Me.btnGotoViooz.BackgroundImage = CType(resources.GetObject("btnGotoViooz.BackgroundImage"), System.Drawing.Image)
		Me.btnGotoViooz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnGotoViooz.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnGotoViooz.ForeColor = System.Drawing.Color.White
		Me.btnGotoViooz.Name = "btnGotoViooz"
		Me.btnGotoViooz.Size = New System.Drawing.Size(170, 22)
		Me.btnGotoViooz.Text = "Goto viooz.ac"
		'
		'btnRefreshViooz
		'
		Me.btnRefreshViooz.BackgroundImage = CType(resources.GetObject("btnRefreshViooz.BackgroundImage"), System.Drawing.Image)
		Me.btnRefreshViooz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnRefreshViooz.ForeColor = System.Drawing.Color.White
		Me.btnRefreshViooz.Name = "btnRefreshViooz"
		Me.btnRefreshViooz.Size = New System.Drawing.Size(170, 22)
		Me.btnRefreshViooz.Text = "Refresh Site Search"
		'
		'brwVioozSearch
		'
		Me.brwVioozSearch.Dock = System.Windows.Forms.DockStyle.Fill
		Me.brwVioozSearch.Location = New System.Drawing.Point(0, 29)
		Me.brwVioozSearch.MinimumSize = New System.Drawing.Size(20, 20)
		Me.brwVioozSearch.Name = "brwVioozSearch"
		Me.brwVioozSearch.ScriptErrorsSuppressed = True
		Me.brwVioozSearch.Size = New System.Drawing.Size(880, 21)
		Me.brwVioozSearch.TabIndex = 54
		'
		'Button5
		'
		Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
		Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Button5.Dock = System.Windows.Forms.DockStyle.Top
		Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
		Me.Button5.ForeColor = System.Drawing.Color.Gold
		Me.Button5.Location = New System.Drawing.Point(0, 0)
		Me.Button5.Name = "Button5"
		Me.Button5.Size = New System.Drawing.Size(880, 29)
		Me.Button5.TabIndex = 53
		Me.Button5.Text = "viooz.ac Results"
		Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Button5.UseVisualStyleBackColor = False
		'
		'pnlLevidiaSearch
		'
		Me.pnlLevidiaSearch.BackColor = System.Drawing.Color.Black
		Me.pnlLevidiaSearch.Controls.Add(Me.TSEarch3)
		Me.pnlLevidiaSearch.Controls.Add(Me.brwLevidiaSearch)
		Me.pnlLevidiaSearch.Controls.Add(Me.Button1)
		Me.pnlLevidiaSearch.Location = New System.Drawing.Point(19, 216)
		Me.pnlLevidiaSearch.Name = "pnlLevidiaSearch"
		Me.pnlLevidiaSearch.Size = New System.Drawing.Size(880, 50)
		Me.pnlLevidiaSearch.TabIndex = 6
		Me.pnlLevidiaSearch.Visible = False
		'
		'TSEarch3
		'
		Me.TSEarch3.AutoSize = False
		Me.TSEarch3.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.TSEarch3.BackgroundImage = CType(resources.GetObject("TSEarch3.BackgroundImage"), System.Drawing.Image)
		Me.TSEarch3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.TSEarch3.Dock = System.Windows.Forms.DockStyle.None
		Me.TSEarch3.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.TSEarch3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBackLevidiaSearch, Me.btnForwardLevidiaSearch, Me.btnRefreshLevidiaSearch, Me.btnLevidiaOptions})
		Me.TSEarch3.Location = New System.Drawing.Point(0, 4)
		Me.TSEarch3.Name = "TSEarch3"
		Me.TSEarch3.Size = New System.Drawing.Size(214, 21)
		Me.TSEarch3.TabIndex = 57
		Me.TSEarch3.Text = "ToolStrip5"
		'
		'btnBackLevidiaSearch
		'
		Me.btnBackLevidiaSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnBackLevidiaSearch.Image = CType(resources.GetObject("btnBackLevidiaSearch.Image"), System.Drawing.Image)
		Me.btnBackLevidiaSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnBackLevidiaSearch.Name = "btnBackLevidiaSearch"
		Me.btnBackLevidiaSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnBackLevidiaSearch.ToolTipText = "go Back "
		'
		'btnForwardLevidiaSearch
		'
		Me.btnForwardLevidiaSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnForwardLevidiaSearch.Image = CType(resources.GetObject("btnForwardLevidiaSearch.Image"), System.Drawing.Image)
		Me.btnForwardLevidiaSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnForwardLevidiaSearch.Name = "btnForwardLevidiaSearch"
		Me.btnForwardLevidiaSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnForwardLevidiaSearch.ToolTipText = "go Forward"
		'
		'btnRefreshLevidiaSearch
		'
		Me.btnRefreshLevidiaSearch.BackColor = System.Drawing.Color.Transparent
		Me.btnRefreshLevidiaSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.btnRefreshLevidiaSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnRefreshLevidiaSearch.Image = CType(resources.GetObject("btnRefreshLevidiaSearch.Image"), System.Drawing.Image)
		Me.btnRefreshLevidiaSearch.ImageTransparentColor = System.Drawing.Color.White
		Me.btnRefreshLevidiaSearch.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
		Me.btnRefreshLevidiaSearch.Name = "btnRefreshLevidiaSearch"
		Me.btnRefreshLevidiaSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnRefreshLevidiaSearch.ToolTipText = "Refresh"
		'
		'btnLevidiaOptions
		'
		Me.btnLevidiaOptions.BackgroundImage = CType(resources.GetObject("btnLevidiaOptions.BackgroundImage"), System.Drawing.Image)
		Me.btnLevidiaOptions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnLevidiaOptions.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnLevidiaOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnGotoLevidia, Me.btnRefreshLevidiaSiteSearch})
		Me.btnLevidiaOptions.ForeColor = System.Drawing.Color.White
		Me.btnLevidiaOptions.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnLevidiaOptions.Name = "btnLevidiaOptions"
		Me.btnLevidiaOptions.Size = New System.Drawing.Size(58, 18)
		Me.btnLevidiaOptions.Text = "Options"
		'
		'btnGotoLevidia
		'
		Me.btnGotoLevidia.BackgroundImage = CType(resources.GetObject("btnGotoLevidia.BackgroundImage"), System.Drawing.Image)
		Me.btnGotoLevidia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnGotoLevidia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnGotoLevidia.ForeColor = System.Drawing.Color.White
		Me.btnGotoLevidia.Name = "btnGotoLevidia"
		Me.btnGotoLevidia.Size = New System.Drawing.Size(170, 22)
		Me.btnGotoLevidia.Text = "Goto Levidia"
		'
		'btnRefreshLevidiaSiteSearch
		'
		Me.btnRefreshLevidiaSiteSearch.BackgroundImage = CType(resources.GetObject("btnRefreshLevidiaSiteSearch.BackgroundImage"), System.Drawing.Image)
		Me.btnRefreshLevidiaSiteSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnRefreshLevidiaSiteSearch.ForeColor = System.Drawing.Color.White
		Me.btnRefreshLevidiaSiteSearch.Name = "btnRefreshLevidiaSiteSearch"
		Me.btnRefreshLevidiaSiteSearch.Size = New System.Drawing.Size(170, 22)
		Me.btnRefreshLevidiaSiteSearch.Text = "Refresh Site Search"
		'
		'brwLevidiaSearch
		'
		Me.brwLevidiaSearch.Dock = System.Windows.Forms.DockStyle.Fill
		Me.brwLevidiaSearch.Location = New System.Drawing.Point(0, 29)
		Me.brwLevidiaSearch.MinimumSize = New System.Drawing.Size(20, 20)
		Me.brwLevidiaSearch.Name = "brwLevidiaSearch"
		Me.brwLevidiaSearch.ScriptErrorsSuppressed = True
		Me.brwLevidiaSearch.Size = New System.Drawing.Size(880, 21)
		Me.brwLevidiaSearch.TabIndex = 54
		'
		'Button1
		'
		Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
		Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Button1.Dock = System.Windows.Forms.DockStyle.Top
		Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
		Me.Button1.ForeColor = System.Drawing.Color.Gold
		Me.Button1.Location = New System.Drawing.Point(0, 0)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(880, 29)
		Me.Button1.TabIndex = 53
		Me.Button1.Text = "Levidia.ch  Results"
		Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Button1.UseVisualStyleBackColor = False
		'
		'pnlPutlockerBZSearch
		'
		Me.pnlPutlockerBZSearch.BackColor = System.Drawing.Color.Black
		Me.pnlPutlockerBZSearch.Controls.Add(Me.TSearch4)
		Me.pnlPutlockerBZSearch.Controls.Add(Me.brwPutlockerBZ)
		Me.pnlPutlockerBZSearch.Controls.Add(Me.Button2)
		Me.pnlPutlockerBZSearch.Location = New System.Drawing.Point(19, 150)
		Me.pnlPutlockerBZSearch.Name = "pnlPutlockerBZSearch"
		Me.pnlPutlockerBZSearch.Size = New System.Drawing.Size(880, 50)
		Me.pnlPutlockerBZSearch.TabIndex = 7
		Me.pnlPutlockerBZSearch.Visible = False
		'
		'TSearch4
		'
		Me.TSearch4.AutoSize = False
		Me.TSearch4.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.TSearch4.BackgroundImage = CType(resources.GetObject("TSearch4.BackgroundImage"), System.Drawing.Image)
		Me.TSearch4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.TSearch4.Dock = System.Windows.Forms.DockStyle.None
		Me.TSearch4.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.TSearch4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBackPutlockerBZSearch, Me.btnForwardPutlockerBZSearch, Me.btnRefreshPutlockerBZ, Me.ToolStripDropDownButton1})
		Me.TSearch4.Location = New System.Drawing.Point(0, 4)
		Me.TSearch4.Name = "TSearch4"
		Me.TSearch4.Size = New System.Drawing.Size(214, 21)
		Me.TSearch4.TabIndex = 57
		Me.TSearch4.Text = "ToolStrip4"
		'
		'btnBackPutlockerBZSearch
		'
		Me.btnBackPutlockerBZSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnBackPutlockerBZSearch.Image = CType(resources.GetObject("btnBackPutlockerBZSearch.Image"), System.Drawing.Image)
		Me.btnBackPutlockerBZSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnBackPutlockerBZSearch.Name = "btnBackPutlockerBZSearch"
		Me.btnBackPutlockerBZSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnBackPutlockerBZSearch.ToolTipText = "go Back "
		'
		'btnForwardPutlockerBZSearch
		'
		Me.btnForwardPutlockerBZSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnForwardPutlockerBZSearch.Image = CType(resources.GetObject("btnForwardPutlockerBZSearch.Image"), System.Drawing.Image)
		Me.btnForwardPutlockerBZSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnForwardPutlockerBZSearch.Name = "btnForwardPutlockerBZSearch"
		Me.btnForwardPutlockerBZSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnForwardPutlockerBZSearch.ToolTipText = "go Forward"
		'
		'btnRefreshPutlockerBZ
		'
		Me.btnRefreshPutlockerBZ.BackColor = System.Drawing.Color.Transparent
		Me.btnRefreshPutlockerBZ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.btnRefreshPutlockerBZ.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnRefreshPutlockerBZ.Image = CType(resources.GetObject("btnRefreshPutlockerBZ.Image"), System.Drawing.Image)
		Me.btnRefreshPutlockerBZ.ImageTransparentColor = System.Drawing.Color.White
		Me.btnRefreshPutlockerBZ.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
		Me.btnRefreshPutlockerBZ.Name = "btnRefreshPutlockerBZ"
		Me.btnRefreshPutlockerBZ.Size = New System.Drawing.Size(23, 18)
		Me.btnRefreshPutlockerBZ.ToolTipText = "Refresh"
		'
		'ToolStripDropDownButton1
		'
		Me.ToolStripDropDownButton1.BackgroundImage = CType(resources.GetObject("ToolStripDropDownButton1.BackgroundImage"), System.Drawing.Image)
		Me.ToolStripDropDownButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnGotoPutlockerBZ, Me.btnRefreshPutlockerBZSearch})
		Me.ToolStripDropDownButton1.ForeColor = System.Drawing.Color.White
		Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
		Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(58, 18)
		Me.ToolStripDropDownButton1.Text = "Options"
		'
		'btnGotoPutlockerBZ
		'
		Me.btnGotoPutlockerBZ.BackgroundImage = CType(resources.GetObject("btnGotoPutlockerBZ.BackgroundImage"), System.Drawing.Image)
		Me.btnGotoPutlockerBZ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnGotoPutlockerBZ.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnGotoPutlockerBZ.ForeColor = System.Drawing.Color.White
		Me.btnGotoPutlockerBZ.Name = "btnGotoPutlockerBZ"
		Me.btnGotoPutlockerBZ.Size = New System.Drawing.Size(170, 22)
		Me.btnGotoPutlockerBZ.Text = "Goto Putlocker.IS"
		'
		'btnRefreshPutlockerBZSearch
		'
		Me.btnRefreshPutlockerBZSearch.BackgroundImage = CType(resources.GetObject("btnRefreshPutlockerBZSearch.BackgroundImage"), System.Drawing.Image)
		Me.btnRefreshPutlockerBZSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnRefreshPutlockerBZSearch.ForeColor = System.Drawing.Color.White
		Me.btnRefreshPutlockerBZSearch.Name = "btnRefreshPutlockerBZSearch"
		Me.btnRefreshPutlockerBZSearch.Size = New System.Drawing.Size(170, 22)
		Me.btnRefreshPutlockerBZSearch.Text = "Refresh Site Search"
		'
		'brwPutlockerBZ
		'
		Me.brwPutlockerBZ.Dock = System.Windows.Forms.DockStyle.Fill
		Me.brwPutlockerBZ.Location = New System.Drawing.Point(0, 29)
		Me.brwPutlockerBZ.MinimumSize = New System.Drawing.Size(20, 20)
		Me.brwPutlockerBZ.Name = "brwPutlockerBZ"
		Me.brwPutlockerBZ.ScriptErrorsSuppressed = True
		Me.brwPutlockerBZ.Size = New System.Drawing.Size(880, 21)
		Me.brwPutlockerBZ.TabIndex = 54
		'
		'Button2
		'
		Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
		Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Button2.Dock = System.Windows.Forms.DockStyle.Top
		Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
		Me.Button2.ForeColor = System.Drawing.Color.Gold
		Me.Button2.Location = New System.Drawing.Point(0, 0)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(880, 29)
		Me.Button2.TabIndex = 53
		Me.Button2.Text = "PutlockerBZ.info  Results"
		Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Button2.UseVisualStyleBackColor = False
		'
		'pnlStageVUSearch
		'
		Me.pnlStageVUSearch.BackColor = System.Drawing.Color.Black
		Me.pnlStageVUSearch.Controls.Add(Me.TSEarch2)
		Me.pnlStageVUSearch.Controls.Add(Me.brwStageVUSearch)
		Me.pnlStageVUSearch.Controls.Add(Me.Button4)
		Me.pnlStageVUSearch.Location = New System.Drawing.Point(19, 94)
		Me.pnlStageVUSearch.Name = "pnlStageVUSearch"
		Me.pnlStageVUSearch.Size = New System.Drawing.Size(880, 50)
		Me.pnlStageVUSearch.TabIndex = 5
		Me.pnlStageVUSearch.Visible = False
		'
		'TSEarch2
		'
		Me.TSEarch2.AutoSize = False
		Me.TSEarch2.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.TSEarch2.BackgroundImage = CType(resources.GetObject("TSEarch2.BackgroundImage"), System.Drawing.Image)
		Me.TSEarch2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.TSEarch2.Dock = System.Windows.Forms.DockStyle.None
		Me.TSEarch2.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.TSEarch2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBackStageVUSearch, Me.btnForwardStageVUSearch, Me.btnRefreshStageVUSearch, Me.btnStageVuSearchOptions})
		Me.TSEarch2.Location = New System.Drawing.Point(0, 4)
		Me.TSEarch2.Name = "TSEarch2"
		Me.TSEarch2.Size = New System.Drawing.Size(214, 21)
		Me.TSEarch2.TabIndex = 56
		Me.TSEarch2.Text = "ToolStrip3"
		'
		'btnBackStageVUSearch
		'
		Me.btnBackStageVUSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnBackStageVUSearch.Image = CType(resources.GetObject("btnBackStageVUSearch.Image"), System.Drawing.Image)
		Me.btnBackStageVUSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnBackStageVUSearch.Name = "btnBackStageVUSearch"
		Me.btnBackStageVUSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnBackStageVUSearch.ToolTipText = "go Back "
		'
		'btnForwardStageVUSearch
		'
		Me.btnForwardStageVUSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnForwardStageVUSearch.Image = CType(resources.GetObject("btnForwardStageVUSearch.Image"), System.Drawing.Image)
		Me.btnForwardStageVUSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnForwardStageVUSearch.Name = "btnForwardStageVUSearch"
		Me.btnForwardStageVUSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnForwardStageVUSearch.ToolTipText = "go Forward"
		'
		'btnRefreshStageVUSearch
		'
		Me.btnRefreshStageVUSearch.BackColor = System.Drawing.Color.Transparent
		Me.btnRefreshStageVUSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.btnRefreshStageVUSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnRefreshStageVUSearch.Image = CType(resources.GetObject("btnRefreshStageVUSearch.Image"), System.Drawing.Image)
		Me.btnRefreshStageVUSearch.ImageTransparentColor = System.Drawing.Color.White
		Me.btnRefreshStageVUSearch.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
		Me.btnRefreshStageVUSearch.Name = "btnRefreshStageVUSearch"
		Me.btnRefreshStageVUSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnRefreshStageVUSearch.ToolTipText = "Refresh"
		'
		'btnStageVuSearchOptions
		'
		Me.btnStageVuSearchOptions.BackgroundImage = CType(resources.GetObject("btnStageVuSearchOptions.BackgroundImage"), System.Drawing.Image)
		Me.btnStageVuSearchOptions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnStageVuSearchOptions.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnStageVuSearchOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnGotoStageVU, Me.btnRefreshStageVUSiteSearch})
		Me.btnStageVuSearchOptions.ForeColor = System.Drawing.Color.White
		Me.btnStageVuSearchOptions.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnStageVuSearchOptions.Name = "btnStageVuSearchOptions"
		Me.btnStageVuSearchOptions.Size = New System.Drawing.Size(58, 18)
		Me.btnStageVuSearchOptions.Text = "Options"
		'
		'btnGotoStageVU
		'
		Me.btnGotoStageVU.BackgroundImage = CType(resources.GetObject("btnGotoStageVU.BackgroundImage"), System.Drawing.Image)
		Me.btnGotoStageVU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnGotoStageVU.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnGotoStageVU.ForeColor = System.Drawing.Color.White
		Me.btnGotoStageVU.Name = "btnGotoStageVU"
		Me.btnGotoStageVU.Size = New System.Drawing.Size(170, 22)
		Me.btnGotoStageVU.Text = "Goto StageVU"
		'
		'btnRefreshStageVUSiteSearch
		'
		Me.btnRefreshStageVUSiteSearch.BackgroundImage = CType(resources.GetObject("btnRefreshStageVUSiteSearch.BackgroundImage"), System.Drawing.Image)
		Me.btnRefreshStageVUSiteSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnRefreshStageVUSiteSearch.ForeColor = System.Drawing.Color.White
		Me.btnRefreshStageVUSiteSearch.Name = "btnRefreshStageVUSiteSearch"
		Me.btnRefreshStageVUSiteSearch.Size = New System.Drawing.Size(170, 22)
		Me.btnRefreshStageVUSiteSearch.Text = "Refresh Site Search"
		'
		'brwStageVUSearch
		'
		Me.brwStageVUSearch.Dock = System.Windows.Forms.DockStyle.Fill
		Me.brwStageVUSearch.Location = New System.Drawing.Point(0, 29)
		Me.brwStageVUSearch.MinimumSize = New System.Drawing.Size(20, 20)
		Me.brwStageVUSearch.Name = "brwStageVUSearch"
		Me.brwStageVUSearch.ScriptErrorsSuppressed = True
		Me.brwStageVUSearch.Size = New System.Drawing.Size(880, 21)
		Me.brwStageVUSearch.TabIndex = 54
		'
		'Button4
		'
		Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
		Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
		Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Button4.Dock = System.Windows.Forms.DockStyle.Top
		Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
		Me.Button4.ForeColor = System.Drawing.Color.Gold
		Me.Button4.Location = New System.Drawing.Point(0, 0)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(880, 29)
		Me.Button4.TabIndex = 53
		Me.Button4.Text = "StageVU.com  Results"
		Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Button4.UseVisualStyleBackColor = False
		'
		'pnlVeeHDSearch
		'
		Me.pnlVeeHDSearch.BackColor = System.Drawing.Color.Black
		Me.pnlVeeHDSearch.Controls.Add(Me.brwVeeHDSearch)
		Me.pnlVeeHDSearch.Controls.Add(Me.TSEarch1)
		Me.pnlVeeHDSearch.Controls.Add(Me.Button13)
		Me.pnlVeeHDSearch.Location = New System.Drawing.Point(20, 20)
		Me.pnlVeeHDSearch.Name = "pnlVeeHDSearch"
		Me.pnlVeeHDSearch.Size = New System.Drawing.Size(880, 50)
		Me.pnlVeeHDSearch.TabIndex = 3
		Me.pnlVeeHDSearch.Visible = False
		'
		'brwVeeHDSearch
		'
		Me.brwVeeHDSearch.Dock = System.Windows.Forms.DockStyle.Fill
		Me.brwVeeHDSearch.Location = New System.Drawing.Point(0, 28)
		Me.brwVeeHDSearch.MinimumSize = New System.Drawing.Size(20, 20)
		Me.brwVeeHDSearch.Name = "brwVeeHDSearch"
		Me.brwVeeHDSearch.ScriptErrorsSuppressed = True
		Me.brwVeeHDSearch.Size = New System.Drawing.Size(880, 22)
		Me.brwVeeHDSearch.TabIndex = 54
		'
		'TSEarch1
		'
		Me.TSEarch1.AutoSize = False
		Me.TSEarch1.BackColor = System.Drawing.Color.Black
		Me.TSEarch1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.TSEarch1.Dock = System.Windows.Forms.DockStyle.None
		Me.TSEarch1.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.TSEarch1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBackVeeHDSearch, Me.btnForwardVeeHDSearch, Me.btnRefreshVeeHDSearch, Me.btnVeeHdSearchOptions})
		Me.TSEarch1.Location = New System.Drawing.Point(0, 4)
		Me.TSEarch1.Name = "TSEarch1"
		Me.TSEarch1.Size = New System.Drawing.Size(295, 21)
		Me.TSEarch1.TabIndex = 55
		Me.TSEarch1.Text = "ToolStrip2"
		'
		'btnBackVeeHDSearch
		'
		Me.btnBackVeeHDSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnBackVeeHDSearch.Image = CType(resources.GetObject("btnBackVeeHDSearch.Image"), System.Drawing.Image)
		Me.btnBackVeeHDSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnBackVeeHDSearch.Name = "btnBackVeeHDSearch"
		Me.btnBackVeeHDSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnBackVeeHDSearch.ToolTipText = "go Back "
		'
		'btnForwardVeeHDSearch
		'
		Me.btnForwardVeeHDSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnForwardVeeHDSearch.Image = CType(resources.GetObject("btnForwardVeeHDSearch.Image"), System.Drawing.Image)
		Me.btnForwardVeeHDSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnForwardVeeHDSearch.Name = "btnForwardVeeHDSearch"
		Me.btnForwardVeeHDSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnForwardVeeHDSearch.ToolTipText = "go Forward"
		'
		'btnRefreshVeeHDSearch
		'
		Me.btnRefreshVeeHDSearch.BackColor = System.Drawing.Color.Transparent
		Me.btnRefreshVeeHDSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.btnRefreshVeeHDSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnRefreshVeeHDSearch.Image = CType(resources.GetObject("btnRefreshVeeHDSearch.Image"), System.Drawing.Image)
		Me.btnRefreshVeeHDSearch.ImageTransparentColor = System.Drawing.Color.White
		Me.btnRefreshVeeHDSearch.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
		Me.btnRefreshVeeHDSearch.Name = "btnRefreshVeeHDSearch"
		Me.btnRefreshVeeHDSearch.Size = New System.Drawing.Size(23, 18)
		Me.btnRefreshVeeHDSearch.ToolTipText = "Refresh"
		'
		'btnVeeHdSearchOptions
		'
		Me.btnVeeHdSearchOptions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnVeeHdSearchOptions.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnVeeHdSearchOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnGotoVeeHD, Me.btnRefreshVeeHDSiteSearch})
		Me.btnVeeHdSearchOptions.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.btnVeeHdSearchOptions.ForeColor = System.Drawing.Color.White
		Me.btnVeeHdSearchOptions.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnVeeHdSearchOptions.Name = "btnVeeHdSearchOptions"
		Me.btnVeeHdSearchOptions.Size = New System.Drawing.Size(58, 18)
		Me.btnVeeHdSearchOptions.Text = "Options"
		'
		'btnGotoVeeHD
		'
		Me.btnGotoVeeHD.BackgroundImage = CType(resources.GetObject("btnGotoVeeHD.BackgroundImage"), System.Drawing.Image)
		Me.btnGotoVeeHD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnGotoVeeHD.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnGotoVeeHD.ForeColor = System.Drawing.Color.White
		Me.btnGotoVeeHD.Name = "btnGotoVeeHD"
		Me.btnGotoVeeHD.Size = New System.Drawing.Size(170, 22)
		Me.btnGotoVeeHD.Text = "Goto VeeHD"
		'
		'btnRefreshVeeHDSiteSearch
		'
		Me.btnRefreshVeeHDSiteSearch.BackColor = System.Drawing.Color.Black
		Me.btnRefreshVeeHDSiteSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnRefreshVeeHDSiteSearch.ForeColor = System.Drawing.Color.White
		Me.btnRefreshVeeHDSiteSearch.Name = "btnRefreshVeeHDSiteSearch"
		Me.btnRefreshVeeHDSiteSearch.Size = New System.Drawing.Size(170, 22)
		Me.btnRefreshVeeHDSiteSearch.Text = "Refresh Site Search"
		'
		'Button13
		'
		Me.Button13.BackColor = System.Drawing.Color.Black
		Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.Button13.Dock = System.Windows.Forms.DockStyle.Top
		Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
		Me.Button13.ForeColor = System.Drawing.Color.Gold
		Me.Button13.Location = New System.Drawing.Point(0, 0)
		Me.Button13.Name = "Button13"
		Me.Button13.Size = New System.Drawing.Size(880, 28)
		Me.Button13.TabIndex = 53
		Me.Button13.Text = "VeeHD.com Results"
		Me.Button13.UseVisualStyleBackColor = False
		'
		'SearchAndStream_Toolstrip
		'
		Me.SearchAndStream_Toolstrip.BackColor = System.Drawing.Color.Black
		Me.SearchAndStream_Toolstrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.SearchAndStream_Toolstrip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
		Me.SearchAndStream_Toolstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WikiPnlTitle, Me.btnVidSearch, Me.cboSearch, Me.btnWikiHelpVid, Me.btnWiki, Me.lblPointToResultsButtons, Me.btnShowVeeHD, Me.btnShowStageVU, Me.btnShowLevidia, Me.btnShowVIOOZ, Me.btnShowAll})
		Me.SearchAndStream_Toolstrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
		Me.SearchAndStream_Toolstrip.Location = New System.Drawing.Point(0, 0)
		Me.SearchAndStream_Toolstrip.Name = "SearchAndStream_Toolstrip"
		Me.SearchAndStream_Toolstrip.Size = New System.Drawing.Size(998, 25)
		Me.SearchAndStream_Toolstrip.TabIndex = 33
		Me.SearchAndStream_Toolstrip.Text = "ToolStrip1"
		'
		'WikiPnlTitle
		'
		Me.WikiPnlTitle.BackColor = System.Drawing.Color.White
		Me.WikiPnlTitle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
		Me.WikiPnlTitle.ForeColor = System.Drawing.Color.Gold
		Me.WikiPnlTitle.Name = "WikiPnlTitle"
		Me.WikiPnlTitle.Size = New System.Drawing.Size(155, 22)
		Me.WikiPnlTitle.Text = "Wiki Search && Play"
		'
		'btnVidSearch
		'
		Me.btnVidSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.btnVidSearch.Image = CType(resources.GetObject("btnVidSearch.Image"), System.Drawing.Image)
		Me.btnVidSearch.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnVidSearch.Name = "btnVidSearch"
		Me.btnVidSearch.Size = New System.Drawing.Size(23, 22)
		Me.btnVidSearch.ToolTipText = "Use Wiki 'Find a Film Title'  OR Enter a Film Title and Click"
		'
		'cboSearch
		'
		Me.cboSearch.AutoCompleteCustomSource.AddRange(New String() {"VeeHD", "StageVU", "YouTube", "IMDB", "Google"})
		Me.cboSearch.AutoSize = False
		Me.cboSearch.AutoToolTip = True
		Me.cboSearch.BackColor = System.Drawing.Color.Black
		Me.cboSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cboSearch.Font = New System.Drawing.Font("Segoe UI", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.cboSearch.ForeColor = System.Drawing.Color.Gold
		Me.cboSearch.Name = "cboSearch"
		Me.cboSearch.Size = New System.Drawing.Size(200, 25)
		Me.cboSearch.Text = "Enter a Film Title"
		Me.cboSearch.ToolTipText = "Use Find a Film to place a Film Title in the search box  and press ENTER"
		'
		'btnWikiHelpVid
		'
		Me.btnWikiHelpVid.BackColor = System.Drawing.Color.Black
		Me.btnWikiHelpVid.Font = New System.Drawing.Font("Segoe UI", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
		Me.btnWikiHelpVid.ForeColor = System.Drawing.Color.Crimson
		Me.btnWikiHelpVid.Name = "btnWikiHelpVid"
		Me.btnWikiHelpVid.Size = New System.Drawing.Size(68, 22)
		Me.btnWikiHelpVid.Text = "Help Video"
		'
		'btnWiki
		'
		Me.btnWiki.BackColor = System.Drawing.Color.Black
		Me.btnWiki.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnWiki.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnWiki.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnWiki.ForeColor = System.Drawing.Color.Lime
		Me.btnWiki.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnWiki.Name = "btnWiki"
		Me.btnWiki.Size = New System.Drawing.Size(67, 22)
		Me.btnWiki.Text = "Find A Film"
		'
		'lblPointToResultsButtons
		'
		Me.lblPointToResultsButtons.BackColor = System.Drawing.Color.Black
		Me.lblPointToResultsButtons.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPointToResultsButtons.ForeColor = System.Drawing.Color.White
		Me.lblPointToResultsButtons.Name = "lblPointToResultsButtons"
		Me.lblPointToResultsButtons.Size = New System.Drawing.Size(113, 22)
		Me.lblPointToResultsButtons.Text = "Show Site Results ->"
		Me.lblPointToResultsButtons.Visible = False
		'
		'btnShowVeeHD
		'
		Me.btnShowVeeHD.BackColor = System.Drawing.Color.Black
		Me.btnShowVeeHD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnShowVeeHD.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnShowVeeHD.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
		Me.btnShowVeeHD.ForeColor = System.Drawing.Color.Crimson
		Me.btnShowVeeHD.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnShowVeeHD.Name = "btnShowVeeHD"
		Me.btnShowVeeHD.Size = New System.Drawing.Size(46, 22)
		Me.btnShowVeeHD.Text = "VeeHD"
		Me.btnShowVeeHD.Visible = False
		'
		'btnShowStageVU
		'
		Me.btnShowStageVU.BackColor = System.Drawing.Color.Black
		Me.btnShowStageVU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnShowStageVU.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnShowStageVU.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
		Me.btnShowStageVU.ForeColor = System.Drawing.Color.Crimson
		Me.btnShowStageVU.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnShowStageVU.Name = "btnShowStageVU"
		Me.btnShowStageVU.Size = New System.Drawing.Size(56, 22)
		Me.btnShowStageVU.Text = "StageVU"
		Me.btnShowStageVU.Visible = False
		'
		'btnShowLevidia
		'
		Me.btnShowLevidia.BackColor = System.Drawing.Color.Black
		Me.btnShowLevidia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnShowLevidia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnShowLevidia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
		Me.btnShowLevidia.ForeColor = System.Drawing.Color.Crimson
		Me.btnShowLevidia.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnShowLevidia.Name = "btnShowLevidia"
		Me.btnShowLevidia.Size = New System.Drawing.Size(46, 22)
		Me.btnShowLevidia.Text = "Levidia"
		Me.btnShowLevidia.Visible = False
		'
		'btnShowVIOOZ
		'
		Me.btnShowVIOOZ.BackColor = System.Drawing.Color.Black
		Me.btnShowVIOOZ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnShowVIOOZ.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.btnShowVIOOZ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
		Me.btnShowVIOOZ.ForeColor = System.Drawing.Color.Crimson
		Me.btnShowVIOOZ.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.btnShowVIOOZ.Name = "btnShowVIOOZ"
		Me.btnShowVIOOZ.Size = New System.Drawing.Size(44, 22)
		Me.btnShowVIOOZ.Text = "VIOOZ"
		Me.btnShowVIOOZ.Visible = False
		'
		'btnShowAll
		'
		Me.btnShowAll.BackColor = System.Drawing.Color.Black
	End Sub
End Class
#End Region
