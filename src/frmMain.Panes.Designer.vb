Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'btnShowAll
        '
        Me.btnShowAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnShowAll.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnShowAll.ForeColor = System.Drawing.Color.Crimson
        Me.btnShowAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnShowAll.Name = "btnShowAll"
        Me.btnShowAll.Size = New System.Drawing.Size(82, 22)
        Me.btnShowAll.Text = "Watch Online"
        Me.btnShowAll.Visible = False
        '
        'ListView1
        '
        Me.ListView1.Location = New System.Drawing.Point(634, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(27, 15)
        Me.ListView1.TabIndex = 36
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.Visible = False
        '
        'pnlVideoStream
        '
        Me.pnlVideoStream.Controls.Add(Me.pnl_IMDB)
        Me.pnlVideoStream.Controls.Add(Me.brwMain)
        Me.pnlVideoStream.Controls.Add(Me.TS_VideoStreamTitle)
        Me.pnlVideoStream.Location = New System.Drawing.Point(22, 211)
        Me.pnlVideoStream.Name = "pnlVideoStream"
        Me.pnlVideoStream.Size = New System.Drawing.Size(1014, 256)
        Me.pnlVideoStream.TabIndex = 3
        Me.pnlVideoStream.Visible = False
        '
        'pnl_IMDB
        '
        Me.pnl_IMDB.BackColor = System.Drawing.Color.Black
        Me.pnl_IMDB.Controls.Add(Me.IMDB_INSTRUCT)
        Me.pnl_IMDB.Controls.Add(Me.IMDB_TITLE)
        Me.pnl_IMDB.Controls.Add(Me.IMDB_Toolstrip)
        Me.pnl_IMDB.Controls.Add(Me.IMDB_HEADER)
        Me.pnl_IMDB.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_IMDB.Location = New System.Drawing.Point(0, 40)
        Me.pnl_IMDB.Name = "pnl_IMDB"
        Me.pnl_IMDB.Size = New System.Drawing.Size(1014, 100)
        Me.pnl_IMDB.TabIndex = 49
        Me.pnl_IMDB.Visible = False
        '
        'IMDB_INSTRUCT
        '
        Me.IMDB_INSTRUCT.BackColor = System.Drawing.Color.Transparent
        Me.IMDB_INSTRUCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IMDB_INSTRUCT.ForeColor = System.Drawing.Color.White
        Me.IMDB_INSTRUCT.Location = New System.Drawing.Point(10, 20)
        Me.IMDB_INSTRUCT.Name = "IMDB_INSTRUCT"
        Me.IMDB_INSTRUCT.Size = New System.Drawing.Size(919, 43)
        Me.IMDB_INSTRUCT.TabIndex = 60
        Me.IMDB_INSTRUCT.Text = resources.GetString("IMDB_INSTRUCT.Text")
        '
        'IMDB_TITLE
        '
        Me.IMDB_TITLE.AutoSize = True
        Me.IMDB_TITLE.BackColor = System.Drawing.Color.White
        Me.IMDB_TITLE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IMDB_TITLE.ForeColor = System.Drawing.Color.Black
        Me.IMDB_TITLE.Location = New System.Drawing.Point(11, 3)
        Me.IMDB_TITLE.Name = "IMDB_TITLE"
        Me.IMDB_TITLE.Size = New System.Drawing.Size(142, 16)
        Me.IMDB_TITLE.TabIndex = 59
        Me.IMDB_TITLE.Text = "Using IMDB Search"
        '
        'IMDB_Toolstrip
        '
        Me.IMDB_Toolstrip.AutoSize = False
        Me.IMDB_Toolstrip.BackColor = System.Drawing.Color.Black
        Me.IMDB_Toolstrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.IMDB_Toolstrip.CanOverflow = False
        Me.IMDB_Toolstrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.IMDB_Toolstrip.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IMDB_Toolstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMDB_Shrink, Me.IMDB_Step1, Me.IMDB_SelectSite, Me.IMDB_Step2, Me.IMDB_SelectYear, Me.IMDB_ShowLinkPage})
        Me.IMDB_Toolstrip.Location = New System.Drawing.Point(0, 63)
        Me.IMDB_Toolstrip.Name = "IMDB_Toolstrip"
        Me.IMDB_Toolstrip.Size = New System.Drawing.Size(1014, 37)
        Me.IMDB_Toolstrip.TabIndex = 58
        '
        'IMDB_Shrink
        '
        Me.IMDB_Shrink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IMDB_Shrink.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IMDB_Shrink.ForeColor = System.Drawing.Color.White
        Me.IMDB_Shrink.Image = CType(resources.GetObject("IMDB_Shrink.Image"), System.Drawing.Image)
        Me.IMDB_Shrink.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.IMDB_Shrink.Name = "IMDB_Shrink"
        Me.IMDB_Shrink.Size = New System.Drawing.Size(23, 34)
        Me.IMDB_Shrink.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.IMDB_Shrink.ToolTipText = "Shrink Panel"
        '
        'IMDB_Step1
        '
        Me.IMDB_Step1.BackColor = System.Drawing.Color.Black
        Me.IMDB_Step1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IMDB_Step1.ForeColor = System.Drawing.Color.White
        Me.IMDB_Step1.Name = "IMDB_Step1"
        Me.IMDB_Step1.Size = New System.Drawing.Size(232, 34)
        Me.IMDB_Step1.Text = "1) Select A Supported Site to Search ->: "
        '
        'IMDB_SelectSite
        '
        Me.IMDB_SelectSite.AutoCompleteCustomSource.AddRange(New String() {"viooz.ac", "VEEHD.COM", "LEVIDIA.CH", "PUTLOCKER.IS", "IMDB.COM"})
        Me.IMDB_SelectSite.BackColor = System.Drawing.Color.Black
        Me.IMDB_SelectSite.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IMDB_SelectSite.ForeColor = System.Drawing.Color.White
        Me.IMDB_SelectSite.Items.AddRange(New Object() {"VEEHD.COM", "viooz.ac", "LEVIDIA.CH", "STAGEVU.COM"})
        Me.IMDB_SelectSite.Name = "IMDB_SelectSite"
        Me.IMDB_SelectSite.Size = New System.Drawing.Size(121, 37)
        Me.IMDB_SelectSite.Text = "VEEHD.COM"
        '
        'IMDB_Step2
        '
        Me.IMDB_Step2.ForeColor = System.Drawing.Color.White
        Me.IMDB_Step2.Name = "IMDB_Step2"
        Me.IMDB_Step2.Size = New System.Drawing.Size(263, 34)
        Me.IMDB_Step2.Text = "2) Find Movies for the Year you select here ->:"
        '
        'IMDB_SelectYear
        '
        Me.IMDB_SelectYear.AutoSize = False
        Me.IMDB_SelectYear.BackColor = System.Drawing.Color.Black
        Me.IMDB_SelectYear.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IMDB_SelectYear.ForeColor = System.Drawing.Color.White
        Me.IMDB_SelectYear.Items.AddRange(New Object() {"2014", "2013", "2012", "2011", "2010", "2009", "2008", "2007", "2006", "2005", "2004", "2003", "2002", "2001", "2000", "1999", "1998", "1997", "1996", "1995", "1994", "1993", "1992", "1991", "1990", "1989", "1988", "1987", "1986", "1985", "1984", "1983", "1982", "1981", "1980", "1979", "1978", "1977", "1976", "1975", "1974", "1973", "1972", "1971", "1970", "1969", "1968", "1967", "1966", "1965", "1964", "1963", "1962", "1961", "1960", "1959", "1958", "1957", "1956", "1955", "1954", "1953", "1952", "1951", "1950", "1949", "1948", "1947", "1946", "1945", "1944", "1943", "1942", "1941", "1940", "1939", "1938", "1937", "1936", "1935", "1934", "1933", "1932", "1931", "1930", "1929", "1928", "1927", "1926", "1925", "1924", "1923", "1922", "1921", "1920"})
        Me.IMDB_SelectYear.Name = "IMDB_SelectYear"
        Me.IMDB_SelectYear.Size = New System.Drawing.Size(55, 23)
        Me.IMDB_SelectYear.Text = "2014"
        Me.IMDB_SelectYear.ToolTipText = "Use the dropdown or Type in a year  (1920-2014)"
        '
        'IMDB_ShowLinkPage
        '
        Me.IMDB_ShowLinkPage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.IMDB_ShowLinkPage.ForeColor = System.Drawing.Color.White
        Me.IMDB_ShowLinkPage.Image = CType(resources.GetObject("IMDB_ShowLinkPage.Image"), System.Drawing.Image)
        Me.IMDB_ShowLinkPage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.IMDB_ShowLinkPage.Name = "IMDB_ShowLinkPage"
        Me.IMDB_ShowLinkPage.Size = New System.Drawing.Size(261, 34)
        Me.IMDB_ShowLinkPage.Text = "3) CLICK HERE to Load the IMDB Search Page"
        '
        'IMDB_HEADER
        '
        Me.IMDB_HEADER.AutoSize = True
        Me.IMDB_HEADER.BackColor = System.Drawing.Color.Transparent
        Me.IMDB_HEADER.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IMDB_HEADER.ForeColor = System.Drawing.Color.White
        Me.IMDB_HEADER.Location = New System.Drawing.Point(184, 3)
        Me.IMDB_HEADER.Name = "IMDB_HEADER"
        Me.IMDB_HEADER.Size = New System.Drawing.Size(659, 16)
        Me.IMDB_HEADER.TabIndex = 57
        Me.IMDB_HEADER.Text = "-- Search && Stream && Record braneDor Desktop's Supported Site's Movies using IMD" & _
    "B Links. --"
        '
        'brwMain
        '
        Me.brwMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwMain.Location = New System.Drawing.Point(0, 40)
        Me.brwMain.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwMain.Name = "brwMain"
        Me.brwMain.ScriptErrorsSuppressed = True
        Me.brwMain.Size = New System.Drawing.Size(1014, 216)
        Me.brwMain.TabIndex = 48
        Me.brwMain.Url = New System.Uri("", System.UriKind.Relative)
        '
        'TS_VideoStreamTitle
        '
        Me.TS_VideoStreamTitle.BackColor = System.Drawing.Color.Black
        Me.TS_VideoStreamTitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TS_VideoStreamTitle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TS_VideoStreamTitle.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MOVIESITES, Me.btnBack, Me.btnForward, Me.btnRefresh, Me.stopNetPortal, Me.TS_MOST_RECENT, Me.TS_EPISODES, Me.SHARE, Me.REDDIT_MAIN})
        Me.TS_VideoStreamTitle.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.TS_VideoStreamTitle.Location = New System.Drawing.Point(0, 0)
        Me.TS_VideoStreamTitle.Name = "TS_VideoStreamTitle"
        Me.TS_VideoStreamTitle.Size = New System.Drawing.Size(1014, 40)
        Me.TS_VideoStreamTitle.TabIndex = 34
        '
        'MOVIESITES
        '
        Me.MOVIESITES.BackColor = System.Drawing.Color.Black
        Me.MOVIESITES.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOVIESITES.ForeColor = System.Drawing.Color.Black
        Me.MOVIESITES.Image = My.Resources.Resources.SiteMenu
        Me.MOVIESITES.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MOVIESITES.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MOVIESITES.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MOVIESITES.Name = "MOVIESITES"
        Me.MOVIESITES.Size = New System.Drawing.Size(148, 37)
        Me.MOVIESITES.Text = "MAIN"
        Me.MOVIESITES.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MOVIESITES.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.MOVIESITES.ToolTipText = "More Popular Movie and TV Show Sites"
        '
        'btnBack
        '
        Me.btnBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnBack.Enabled = False
        Me.btnBack.Image = My.Resources.Resources.Back
        Me.btnBack.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(36, 37)
        Me.btnBack.ToolTipText = "go Back  Main Window"
        '
        'btnForward
        '
        Me.btnForward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnForward.Image = My.Resources.Resources.Forward
        Me.btnForward.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnForward.Name = "btnForward"
        Me.btnForward.Size = New System.Drawing.Size(36, 37)
        Me.btnForward.ToolTipText = "go Forward  Main Window"
        '
        'btnRefresh
        '
        Me.btnRefresh.BackColor = System.Drawing.Color.Black
        Me.btnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRefresh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefresh.ForeColor = System.Drawing.Color.White
        Me.btnRefresh.Image = My.Resources.Resources.Button_Reload
        Me.btnRefresh.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.White
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(57, 37)
        Me.btnRefresh.Text = "RELOAD"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRefresh.ToolTipText = "Refresh Main Window"
        '
        'stopNetPortal
        '
        Me.stopNetPortal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.stopNetPortal.ForeColor = System.Drawing.Color.Red
        Me.stopNetPortal.Image = CType(resources.GetObject("stopNetPortal.Image"), System.Drawing.Image)
        Me.stopNetPortal.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.stopNetPortal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stopNetPortal.Name = "stopNetPortal"
        Me.stopNetPortal.Size = New System.Drawing.Size(41, 37)
        Me.stopNetPortal.Text = "STOP"
        Me.stopNetPortal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.stopNetPortal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.stopNetPortal.ToolTipText = "STOP the Video or page you are viewing"
        '
        'TS_MOST_RECENT
        '
        Me.TS_MOST_RECENT.AutoToolTip = False
        Me.TS_MOST_RECENT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TS_MOST_RECENT.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PRESELECTED, Me.G2G_LATEST, Me.SHUSH_MOVIES, Me.RANIERLAND_BROWSE, Me.WOOTLY_MOVIES, Me.PLAY_FACEBOOK, Me.bProxFreeGeneral, Me.ToolStripMenuItem6})
        Me.TS_MOST_RECENT.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_MOST_RECENT.Image = My.Resources.Resources.MovieLinks
        Me.TS_MOST_RECENT.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS_MOST_RECENT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_MOST_RECENT.Margin = New System.Windows.Forms.Padding(0)
        Me.TS_MOST_RECENT.Name = "TS_MOST_RECENT"
        Me.TS_MOST_RECENT.Size = New System.Drawing.Size(161, 40)
        Me.TS_MOST_RECENT.ToolTipText = "Most Recent DIRECT MOVIE LINKS"
        '
        'PRESELECTED
        '
        Me.PRESELECTED.BackColor = System.Drawing.Color.Black
        Me.PRESELECTED.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PRESELECTED.ForeColor = System.Drawing.Color.White
        Me.PRESELECTED.Name = "PRESELECTED"
        Me.PRESELECTED.Size = New System.Drawing.Size(583, 22)
        Me.PRESELECTED.Text = "Latest HD Movies (Stream / Download)"
        Me.PRESELECTED.Visible = False
        '
        'G2G_LATEST
        '
        Me.G2G_LATEST.BackColor = System.Drawing.Color.Black
        Me.G2G_LATEST.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.G2G_LATEST.ForeColor = System.Drawing.Color.White
        Me.G2G_LATEST.Name = "G2G_LATEST"
        Me.G2G_LATEST.Size = New System.Drawing.Size(583, 22)
        Me.G2G_LATEST.Text = "HD Google Drive Movie Links (G2G)"
        '
        'SHUSH_MOVIES
        '
        Me.SHUSH_MOVIES.BackColor = System.Drawing.Color.Black
        Me.SHUSH_MOVIES.ForeColor = System.Drawing.Color.White
        Me.SHUSH_MOVIES.Name = "SHUSH_MOVIES"
        Me.SHUSH_MOVIES.Size = New System.Drawing.Size(583, 22)
        Me.SHUSH_MOVIES.Text = "HD Movie Links (SHUSH)"
        '
        'RANIERLAND_BROWSE
        '
        Me.RANIERLAND_BROWSE.BackColor = System.Drawing.Color.Black
        Me.RANIERLAND_BROWSE.ForeColor = System.Drawing.Color.White
        Me.RANIERLAND_BROWSE.Name = "RANIERLAND_BROWSE"
        Me.RANIERLAND_BROWSE.Size = New System.Drawing.Size(583, 22)
        Me.RANIERLAND_BROWSE.Text = "Movies + TV Episode Links (RANIERLAND)"
        '
        'WOOTLY_MOVIES
        '
        Me.WOOTLY_MOVIES.BackColor = System.Drawing.Color.Black
        Me.WOOTLY_MOVIES.ForeColor = System.Drawing.Color.White
        Me.WOOTLY_MOVIES.Name = "WOOTLY_MOVIES"
        Me.WOOTLY_MOVIES.Size = New System.Drawing.Size(583, 22)
        Me.WOOTLY_MOVIES.Text = "WOOTLY Movies (Levidia)"
        '
        'PLAY_FACEBOOK
        '
        Me.PLAY_FACEBOOK.BackColor = System.Drawing.Color.Black
        Me.PLAY_FACEBOOK.ForeColor = System.Drawing.Color.White
        Me.PLAY_FACEBOOK.Name = "PLAY_FACEBOOK"
        Me.PLAY_FACEBOOK.Size = New System.Drawing.Size(583, 22)
        Me.PLAY_FACEBOOK.Text = "SHARED Movie Links (Catch A Movie)"
        '
        'bProxFreeGeneral
        '
        Me.bProxFreeGeneral.BackColor = System.Drawing.Color.Black
        Me.bProxFreeGeneral.ForeColor = System.Drawing.Color.White
        Me.bProxFreeGeneral.Name = "bProxFreeGeneral"
        Me.bProxFreeGeneral.Size = New System.Drawing.Size(583, 22)
        Me.bProxFreeGeneral.Text = "PROXFREE.com - Select a Server / Site and Stream Videos with a FREE Proxy Server " & _
    "(Record Videos)"
        Me.bProxFreeGeneral.Visible = False
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(583, 22)
        Me.ToolStripMenuItem6.Text = "(Close Menu)"
        '
        'TS_EPISODES
        '
        Me.TS_EPISODES.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TS_EPISODES.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SHUSH_TV, Me.SHUSH_REALITY, Me.GLOWGAZEEPISODES, Me.LEVIDIAEPISODES, Me.PRIMEWIRETV, Me.TVLANDEPISODES, Me.CBSEPISODES, Me.HULU_EPISODES, Me.ToolStripMenuItem5})
        Me.TS_EPISODES.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_EPISODES.Image = CType(resources.GetObject("TS_EPISODES.Image"), System.Drawing.Image)
        Me.TS_EPISODES.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS_EPISODES.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_EPISODES.Name = "TS_EPISODES"
        Me.TS_EPISODES.Size = New System.Drawing.Size(161, 37)
        Me.TS_EPISODES.ToolTipText = "TV Shows and Episodes"
        '
        'SHUSH_TV
        '
        Me.SHUSH_TV.BackColor = System.Drawing.Color.Black
        Me.SHUSH_TV.ForeColor = System.Drawing.Color.White
        Me.SHUSH_TV.Name = "SHUSH_TV"
        Me.SHUSH_TV.Size = New System.Drawing.Size(373, 22)
        Me.SHUSH_TV.Text = "HD TV Episodes + Seasons (SHUSH)"
        '
        'SHUSH_REALITY
        '
        Me.SHUSH_REALITY.BackColor = System.Drawing.Color.Black
        Me.SHUSH_REALITY.ForeColor = System.Drawing.Color.White
        Me.SHUSH_REALITY.Name = "SHUSH_REALITY"
        Me.SHUSH_REALITY.Size = New System.Drawing.Size(373, 22)
        Me.SHUSH_REALITY.Text = "HD TV REALITY Shows + Seasons  (SHUSH)"
        '
        'GLOWGAZEEPISODES
        '
        Me.GLOWGAZEEPISODES.BackColor = System.Drawing.Color.Black
        Me.GLOWGAZEEPISODES.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.GLOWGAZEEPISODES.ForeColor = System.Drawing.Color.White
        Me.GLOWGAZEEPISODES.Name = "GLOWGAZEEPISODES"
        Me.GLOWGAZEEPISODES.Size = New System.Drawing.Size(373, 22)
        Me.GLOWGAZEEPISODES.Text = "HD Google Drive TV Episodes (G2G)"
        '
        'LEVIDIAEPISODES
        '
        Me.LEVIDIAEPISODES.BackColor = System.Drawing.Color.Black
        Me.LEVIDIAEPISODES.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LEVIDIAEPISODES.ForeColor = System.Drawing.Color.White
        Me.LEVIDIAEPISODES.Name = "LEVIDIAEPISODES"
        Me.LEVIDIAEPISODES.Size = New System.Drawing.Size(373, 22)
        Me.LEVIDIAEPISODES.Text = "WOOTLY TV Shows (LEVIDIA)"
        '
        'PRIMEWIRETV
        '
        Me.PRIMEWIRETV.BackColor = System.Drawing.Color.Black
        Me.PRIMEWIRETV.ForeColor = System.Drawing.Color.White
        Me.PRIMEWIRETV.Name = "PRIMEWIRETV"
        Me.PRIMEWIRETV.Size = New System.Drawing.Size(373, 22)
        Me.PRIMEWIRETV.Text = "TV Shows (PRIMEWIRE)"
        '
        'TVLANDEPISODES
        '
        Me.TVLANDEPISODES.BackColor = System.Drawing.Color.Black
        Me.TVLANDEPISODES.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TVLANDEPISODES.ForeColor = System.Drawing.Color.White
        Me.TVLANDEPISODES.Name = "TVLANDEPISODES"
        Me.TVLANDEPISODES.Size = New System.Drawing.Size(373, 22)
        Me.TVLANDEPISODES.Text = "TVLAND Full Episodes - (HD - NO Record - AD Supported)"
        Me.TVLANDEPISODES.Visible = False
        '
        'CBSEPISODES
        '
        Me.CBSEPISODES.BackColor = System.Drawing.Color.Black
        Me.CBSEPISODES.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CBSEPISODES.ForeColor = System.Drawing.Color.White
        Me.CBSEPISODES.Name = "CBSEPISODES"
        Me.CBSEPISODES.Size = New System.Drawing.Size(373, 22)
        Me.CBSEPISODES.Text = "CBS Full Episodes  - (HD - NO Record - AD Supported)"
        Me.CBSEPISODES.Visible = False
        '
        'HULU_EPISODES
        '
        Me.HULU_EPISODES.BackColor = System.Drawing.Color.Black
        Me.HULU_EPISODES.ForeColor = System.Drawing.Color.White
        Me.HULU_EPISODES.Name = "HULU_EPISODES"
        Me.HULU_EPISODES.Size = New System.Drawing.Size(373, 22)
        Me.HULU_EPISODES.Text = "HULU.com - TV Shows (Stream / Ad Supported)"
        Me.HULU_EPISODES.Visible = False
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem5.Text = "(Close Menu)"
        '
        'SHARE
        '
        Me.SHARE.BackColor = System.Drawing.Color.Black
        Me.SHARE.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SHARE.ForeColor = System.Drawing.Color.White
        Me.SHARE.Image = My.Resources.Resources.fbShare
        Me.SHARE.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SHARE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SHARE.Margin = New System.Windows.Forms.Padding(0)
        Me.SHARE.Name = "SHARE"
        Me.SHARE.Size = New System.Drawing.Size(163, 40)
        Me.SHARE.Text = "        Catch A Movie"
        Me.SHARE.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SHARE.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'REDDIT_MAIN
        '
        Me.REDDIT_MAIN.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.REDDIT_GOOGLE_DRIVE, Me.REDDIT_VIOOZ, Me.REDDIT_DAILYMOTION, Me.REDDIT_GOOGLE_VIMEO_TV, Me.ToolStripMenuItem7})
        Me.REDDIT_MAIN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REDDIT_MAIN.ForeColor = System.Drawing.Color.White
        Me.REDDIT_MAIN.Image = My.Resources.Resources.REDDIT99X33
        Me.REDDIT_MAIN.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.REDDIT_MAIN.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.REDDIT_MAIN.Name = "REDDIT_MAIN"
        Me.REDDIT_MAIN.Size = New System.Drawing.Size(112, 37)
        Me.REDDIT_MAIN.Text = "     Movies + TV"
        Me.REDDIT_MAIN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.REDDIT_MAIN.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'REDDIT_GOOGLE_DRIVE
        '
        Me.REDDIT_GOOGLE_DRIVE.BackColor = System.Drawing.Color.Black
        Me.REDDIT_GOOGLE_DRIVE.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.REDDIT_GOOGLE_DRIVE.ForeColor = System.Drawing.Color.White
        Me.REDDIT_GOOGLE_DRIVE.Name = "REDDIT_GOOGLE_DRIVE"
        Me.REDDIT_GOOGLE_DRIVE.Size = New System.Drawing.Size(250, 22)
        Me.REDDIT_GOOGLE_DRIVE.Text = "Google Drive / Vimeo"
        '
        'REDDIT_VIOOZ
        '
        Me.REDDIT_VIOOZ.BackColor = System.Drawing.Color.Black
        Me.REDDIT_VIOOZ.ForeColor = System.Drawing.Color.White
        Me.REDDIT_VIOOZ.Name = "REDDIT_VIOOZ"
        Me.REDDIT_VIOOZ.Size = New System.Drawing.Size(250, 22)
        Me.REDDIT_VIOOZ.Text = "Viooz.ac"
        '
        'REDDIT_DAILYMOTION
        '
        Me.REDDIT_DAILYMOTION.BackColor = System.Drawing.Color.Black
        Me.REDDIT_DAILYMOTION.ForeColor = System.Drawing.Color.White
        Me.REDDIT_DAILYMOTION.Name = "REDDIT_DAILYMOTION"
        Me.REDDIT_DAILYMOTION.Size = New System.Drawing.Size(250, 22)
        Me.REDDIT_DAILYMOTION.Text = "Daily Motion Movies"
        '
        'REDDIT_GOOGLE_VIMEO_TV
        '
        Me.REDDIT_GOOGLE_VIMEO_TV.BackColor = System.Drawing.Color.Black
        Me.REDDIT_GOOGLE_VIMEO_TV.ForeColor = System.Drawing.Color.White
        Me.REDDIT_GOOGLE_VIMEO_TV.Name = "REDDIT_GOOGLE_VIMEO_TV"
        Me.REDDIT_GOOGLE_VIMEO_TV.Size = New System.Drawing.Size(250, 22)
        Me.REDDIT_GOOGLE_VIMEO_TV.Text = "Google drive / Vimeo TV Episodes"
        Me.REDDIT_GOOGLE_VIMEO_TV.Visible = False
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem7.Text = "(Close Menu)"
        '
        'pnlYouTube
        '
        Me.pnlYouTube.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlYouTube.Controls.Add(Me.brwYouTube)
        Me.pnlYouTube.Controls.Add(Me.YTtoolstrip)
        Me.pnlYouTube.Location = New System.Drawing.Point(12, 86)
        Me.pnlYouTube.Name = "pnlYouTube"
        Me.pnlYouTube.Size = New System.Drawing.Size(966, 48)
        Me.pnlYouTube.TabIndex = 39
        Me.pnlYouTube.Visible = False
        '
        'brwYouTube
        '
        Me.brwYouTube.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwYouTube.Location = New System.Drawing.Point(0, 40)
        Me.brwYouTube.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwYouTube.Name = "brwYouTube"
        Me.brwYouTube.ScriptErrorsSuppressed = True
        Me.brwYouTube.Size = New System.Drawing.Size(966, 20)
        Me.brwYouTube.TabIndex = 48
        Me.brwYouTube.Url = New System.Uri("", System.UriKind.Relative)
        '
        'YTtoolstrip
        '
        Me.YTtoolstrip.BackColor = System.Drawing.Color.Black
        Me.YTtoolstrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.YTtoolstrip.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.YTtoolstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.btnYTBack, Me.btnYTForward, Me.btnYTRefresh, Me.YTstop, Me.btnYTAddDownloadButton, Me.YTHelp, Me.cmbYTUrl, Me.btnProxFreeYT, Me.REDDIT_YT, Me.btnBackGroundMusic})
        Me.YTtoolstrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.YTtoolstrip.Location = New System.Drawing.Point(0, 0)
        Me.YTtoolstrip.Name = "YTtoolstrip"
        Me.YTtoolstrip.Size = New System.Drawing.Size(966, 40)
        Me.YTtoolstrip.TabIndex = 34
        Me.YTtoolstrip.Text = "ToolStrip2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.White
        Me.ToolStripLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Gold
        Me.ToolStripLabel1.Image = My.Resources.Resources.Youtube
        Me.ToolStripLabel1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(148, 37)
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnYTBack
        '
        Me.btnYTBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnYTBack.ForeColor = System.Drawing.SystemColors.Control
        Me.btnYTBack.Image = My.Resources.Resources.Back
        Me.btnYTBack.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnYTBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnYTBack.Name = "btnYTBack"
        Me.btnYTBack.Size = New System.Drawing.Size(36, 37)
        Me.btnYTBack.ToolTipText = "Prev Page"
        '
        'btnYTForward
        '
        Me.btnYTForward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnYTForward.Image = My.Resources.Resources.Forward
        Me.btnYTForward.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnYTForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnYTForward.Name = "btnYTForward"
        Me.btnYTForward.Size = New System.Drawing.Size(36, 37)
        Me.btnYTForward.ToolTipText = "Next Page"
        '
        'btnYTRefresh
        '
        Me.btnYTRefresh.BackColor = System.Drawing.Color.Black
        Me.btnYTRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnYTRefresh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnYTRefresh.ForeColor = System.Drawing.Color.White
        Me.btnYTRefresh.Image = CType(resources.GetObject("btnYTRefresh.Image"), System.Drawing.Image)
        Me.btnYTRefresh.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnYTRefresh.ImageTransparentColor = System.Drawing.Color.White
        Me.btnYTRefresh.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnYTRefresh.Name = "btnYTRefresh"
        Me.btnYTRefresh.Size = New System.Drawing.Size(57, 37)
        Me.btnYTRefresh.Text = "RELOAD"
        Me.btnYTRefresh.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnYTRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnYTRefresh.ToolTipText = "Refresh"
        '
        'YTstop
        '
        Me.YTstop.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.YTstop.ForeColor = System.Drawing.Color.Red
        Me.YTstop.Image = CType(resources.GetObject("YTstop.Image"), System.Drawing.Image)
        Me.YTstop.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.YTstop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.YTstop.Name = "YTstop"
        Me.YTstop.Size = New System.Drawing.Size(41, 37)
        Me.YTstop.Text = "STOP"
        Me.YTstop.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.YTstop.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.YTstop.ToolTipText = "STOP the Video or page you are viewing"
        '
        'btnYTAddDownloadButton
        '
        Me.btnYTAddDownloadButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnYTAddDownloadButton.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYTAddDownloadButton.Image = My.Resources.Resources.download_button150x30l
        Me.btnYTAddDownloadButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnYTAddDownloadButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnYTAddDownloadButton.Name = "btnYTAddDownloadButton"
        Me.btnYTAddDownloadButton.Size = New System.Drawing.Size(154, 37)
        Me.btnYTAddDownloadButton.ToolTipText = "Add a Download button"
        '
        'YTHelp
        '
        Me.YTHelp.BackColor = System.Drawing.Color.Black
        Me.YTHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.YTHelp.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.YTHelp.ForeColor = System.Drawing.Color.Crimson
        Me.YTHelp.Image = CType(resources.GetObject("YTHelp.Image"), System.Drawing.Image)
        Me.YTHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.YTHelp.Name = "YTHelp"
        Me.YTHelp.Size = New System.Drawing.Size(44, 37)
        Me.YTHelp.Text = "Help"
        '
        'cmbYTUrl
        '
        Me.cmbYTUrl.AutoSize = False
        Me.cmbYTUrl.BackColor = System.Drawing.Color.Black
        Me.cmbYTUrl.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbYTUrl.ForeColor = System.Drawing.Color.White
        Me.cmbYTUrl.Items.AddRange(New Object() {"http://youtube.com", "http://youtube.com/music", "http://www.youtube.com/results?search_query=complete+albums", "http://www.youtube.com/results?search_query=live+concerts", "http://youtube.com/movies", "http://youtube.com/playnrip"})
        Me.cmbYTUrl.Name = "cmbYTUrl"
        Me.cmbYTUrl.Size = New System.Drawing.Size(160, 21)
        Me.cmbYTUrl.Text = "<ENTER SITE / VIDEO URL>"
        Me.cmbYTUrl.ToolTipText = "ENTER A SITE'S URL AND PRESS THE ENTER KEY "
        '
        'btnProxFreeYT
        '
        Me.btnProxFreeYT.BackColor = System.Drawing.Color.Navy
        Me.btnProxFreeYT.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnProxFreeYT.ForeColor = System.Drawing.Color.White
        Me.btnProxFreeYT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnProxFreeYT.Name = "btnProxFreeYT"
        Me.btnProxFreeYT.Size = New System.Drawing.Size(92, 37)
        Me.btnProxFreeYT.Text = "PROXFREE"
        Me.btnProxFreeYT.ToolTipText = "Open Youtube in PROXFREE"
        '
        'REDDIT_YT
        '
        Me.REDDIT_YT.BackColor = System.Drawing.Color.Black
        Me.REDDIT_YT.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.REDDIT_TVSHOWS_YOUTUBE, Me.REDDIT_YOUTUBE, Me.REDDIT_FOREIGN, Me.KUNGFU_MOVIES_ON_YOUTUBE, Me.CloseMenuToolStripMenuItem2})
        Me.REDDIT_YT.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REDDIT_YT.ForeColor = System.Drawing.Color.White
        Me.REDDIT_YT.Image = My.Resources.Resources.REDDIT99X33
        Me.REDDIT_YT.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.REDDIT_YT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.REDDIT_YT.Name = "REDDIT_YT"
        Me.REDDIT_YT.Size = New System.Drawing.Size(112, 37)
        Me.REDDIT_YT.Text = "YouTube"
        Me.REDDIT_YT.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.REDDIT_YT.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'REDDIT_TVSHOWS_YOUTUBE
        '
        Me.REDDIT_TVSHOWS_YOUTUBE.BackColor = System.Drawing.Color.Black
        Me.REDDIT_TVSHOWS_YOUTUBE.ForeColor = System.Drawing.Color.White
        Me.REDDIT_TVSHOWS_YOUTUBE.Name = "REDDIT_TVSHOWS_YOUTUBE"
        Me.REDDIT_TVSHOWS_YOUTUBE.Size = New System.Drawing.Size(185, 22)
        Me.REDDIT_TVSHOWS_YOUTUBE.Text = "TV Shows"
        '
        'REDDIT_YOUTUBE
        '
        Me.REDDIT_YOUTUBE.BackColor = System.Drawing.Color.Black
        Me.REDDIT_YOUTUBE.ForeColor = System.Drawing.Color.White
        Me.REDDIT_YOUTUBE.Name = "REDDIT_YOUTUBE"
        Me.REDDIT_YOUTUBE.Size = New System.Drawing.Size(185, 22)
        Me.REDDIT_YOUTUBE.Text = "Movies"
        '
        'REDDIT_FOREIGN
        '
        Me.REDDIT_FOREIGN.BackColor = System.Drawing.Color.Black
        Me.REDDIT_FOREIGN.ForeColor = System.Drawing.Color.White
        Me.REDDIT_FOREIGN.Name = "REDDIT_FOREIGN"
        Me.REDDIT_FOREIGN.Size = New System.Drawing.Size(185, 22)
        Me.REDDIT_FOREIGN.Text = "Foreign Movies"
        '
        'KUNGFU_MOVIES_ON_YOUTUBE
        '
        Me.KUNGFU_MOVIES_ON_YOUTUBE.BackColor = System.Drawing.Color.Black
        Me.KUNGFU_MOVIES_ON_YOUTUBE.ForeColor = System.Drawing.Color.White
        Me.KUNGFU_MOVIES_ON_YOUTUBE.Name = "KUNGFU_MOVIES_ON_YOUTUBE"
        Me.KUNGFU_MOVIES_ON_YOUTUBE.Size = New System.Drawing.Size(185, 22)
        Me.KUNGFU_MOVIES_ON_YOUTUBE.Text = "Kungfu / Martial Arts"
        '
        'CloseMenuToolStripMenuItem2
        '
        Me.CloseMenuToolStripMenuItem2.Name = "CloseMenuToolStripMenuItem2"
        Me.CloseMenuToolStripMenuItem2.Size = New System.Drawing.Size(185, 22)
        Me.CloseMenuToolStripMenuItem2.Text = "(Close Menu)"
        '
        'btnBackGroundMusic
        '
        Me.btnBackGroundMusic.BackColor = System.Drawing.Color.Black
        Me.btnBackGroundMusic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnBackGroundMusic.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmbedHelp, Me.CreateAYouTubeEmbeddedMusicVideoFile, Me.SelectBackgroundMusic, Me.ToolStripMenuItem4})
        Me.btnBackGroundMusic.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnBackGroundMusic.ForeColor = System.Drawing.Color.White
        Me.btnBackGroundMusic.Image = CType(resources.GetObject("btnBackGroundMusic.Image"), System.Drawing.Image)
        Me.btnBackGroundMusic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBackGroundMusic.Name = "btnBackGroundMusic"
        Me.btnBackGroundMusic.Size = New System.Drawing.Size(78, 25)
        Me.btnBackGroundMusic.Text = "EMBED"
        Me.btnBackGroundMusic.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnBackGroundMusic.ToolTipText = "Create or Play Background Music Videos "
        '
        'EmbedHelp
        '
        Me.EmbedHelp.Name = "EmbedHelp"
        Me.EmbedHelp.Size = New System.Drawing.Size(382, 26)
        Me.EmbedHelp.Text = "HOW TO CREATE EMBEDDED Video files"
        '
        'CreateAYouTubeEmbeddedMusicVideoFile
        '
        Me.CreateAYouTubeEmbeddedMusicVideoFile.Name = "CreateAYouTubeEmbeddedMusicVideoFile"
        Me.CreateAYouTubeEmbeddedMusicVideoFile.Size = New System.Drawing.Size(382, 26)
        Me.CreateAYouTubeEmbeddedMusicVideoFile.Text = "EMBED a  Video file"
        '
        'SelectBackgroundMusic
        '
        Me.SelectBackgroundMusic.Name = "SelectBackgroundMusic"
        Me.SelectBackgroundMusic.Size = New System.Drawing.Size(382, 26)
        Me.SelectBackgroundMusic.Text = "PLAYBACK an EMBEDDED Video file"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.White
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(382, 26)
        Me.ToolStripMenuItem4.Text = "(Close Menu)"
        '
        'timAlign
        '
        Me.timAlign.Interval = 300
        '
        'FolderBrowser
        '
        Me.FolderBrowser.RootFolder = System.Environment.SpecialFolder.MyVideos
        '
        'timRefresh
        '
        Me.timRefresh.Interval = 1000
        '
        'timNewVid
        '
        Me.timNewVid.Interval = 5000
        '
        'TopTitlePanel
        '
        Me.TopTitlePanel.BackColor = System.Drawing.Color.Black
        Me.TopTitlePanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TopTitlePanel.Controls.Add(Me.lblZoom)
        Me.TopTitlePanel.Controls.Add(Me.Label1)
        Me.TopTitlePanel.Controls.Add(Me.ZOOMSLIDE)
        Me.TopTitlePanel.Controls.Add(Me.TS_ProgramTitleMenu)
        Me.TopTitlePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopTitlePanel.Location = New System.Drawing.Point(0, 0)
        Me.TopTitlePanel.Margin = New System.Windows.Forms.Padding(0)
        Me.TopTitlePanel.Name = "TopTitlePanel"
        Me.TopTitlePanel.Size = New System.Drawing.Size(1008, 40)
        Me.TopTitlePanel.TabIndex = 38
        '
        'lblZoom
        '
        Me.lblZoom.AutoSize = True
        Me.lblZoom.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblZoom.ForeColor = System.Drawing.Color.White
        Me.lblZoom.Location = New System.Drawing.Point(820, 0)
        Me.lblZoom.Name = "lblZoom"
        Me.lblZoom.Size = New System.Drawing.Size(33, 13)
        Me.lblZoom.TabIndex = 40
        Me.lblZoom.Text = "100%"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(853, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "ZOOM"
        '
        'ZOOMSLIDE
        '
        Me.ZOOMSLIDE.AutoSize = False
        Me.ZOOMSLIDE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ZOOMSLIDE.Dock = System.Windows.Forms.DockStyle.Right
        Me.ZOOMSLIDE.LargeChange = 1
        Me.ZOOMSLIDE.Location = New System.Drawing.Point(892, 0)
        Me.ZOOMSLIDE.Maximum = 200
        Me.ZOOMSLIDE.Minimum = 50
        Me.ZOOMSLIDE.Name = "ZOOMSLIDE"
        Me.ZOOMSLIDE.Size = New System.Drawing.Size(116, 40)
        Me.ZOOMSLIDE.TabIndex = 39
        Me.ZOOMSLIDE.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ZOOMSLIDE.Value = 100
        '
        'TS_ProgramTitleMenu
        '
        Me.TS_ProgramTitleMenu.AutoSize = False
        Me.TS_ProgramTitleMenu.BackColor = System.Drawing.Color.Black
        Me.TS_ProgramTitleMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TS_ProgramTitleMenu.Dock = System.Windows.Forms.DockStyle.None
        Me.TS_ProgramTitleMenu.GripMargin = New System.Windows.Forms.Padding(0)
        Me.TS_ProgramTitleMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TS_ProgramTitleMenu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TS_ProgramTitleMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblAppTitle, Me.Vers, Me.btnShowSupportedSites, Me.btnShowPlayer, Me.btnConvertFiles, Me.APPCONTROL})
        Me.TS_ProgramTitleMenu.Location = New System.Drawing.Point(0, 0)
        Me.TS_ProgramTitleMenu.Name = "TS_ProgramTitleMenu"
        Me.TS_ProgramTitleMenu.Padding = New System.Windows.Forms.Padding(0)
        Me.TS_ProgramTitleMenu.ShowItemToolTips = False
        Me.TS_ProgramTitleMenu.Size = New System.Drawing.Size(896, 40)
        Me.TS_ProgramTitleMenu.TabIndex = 34
        '
        'lblAppTitle
        '
        Me.lblAppTitle.BackColor = System.Drawing.Color.White
        Me.lblAppTitle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblAppTitle.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblAppTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblAppTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAppTitle.Name = "lblAppTitle"
        Me.lblAppTitle.Size = New System.Drawing.Size(169, 37)
        Me.lblAppTitle.Text = "braneDor Desktop"
        Me.lblAppTitle.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        '
        'Vers
        '
        Me.Vers.ActiveLinkColor = System.Drawing.Color.Magenta
        Me.Vers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Vers.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vers.ForeColor = System.Drawing.Color.White
        Me.Vers.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Vers.IsLink = True
        Me.Vers.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Vers.LinkColor = System.Drawing.Color.Gold
        Me.Vers.Name = "Vers"
        Me.Vers.Size = New System.Drawing.Size(99, 37)
        Me.Vers.Text = "Vers 2.21.13"
        Me.Vers.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        '
        'btnShowSupportedSites
        '
        Me.btnShowSupportedSites.BackColor = System.Drawing.Color.Black
        Me.btnShowSupportedSites.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripSeparator11, Me.LATEST2014, Me.ToolStripSeparator3, Me.btnVeeHDSite, Me.VHD_FILM_TAG_FLASH, Me.VHD_FILM_TAG_DIVX, Me.ToolStripSeparator4, Me.btnLevidiaSite, Me.LEVIDIA_WOOTLY, Me.LEVIDIA_STAGEVU, Me.VEEHD_MAIN, Me.btnMoviesAndTV, Me.ToolStripSeparator2, Me.btnFaceBookPage, Me.SHUSHSE_MAIN, Me.GLOWGAZE, Me.RANIER_MAIN, Me.btnStageVUSite, Me.btnVioozSite, Me.PRIMEWIREAG_MOVIES, Me.ToolStripSeparator6, Me.ToolStripMenuItem3, Me.ToolStripSeparator1, Me.btnAppTips, Me.DIVXPLAYER, Me.MALWAREBYTES, Me.btnShowFeedback, Me.CLEARCACHE, Me.CloseMenu})
        Me.btnShowSupportedSites.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowSupportedSites.ForeColor = System.Drawing.Color.White
        Me.btnShowSupportedSites.Image = CType(resources.GetObject("btnShowSupportedSites.Image"), System.Drawing.Image)
        Me.btnShowSupportedSites.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnShowSupportedSites.Name = "btnShowSupportedSites"
        Me.btnShowSupportedSites.Size = New System.Drawing.Size(158, 37)
        Me.btnShowSupportedSites.Text = "Sites  / Features"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Crimson
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(579, 26)
        Me.ToolStripMenuItem1.Text = "-- SUPPORTED SITES --"
        Me.ToolStripMenuItem1.ToolTipText = "  Search & Stream  "
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.AutoSize = False
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(576, 3)
        '
        'LATEST2014
        '
        Me.LATEST2014.BackColor = System.Drawing.Color.Black
        Me.LATEST2014.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LATEST2014.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RANIERLAND2014, Me.G2G2014, Me.VEEHD2014, Me.LEVIDIA2014, Me.STAGEVUE2014, Me.VIOOZ2014})
        Me.LATEST2014.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.LATEST2014.ForeColor = System.Drawing.Color.White
        Me.LATEST2014.Name = "LATEST2014"
        Me.LATEST2014.Size = New System.Drawing.Size(579, 26)
    End Sub
#End Region

End Class
