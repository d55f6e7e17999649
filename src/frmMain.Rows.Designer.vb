Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.pnlMovies_and_TV = New System.Windows.Forms.Panel()
        Me.BGP = New braneDor.PanelNoScrollOnFocus()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.svRefresh = New System.Windows.Forms.Label()
        Me.lblSV = New System.Windows.Forms.Label()
        Me.cmbStageVU = New System.Windows.Forms.ComboBox()
        Me.SVLeft = New System.Windows.Forms.Button()
        Me.btnStageVU = New System.Windows.Forms.Button()
        Me.SVRight = New System.Windows.Forms.Button()
        Me.brwStageVU = New braneDor.MyWebBrowser()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.vhdRefresh = New System.Windows.Forms.Label()
        Me.lblVHD = New System.Windows.Forms.Label()
        Me.cmbVeeHD = New System.Windows.Forms.ComboBox()
        Me.btnVeehd = New System.Windows.Forms.Button()
        Me.btnVHDRight = New System.Windows.Forms.Button()
        Me.btnVHDLeft = New System.Windows.Forms.Button()
        Me.brwVeeHD = New braneDor.MyWebBrowser()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.plRefresh = New System.Windows.Forms.Label()
        Me.lblPL = New System.Windows.Forms.Label()
        Me.cmbPutlocker = New System.Windows.Forms.ComboBox()
        Me.btnPutlocker = New System.Windows.Forms.Button()
        Me.PLRight = New System.Windows.Forms.Button()
        Me.brwPutlocker = New braneDor.MyWebBrowser()
        Me.PLLeft = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.wtRefresh = New System.Windows.Forms.Label()
        Me.lblWT = New System.Windows.Forms.Label()
        Me.cmbWootly = New System.Windows.Forms.ComboBox()
        Me.btnWootly = New System.Windows.Forms.Button()
        Me.WTRight = New System.Windows.Forms.Button()
        Me.WTLeft = New System.Windows.Forms.Button()
        Me.brwWootly = New braneDor.MyWebBrowser()
        Me.TS_MP4_FLV_Movies_and_TVShows_Title = New System.Windows.Forms.ToolStrip()
        Me.lblMP4_FLV_Movies_and_TVShows_Title = New System.Windows.Forms.ToolStripLabel()
        Me.lvwCapture = New System.Windows.Forms.ListView()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.pnlSearchALLHosts = New System.Windows.Forms.Panel()
        Me.PanelNoScrollOnFocus1 = New braneDor.PanelNoScrollOnFocus()
        Me.pnlWikiSearch = New System.Windows.Forms.Panel()
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip()
        Me.btnBackFilmSearch = New System.Windows.Forms.ToolStripLabel()
        Me.btnForwardFilmSearch = New System.Windows.Forms.ToolStripLabel()
        Me.btnRefreshFilmSearch = New System.Windows.Forms.ToolStripLabel()
        Me.brwFilmSearch = New braneDor.MyWebBrowser()
        Me.WIKI_INSTRUCT = New System.Windows.Forms.Button()
        Me.pnlCrackleSearch = New System.Windows.Forms.Panel()
        Me.ToolStrip8 = New System.Windows.Forms.ToolStrip()
        Me.btnBackOnlineSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnForwardOnlineSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnRefreshOnlineSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnMoveVidToStreamerRecorder = New System.Windows.Forms.ToolStripButton()
        Me.brwOnlineSearch = New braneDor.MyWebBrowser()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.pnlVioozSearch = New System.Windows.Forms.Panel()
        Me.TSearch5 = New System.Windows.Forms.ToolStrip()
        Me.btnBackVIOOZSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnForwardVIOOZSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnRefreshVIOOZSearch = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnGotoViooz = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRefreshViooz = New System.Windows.Forms.ToolStripMenuItem()
        Me.brwVioozSearch = New braneDor.MyWebBrowser()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.pnlLevidiaSearch = New System.Windows.Forms.Panel()
        Me.TSEarch3 = New System.Windows.Forms.ToolStrip()
        Me.btnBackLevidiaSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnForwardLevidiaSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnRefreshLevidiaSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnLevidiaOptions = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnGotoLevidia = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRefreshLevidiaSiteSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.brwLevidiaSearch = New braneDor.MyWebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.pnlPutlockerBZSearch = New System.Windows.Forms.Panel()
        Me.TSearch4 = New System.Windows.Forms.ToolStrip()
        Me.btnBackPutlockerBZSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnForwardPutlockerBZSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnRefreshPutlockerBZ = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnGotoPutlockerBZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRefreshPutlockerBZSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.brwPutlockerBZ = New braneDor.MyWebBrowser()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.pnlStageVUSearch = New System.Windows.Forms.Panel()
        Me.TSEarch2 = New System.Windows.Forms.ToolStrip()
        Me.btnBackStageVUSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnForwardStageVUSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnRefreshStageVUSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnStageVuSearchOptions = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnGotoStageVU = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRefreshStageVUSiteSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.brwStageVUSearch = New braneDor.MyWebBrowser()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.pnlVeeHDSearch = New System.Windows.Forms.Panel()
        Me.brwVeeHDSearch = New braneDor.MyWebBrowser()
        Me.TSEarch1 = New System.Windows.Forms.ToolStrip()
        Me.btnBackVeeHDSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnForwardVeeHDSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnRefreshVeeHDSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnVeeHdSearchOptions = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnGotoVeeHD = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRefreshVeeHDSiteSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.SearchAndStream_Toolstrip = New System.Windows.Forms.ToolStrip()
        Me.WikiPnlTitle = New System.Windows.Forms.ToolStripLabel()
        Me.btnVidSearch = New System.Windows.Forms.ToolStripButton()
        Me.cboSearch = New System.Windows.Forms.ToolStripComboBox()
        Me.btnWikiHelpVid = New System.Windows.Forms.ToolStripLabel()
        Me.btnWiki = New System.Windows.Forms.ToolStripLabel()
        Me.lblPointToResultsButtons = New System.Windows.Forms.ToolStripLabel()
        Me.btnShowVeeHD = New System.Windows.Forms.ToolStripLabel()
        Me.btnShowStageVU = New System.Windows.Forms.ToolStripLabel()
        Me.btnShowLevidia = New System.Windows.Forms.ToolStripLabel()
        Me.btnShowVIOOZ = New System.Windows.Forms.ToolStripLabel()
        Me.btnShowAll = New System.Windows.Forms.ToolStripLabel()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.pnlVideoStream = New System.Windows.Forms.Panel()
        Me.pnl_IMDB = New System.Windows.Forms.Panel()
        Me.IMDB_INSTRUCT = New System.Windows.Forms.Label()
        Me.IMDB_TITLE = New System.Windows.Forms.Label()
        Me.IMDB_Toolstrip = New System.Windows.Forms.ToolStrip()
        Me.IMDB_Shrink = New System.Windows.Forms.ToolStripButton()
        Me.IMDB_Step1 = New System.Windows.Forms.ToolStripLabel()
        Me.IMDB_SelectSite = New System.Windows.Forms.ToolStripComboBox()
        Me.IMDB_Step2 = New System.Windows.Forms.ToolStripLabel()
        Me.IMDB_SelectYear = New System.Windows.Forms.ToolStripComboBox()
        Me.IMDB_ShowLinkPage = New System.Windows.Forms.ToolStripButton()
        Me.IMDB_HEADER = New System.Windows.Forms.Label()
        Me.brwMain = New braneDor.MyWebBrowser()
        Me.TS_VideoStreamTitle = New System.Windows.Forms.ToolStrip()
        Me.MOVIESITES = New System.Windows.Forms.ToolStripLabel()
        Me.btnBack = New System.Windows.Forms.ToolStripButton()
        Me.btnForward = New System.Windows.Forms.ToolStripButton()
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.stopNetPortal = New System.Windows.Forms.ToolStripButton()
        Me.TS_MOST_RECENT = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PRESELECTED = New System.Windows.Forms.ToolStripMenuItem()
        Me.G2G_LATEST = New System.Windows.Forms.ToolStripMenuItem()
        Me.SHUSH_MOVIES = New System.Windows.Forms.ToolStripMenuItem()
        Me.RANIERLAND_BROWSE = New System.Windows.Forms.ToolStripMenuItem()
        Me.WOOTLY_MOVIES = New System.Windows.Forms.ToolStripMenuItem()
        Me.PLAY_FACEBOOK = New System.Windows.Forms.ToolStripMenuItem()
        Me.bProxFreeGeneral = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS_EPISODES = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SHUSH_TV = New System.Windows.Forms.ToolStripMenuItem()
        Me.SHUSH_REALITY = New System.Windows.Forms.ToolStripMenuItem()
        Me.GLOWGAZEEPISODES = New System.Windows.Forms.ToolStripMenuItem()
        Me.LEVIDIAEPISODES = New System.Windows.Forms.ToolStripMenuItem()
        Me.PRIMEWIRETV = New System.Windows.Forms.ToolStripMenuItem()
        Me.TVLANDEPISODES = New System.Windows.Forms.ToolStripMenuItem()
        Me.CBSEPISODES = New System.Windows.Forms.ToolStripMenuItem()
        Me.HULU_EPISODES = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SHARE = New System.Windows.Forms.ToolStripDropDownButton()
        Me.REDDIT_MAIN = New System.Windows.Forms.ToolStripDropDownButton()
        Me.REDDIT_GOOGLE_DRIVE = New System.Windows.Forms.ToolStripMenuItem()
        Me.REDDIT_VIOOZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.REDDIT_DAILYMOTION = New System.Windows.Forms.ToolStripMenuItem()
        Me.REDDIT_GOOGLE_VIMEO_TV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlYouTube = New System.Windows.Forms.Panel()
        Me.brwYouTube = New braneDor.MyWebBrowser()
        Me.YTtoolstrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btnYTBack = New System.Windows.Forms.ToolStripButton()
        Me.btnYTForward = New System.Windows.Forms.ToolStripButton()
        Me.btnYTRefresh = New System.Windows.Forms.ToolStripButton()
        Me.YTstop = New System.Windows.Forms.ToolStripButton()
        Me.btnYTAddDownloadButton = New System.Windows.Forms.ToolStripButton()
        Me.YTHelp = New System.Windows.Forms.ToolStripLabel()
        Me.cmbYTUrl = New System.Windows.Forms.ToolStripComboBox()
        Me.btnProxFreeYT = New System.Windows.Forms.ToolStripButton()
        Me.REDDIT_YT = New System.Windows.Forms.ToolStripDropDownButton()
        Me.REDDIT_TVSHOWS_YOUTUBE = New System.Windows.Forms.ToolStripMenuItem()
        Me.REDDIT_YOUTUBE = New System.Windows.Forms.ToolStripMenuItem()
        Me.REDDIT_FOREIGN = New System.Windows.Forms.ToolStripMenuItem()
        Me.KUNGFU_MOVIES_ON_YOUTUBE = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseMenuToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnBackGroundMusic = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EmbedHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateAYouTubeEmbeddedMusicVideoFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectBackgroundMusic = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.timAlign = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.timRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.timNewVid = New System.Windows.Forms.Timer(Me.components)
        Me.TopTitlePanel = New System.Windows.Forms.Panel()
        Me.lblZoom = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ZOOMSLIDE = New System.Windows.Forms.TrackBar()
        Me.TS_ProgramTitleMenu = New System.Windows.Forms.ToolStrip()
        Me.lblAppTitle = New System.Windows.Forms.ToolStripLabel()
        Me.Vers = New System.Windows.Forms.ToolStripLabel()
        Me.btnShowSupportedSites = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.LATEST2014 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RANIERLAND2014 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G2G2014 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VEEHD2014 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LEVIDIA2014 = New System.Windows.Forms.ToolStripMenuItem()
        Me.STAGEVUE2014 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIOOZ2014 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnVeeHDSite = New System.Windows.Forms.ToolStripMenuItem()
        Me.VHD_FILM_TAG_FLASH = New System.Windows.Forms.ToolStripMenuItem()
        Me.VHD_FILM_TAG_DIVX = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnLevidiaSite = New System.Windows.Forms.ToolStripMenuItem()
        Me.LEVIDIA_WOOTLY = New System.Windows.Forms.ToolStripMenuItem()
        Me.LEVIDIA_STAGEVU = New System.Windows.Forms.ToolStripMenuItem()
        Me.VEEHD_MAIN = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMoviesAndTV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnFaceBookPage = New System.Windows.Forms.ToolStripMenuItem()
        Me.SHUSHSE_MAIN = New System.Windows.Forms.ToolStripMenuItem()
        Me.GLOWGAZE = New System.Windows.Forms.ToolStripMenuItem()
        Me.RANIER_MAIN = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnStageVUSite = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnVioozSite = New System.Windows.Forms.ToolStripMenuItem()
        Me.PRIMEWIREAG_MOVIES = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAppTips = New System.Windows.Forms.ToolStripMenuItem()
        Me.DIVXPLAYER = New System.Windows.Forms.ToolStripMenuItem()
        Me.MALWAREBYTES = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnShowFeedback = New System.Windows.Forms.ToolStripMenuItem()
        Me.CLEARCACHE = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnShowPlayer = New System.Windows.Forms.ToolStripButton()
        Me.btnConvertFiles = New System.Windows.Forms.ToolStripButton()
        Me.APPCONTROL = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SCREENSIZE = New System.Windows.Forms.ToolStripMenuItem()
        Me.MAXSCREEN = New System.Windows.Forms.ToolStripMenuItem()
        Me.NORMSCREEN = New System.Windows.Forms.ToolStripMenuItem()
        Me.ACTIVATELICENSE = New System.Windows.Forms.ToolStripMenuItem()
        Me.DNSHELP = New System.Windows.Forms.ToolStripMenuItem()
        Me.HELPVIDEOS = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnHelpVids = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnQualityHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.SECURITY = New System.Windows.Forms.ToolStripMenuItem()
        Me.BLOCKEDCNTDISP = New System.Windows.Forms.ToolStripMenuItem()
        Me.RECORD_MAIN_VID = New System.Windows.Forms.ToolStripMenuItem()
        Me.BraneDorOnline_Toolstrip = New System.Windows.Forms.ToolStrip()
        Me.BACKTOSUPPORT = New System.Windows.Forms.ToolStripLabel()
        Me.YOUTUBE = New System.Windows.Forms.ToolStripButton()
        Me.btnSearchStreamAndRecord = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GOOGLE_SEARCH = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnBraneDorHOME = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMDB_SEARCH = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnYIDIO_Movies_TV_SearchAndPlay = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSearchAllHosts = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseMenuToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CATCH_A_MOVIE = New System.Windows.Forms.ToolStripButton()
        Me.MOVIE_OF_THE_WEEK = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnSiteLinks = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnShowSiteLinks = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAddSiteLink = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnClearSiteLinks = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblRecStatus = New System.Windows.Forms.ToolStripLabel()
        Me.AD_IGNORE = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnSHOW_STREAMER = New System.Windows.Forms.ToolStripLabel()
        Me.saveas1 = New System.Windows.Forms.ToolStripComboBox()
        Me.btnRip = New System.Windows.Forms.ToolStripLabel()
        Me.BGW = New System.ComponentModel.BackgroundWorker()
        Me.OpenMedia = New System.Windows.Forms.OpenFileDialog()
        Me.YT = New System.Windows.Forms.Timer(Me.components)
        Me.r = New System.Windows.Forms.Timer(Me.components)
        Me.TMR1 = New System.Windows.Forms.Timer(Me.components)
        Me.g1gPopTmr = New System.Windows.Forms.Timer(Me.components)
        Me.pnlMovies_and_TV.SuspendLayout()
        Me.BGP.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.SuspendLayout()
        Me.pnlSearchALLHosts.SuspendLayout()
        Me.PanelNoScrollOnFocus1.SuspendLayout()
        Me.pnlWikiSearch.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        Me.pnlCrackleSearch.SuspendLayout()
        Me.ToolStrip8.SuspendLayout()
        Me.pnlVioozSearch.SuspendLayout()
        Me.TSearch5.SuspendLayout()
        Me.pnlLevidiaSearch.SuspendLayout()
        Me.TSEarch3.SuspendLayout()
        Me.pnlPutlockerBZSearch.SuspendLayout()
        Me.TSearch4.SuspendLayout()
        Me.pnlStageVUSearch.SuspendLayout()
        Me.TSEarch2.SuspendLayout()
        Me.pnlVeeHDSearch.SuspendLayout()
        Me.TSEarch1.SuspendLayout()
        Me.SearchAndStream_Toolstrip.SuspendLayout()
        Me.pnlVideoStream.SuspendLayout()
        Me.pnl_IMDB.SuspendLayout()
        Me.IMDB_Toolstrip.SuspendLayout()
        Me.TS_VideoStreamTitle.SuspendLayout()
        Me.pnlYouTube.SuspendLayout()
        Me.YTtoolstrip.SuspendLayout()
        Me.TopTitlePanel.SuspendLayout()
        CType(Me.ZOOMSLIDE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TS_ProgramTitleMenu.SuspendLayout()
        Me.BraneDorOnline_Toolstrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMovies_and_TV
        '
        Me.pnlMovies_and_TV.BackColor = System.Drawing.Color.Black
        Me.pnlMovies_and_TV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlMovies_and_TV.Controls.Add(Me.BGP)
        Me.pnlMovies_and_TV.Controls.Add(Me.TS_MP4_FLV_Movies_and_TVShows_Title)
        Me.pnlMovies_and_TV.Controls.Add(Me.lvwCapture)
        Me.pnlMovies_and_TV.Controls.Add(Me.ListView2)
        Me.pnlMovies_and_TV.Location = New System.Drawing.Point(22, 540)
        Me.pnlMovies_and_TV.Name = "pnlMovies_and_TV"
        Me.pnlMovies_and_TV.Size = New System.Drawing.Size(970, 185)
        Me.pnlMovies_and_TV.TabIndex = 1
        '
        'BGP
        '
        Me.BGP.AutoScroll = True
        Me.BGP.BackColor = System.Drawing.Color.Black
        Me.BGP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BGP.Controls.Add(Me.Panel5)
        Me.BGP.Controls.Add(Me.Panel2)
        Me.BGP.Controls.Add(Me.Panel1)
        Me.BGP.Controls.Add(Me.Panel3)
        Me.BGP.Controls.Add(Me.Panel4)
        Me.BGP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BGP.Location = New System.Drawing.Point(0, 25)
        Me.BGP.Margin = New System.Windows.Forms.Padding(0)
        Me.BGP.Name = "BGP"
        Me.BGP.Size = New System.Drawing.Size(970, 160)
        Me.BGP.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 1020)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(953, 125)
        Me.Panel5.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.svRefresh)
        Me.Panel2.Controls.Add(Me.lblSV)
        Me.Panel2.Controls.Add(Me.cmbStageVU)
        Me.Panel2.Controls.Add(Me.SVLeft)
        Me.Panel2.Controls.Add(Me.btnStageVU)
        Me.Panel2.Controls.Add(Me.SVRight)
        Me.Panel2.Controls.Add(Me.brwStageVU)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 765)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(953, 255)
        Me.Panel2.TabIndex = 5
        '
        'svRefresh
        '
        Me.svRefresh.AutoSize = True
        Me.svRefresh.BackColor = System.Drawing.Color.Transparent
        Me.svRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.svRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.svRefresh.ForeColor = System.Drawing.Color.DodgerBlue
        Me.svRefresh.Location = New System.Drawing.Point(20, 6)
        Me.svRefresh.Name = "svRefresh"
        Me.svRefresh.Size = New System.Drawing.Size(73, 20)
        Me.svRefresh.TabIndex = 61
        Me.svRefresh.Text = "Refresh"
        '
        'lblSV
        '
        Me.lblSV.AutoSize = True
        Me.lblSV.BackColor = System.Drawing.Color.Transparent
        Me.lblSV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSV.ForeColor = System.Drawing.Color.White
        Me.lblSV.Location = New System.Drawing.Point(740, 5)
        Me.lblSV.Name = "lblSV"
        Me.lblSV.Size = New System.Drawing.Size(106, 20)
        Me.lblSV.TabIndex = 58
        Me.lblSV.Text = "Select Page"
        '
        'cmbStageVU
        '
        Me.cmbStageVU.BackColor = System.Drawing.Color.Black
        Me.cmbStageVU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbStageVU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbStageVU.ForeColor = System.Drawing.Color.White
        Me.cmbStageVU.FormattingEnabled = True
        Me.cmbStageVU.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19"})
        Me.cmbStageVU.Location = New System.Drawing.Point(849, 3)
        Me.cmbStageVU.Name = "cmbStageVU"
        Me.cmbStageVU.Size = New System.Drawing.Size(54, 28)
        Me.cmbStageVU.TabIndex = 57
        Me.cmbStageVU.Text = "1"
        '
        'SVLeft
        '
        Me.SVLeft.BackColor = System.Drawing.Color.DodgerBlue
        Me.SVLeft.BackgroundImage = CType(resources.GetObject("SVLeft.BackgroundImage"), System.Drawing.Image)
        Me.SVLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SVLeft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SVLeft.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold)
        Me.SVLeft.Location = New System.Drawing.Point(0, 0)
        Me.SVLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.SVLeft.Name = "SVLeft"
        Me.SVLeft.Size = New System.Drawing.Size(17, 255)
        Me.SVLeft.TabIndex = 35
        Me.SVLeft.UseVisualStyleBackColor = False
        '
        'btnStageVU
        '
        Me.btnStageVU.BackColor = System.Drawing.Color.Black
        Me.btnStageVU.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnStageVU.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStageVU.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnStageVU.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnStageVU.Location = New System.Drawing.Point(0, 0)
        Me.btnStageVU.Name = "btnStageVU"
        Me.btnStageVU.Size = New System.Drawing.Size(936, 29)
        Me.btnStageVU.TabIndex = 53
        Me.btnStageVU.Text = "PRE-SELECTED StageVU DivX Movies  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Click t" & _
    "o Start or Select a Page)"
        Me.btnStageVU.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnStageVU.UseVisualStyleBackColor = False
        '
        'SVRight
        '
        Me.SVRight.BackColor = System.Drawing.Color.DodgerBlue
        Me.SVRight.BackgroundImage = CType(resources.GetObject("SVRight.BackgroundImage"), System.Drawing.Image)
        Me.SVRight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SVRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.SVRight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SVRight.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold)
        Me.SVRight.Location = New System.Drawing.Point(936, 0)
        Me.SVRight.Margin = New System.Windows.Forms.Padding(0)
        Me.SVRight.Name = "SVRight"
        Me.SVRight.Size = New System.Drawing.Size(17, 255)
        Me.SVRight.TabIndex = 34
        Me.SVRight.UseVisualStyleBackColor = False
        '
        'brwStageVU
        '
        Me.brwStageVU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwStageVU.Location = New System.Drawing.Point(0, 0)
        Me.brwStageVU.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwStageVU.Name = "brwStageVU"
        Me.brwStageVU.ScriptErrorsSuppressed = True
        Me.brwStageVU.Size = New System.Drawing.Size(953, 255)
        Me.brwStageVU.TabIndex = 54
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.vhdRefresh)
        Me.Panel1.Controls.Add(Me.lblVHD)
        Me.Panel1.Controls.Add(Me.cmbVeeHD)
        Me.Panel1.Controls.Add(Me.btnVeehd)
        Me.Panel1.Controls.Add(Me.btnVHDRight)
        Me.Panel1.Controls.Add(Me.btnVHDLeft)
        Me.Panel1.Controls.Add(Me.brwVeeHD)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 510)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(953, 255)
        Me.Panel1.TabIndex = 4
        '
        'vhdRefresh
        '
        Me.vhdRefresh.AutoSize = True
        Me.vhdRefresh.BackColor = System.Drawing.Color.Transparent
        Me.vhdRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.vhdRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.vhdRefresh.ForeColor = System.Drawing.Color.DodgerBlue
        Me.vhdRefresh.Location = New System.Drawing.Point(20, 5)
        Me.vhdRefresh.Name = "vhdRefresh"
        Me.vhdRefresh.Size = New System.Drawing.Size(73, 20)
        Me.vhdRefresh.TabIndex = 60
        Me.vhdRefresh.Text = "Refresh"
        '
        'lblVHD
        '
        Me.lblVHD.AutoSize = True
        Me.lblVHD.BackColor = System.Drawing.Color.Transparent
        Me.lblVHD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVHD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblVHD.ForeColor = System.Drawing.Color.White
        Me.lblVHD.Location = New System.Drawing.Point(740, 6)
        Me.lblVHD.Name = "lblVHD"
        Me.lblVHD.Size = New System.Drawing.Size(106, 20)
        Me.lblVHD.TabIndex = 59
        Me.lblVHD.Text = "Select Page"
        '
        'cmbVeeHD
        '
        Me.cmbVeeHD.BackColor = System.Drawing.Color.Black
        Me.cmbVeeHD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbVeeHD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbVeeHD.ForeColor = System.Drawing.Color.White
        Me.cmbVeeHD.FormattingEnabled = True
        Me.cmbVeeHD.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.cmbVeeHD.Location = New System.Drawing.Point(854, 4)
        Me.cmbVeeHD.Name = "cmbVeeHD"
        Me.cmbVeeHD.Size = New System.Drawing.Size(54, 28)
        Me.cmbVeeHD.TabIndex = 58
        Me.cmbVeeHD.Text = "1"
        '
        'btnVeehd
        '
        Me.btnVeehd.BackColor = System.Drawing.Color.Black
        Me.btnVeehd.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnVeehd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnVeehd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnVeehd.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnVeehd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnVeehd.Location = New System.Drawing.Point(17, 0)
        Me.btnVeehd.Name = "btnVeehd"
        Me.btnVeehd.Size = New System.Drawing.Size(919, 29)
        Me.btnVeehd.TabIndex = 53
        Me.btnVeehd.Text = "PRE-SELECTED VeeHD and Flash Movies"
        Me.btnVeehd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnVeehd.UseVisualStyleBackColor = False
        '
        'btnVHDRight
        '
        Me.btnVHDRight.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVHDRight.BackgroundImage = CType(resources.GetObject("btnVHDRight.BackgroundImage"), System.Drawing.Image)
        Me.btnVHDRight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVHDRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnVHDRight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVHDRight.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold)
        Me.btnVHDRight.Location = New System.Drawing.Point(936, 0)
        Me.btnVHDRight.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVHDRight.Name = "btnVHDRight"
        Me.btnVHDRight.Size = New System.Drawing.Size(17, 255)
        Me.btnVHDRight.TabIndex = 34
        Me.btnVHDRight.UseVisualStyleBackColor = False
        '
        'btnVHDLeft
        '
        Me.btnVHDLeft.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVHDLeft.BackgroundImage = CType(resources.GetObject("btnVHDLeft.BackgroundImage"), System.Drawing.Image)
        Me.btnVHDLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVHDLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnVHDLeft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVHDLeft.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold)
        Me.btnVHDLeft.Location = New System.Drawing.Point(0, 0)
        Me.btnVHDLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVHDLeft.Name = "btnVHDLeft"
        Me.btnVHDLeft.Size = New System.Drawing.Size(17, 255)
        Me.btnVHDLeft.TabIndex = 35
        Me.btnVHDLeft.UseVisualStyleBackColor = False
        '
        'brwVeeHD
        '
        Me.brwVeeHD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwVeeHD.Location = New System.Drawing.Point(0, 0)
        Me.brwVeeHD.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwVeeHD.Name = "brwVeeHD"
        Me.brwVeeHD.ScriptErrorsSuppressed = True
        Me.brwVeeHD.Size = New System.Drawing.Size(953, 255)
        Me.brwVeeHD.TabIndex = 54
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.plRefresh)
        Me.Panel3.Controls.Add(Me.lblPL)
        Me.Panel3.Controls.Add(Me.cmbPutlocker)
        Me.Panel3.Controls.Add(Me.btnPutlocker)
        Me.Panel3.Controls.Add(Me.PLRight)
        Me.Panel3.Controls.Add(Me.brwPutlocker)
        Me.Panel3.Controls.Add(Me.PLLeft)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 255)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(953, 255)
        Me.Panel3.TabIndex = 6
        Me.Panel3.Visible = False
        '
        'plRefresh
        '
        Me.plRefresh.AutoSize = True
        Me.plRefresh.BackColor = System.Drawing.Color.Transparent
        Me.plRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.plRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.plRefresh.ForeColor = System.Drawing.Color.DodgerBlue
        Me.plRefresh.Location = New System.Drawing.Point(20, 9)
        Me.plRefresh.Name = "plRefresh"
        Me.plRefresh.Size = New System.Drawing.Size(73, 20)
        Me.plRefresh.TabIndex = 61
        Me.plRefresh.Text = "Refresh"
        '
        'lblPL
        '
        Me.lblPL.AutoSize = True
        Me.lblPL.BackColor = System.Drawing.Color.Transparent
        Me.lblPL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPL.ForeColor = System.Drawing.Color.White
        Me.lblPL.Location = New System.Drawing.Point(740, 6)
        Me.lblPL.Name = "lblPL"
        Me.lblPL.Size = New System.Drawing.Size(106, 20)
        Me.lblPL.TabIndex = 57
        Me.lblPL.Text = "Select Page"
        '
        'cmbPutlocker
        '
        Me.cmbPutlocker.BackColor = System.Drawing.Color.Black
        Me.cmbPutlocker.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPutlocker.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbPutlocker.ForeColor = System.Drawing.Color.White
        Me.cmbPutlocker.FormattingEnabled = True
        Me.cmbPutlocker.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21"})
        Me.cmbPutlocker.Location = New System.Drawing.Point(852, 4)
        Me.cmbPutlocker.Name = "cmbPutlocker"
        Me.cmbPutlocker.Size = New System.Drawing.Size(54, 28)
        Me.cmbPutlocker.TabIndex = 56
        Me.cmbPutlocker.Text = "1"
        '
        'btnPutlocker
        '
        Me.btnPutlocker.BackColor = System.Drawing.Color.Black
        Me.btnPutlocker.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnPutlocker.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPutlocker.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPutlocker.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnPutlocker.Location = New System.Drawing.Point(17, 0)
        Me.btnPutlocker.Name = "btnPutlocker"
        Me.btnPutlocker.Size = New System.Drawing.Size(919, 29)
        Me.btnPutlocker.TabIndex = 53
        Me.btnPutlocker.Text = "PRE-SELECTED Putlocker Movies"
        Me.btnPutlocker.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPutlocker.UseVisualStyleBackColor = False
        '
        'PLRight
        '
        Me.PLRight.BackColor = System.Drawing.Color.DodgerBlue
        Me.PLRight.BackgroundImage = CType(resources.GetObject("PLRight.BackgroundImage"), System.Drawing.Image)
        Me.PLRight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PLRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.PLRight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PLRight.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold)
        Me.PLRight.Location = New System.Drawing.Point(936, 0)
        Me.PLRight.Margin = New System.Windows.Forms.Padding(0)
        Me.PLRight.Name = "PLRight"
        Me.PLRight.Size = New System.Drawing.Size(17, 255)
        Me.PLRight.TabIndex = 34
        Me.PLRight.UseVisualStyleBackColor = False
        '
        'brwPutlocker
        '
        Me.brwPutlocker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwPutlocker.Location = New System.Drawing.Point(17, 0)
        Me.brwPutlocker.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwPutlocker.Name = "brwPutlocker"
        Me.brwPutlocker.ScriptErrorsSuppressed = True
        Me.brwPutlocker.Size = New System.Drawing.Size(936, 255)
        Me.brwPutlocker.TabIndex = 54
        '
        'PLLeft
        '
        Me.PLLeft.BackColor = System.Drawing.Color.DodgerBlue
        Me.PLLeft.BackgroundImage = CType(resources.GetObject("PLLeft.BackgroundImage"), System.Drawing.Image)
        Me.PLLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PLLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.PLLeft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PLLeft.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold)
        Me.PLLeft.Location = New System.Drawing.Point(0, 0)
        Me.PLLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.PLLeft.Name = "PLLeft"
        Me.PLLeft.Size = New System.Drawing.Size(17, 255)
        Me.PLLeft.TabIndex = 35
        Me.PLLeft.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.wtRefresh)
        Me.Panel4.Controls.Add(Me.lblWT)
        Me.Panel4.Controls.Add(Me.cmbWootly)
        Me.Panel4.Controls.Add(Me.btnWootly)
        Me.Panel4.Controls.Add(Me.WTRight)
        Me.Panel4.Controls.Add(Me.WTLeft)
        Me.Panel4.Controls.Add(Me.brwWootly)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(953, 255)
        Me.Panel4.TabIndex = 7
        '
        'wtRefresh
        '
        Me.wtRefresh.AutoSize = True
        Me.wtRefresh.BackColor = System.Drawing.Color.Transparent
        Me.wtRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.wtRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.wtRefresh.ForeColor = System.Drawing.Color.DodgerBlue
        Me.wtRefresh.Location = New System.Drawing.Point(20, 5)
        Me.wtRefresh.Name = "wtRefresh"
        Me.wtRefresh.Size = New System.Drawing.Size(73, 20)
        Me.wtRefresh.TabIndex = 60
        Me.wtRefresh.Text = "Refresh"
        '
        'lblWT
        '
        Me.lblWT.AutoSize = True
        Me.lblWT.BackColor = System.Drawing.Color.Transparent
        Me.lblWT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblWT.ForeColor = System.Drawing.Color.White
        Me.lblWT.Location = New System.Drawing.Point(740, 6)
        Me.lblWT.Name = "lblWT"
        Me.lblWT.Size = New System.Drawing.Size(106, 20)
        Me.lblWT.TabIndex = 59
        Me.lblWT.Text = "Select Page"
        '
        'cmbWootly
        '
        Me.cmbWootly.AutoCompleteCustomSource.AddRange(New String() {"*", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49"})
        Me.cmbWootly.BackColor = System.Drawing.Color.Black
        Me.cmbWootly.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbWootly.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbWootly.ForeColor = System.Drawing.Color.White
        Me.cmbWootly.FormattingEnabled = True
        Me.cmbWootly.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49"})
        Me.cmbWootly.Location = New System.Drawing.Point(854, 4)
        Me.cmbWootly.Name = "cmbWootly"
        Me.cmbWootly.Size = New System.Drawing.Size(54, 28)
        Me.cmbWootly.TabIndex = 58
        Me.cmbWootly.Text = "1"
        '
        'btnWootly
        '
        Me.btnWootly.BackColor = System.Drawing.Color.Black
        Me.btnWootly.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnWootly.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnWootly.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnWootly.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnWootly.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWootly.Location = New System.Drawing.Point(17, 0)
        Me.btnWootly.Name = "btnWootly"
        Me.btnWootly.Size = New System.Drawing.Size(919, 29)
        Me.btnWootly.TabIndex = 53
        Me.btnWootly.Text = "PRE-SELECTED Wootly Movies"
        Me.btnWootly.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWootly.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnWootly.UseVisualStyleBackColor = False
        '
        'WTRight
        '
        Me.WTRight.BackColor = System.Drawing.Color.DodgerBlue
        Me.WTRight.BackgroundImage = CType(resources.GetObject("WTRight.BackgroundImage"), System.Drawing.Image)
        Me.WTRight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WTRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.WTRight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WTRight.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold)
        Me.WTRight.Location = New System.Drawing.Point(936, 0)
        Me.WTRight.Margin = New System.Windows.Forms.Padding(0)
        Me.WTRight.Name = "WTRight"
        Me.WTRight.Size = New System.Drawing.Size(17, 255)
        Me.WTRight.TabIndex = 34
        Me.WTRight.UseVisualStyleBackColor = False
        '
        'WTLeft
        '
        Me.WTLeft.BackColor = System.Drawing.Color.DodgerBlue
        Me.WTLeft.BackgroundImage = CType(resources.GetObject("WTLeft.BackgroundImage"), System.Drawing.Image)
        Me.WTLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WTLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.WTLeft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WTLeft.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold)
        Me.WTLeft.Location = New System.Drawing.Point(0, 0)
        Me.WTLeft.Margin = New System.Windows.Forms.Padding(0)
        Me.WTLeft.Name = "WTLeft"
        Me.WTLeft.Size = New System.Drawing.Size(17, 255)
        Me.WTLeft.TabIndex = 35
        Me.WTLeft.UseVisualStyleBackColor = False
        '
        'brwWootly
        '
        Me.brwWootly.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwWootly.Location = New System.Drawing.Point(0, 0)
        Me.brwWootly.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwWootly.Name = "brwWootly"
        Me.brwWootly.Size = New System.Drawing.Size(953, 255)
        Me.brwWootly.TabIndex = 54
        '
        'TS_MP4_FLV_Movies_and_TVShows_Title
        '
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.BackColor = System.Drawing.Color.Black
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblMP4_FLV_Movies_and_TVShows_Title})
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.Location = New System.Drawing.Point(0, 0)
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.Name = "TS_MP4_FLV_Movies_and_TVShows_Title"
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.Size = New System.Drawing.Size(970, 25)
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.TabIndex = 33
        '
        'lblMP4_FLV_Movies_and_TVShows_Title
        '
        Me.lblMP4_FLV_Movies_and_TVShows_Title.BackColor = System.Drawing.Color.White
        Me.lblMP4_FLV_Movies_and_TVShows_Title.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblMP4_FLV_Movies_and_TVShows_Title.ForeColor = System.Drawing.Color.Gold
        Me.lblMP4_FLV_Movies_and_TVShows_Title.Name = "lblMP4_FLV_Movies_and_TVShows_Title"
        Me.lblMP4_FLV_Movies_and_TVShows_Title.Size = New System.Drawing.Size(160, 22)
        Me.lblMP4_FLV_Movies_and_TVShows_Title.Text = "Movies && TV Shows"
        '
        'lvwCapture
        '
        Me.lvwCapture.Location = New System.Drawing.Point(634, 4)
        Me.lvwCapture.Name = "lvwCapture"
        Me.lvwCapture.Size = New System.Drawing.Size(27, 15)
        Me.lvwCapture.TabIndex = 36
        Me.lvwCapture.UseCompatibleStateImageBehavior = False
        Me.lvwCapture.Visible = False
        '
        'ListView2
        '
        Me.ListView2.Location = New System.Drawing.Point(652, 13)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(27, 17)
        Me.ListView2.TabIndex = 36
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.Visible = False
        '
        'pnlSearchALLHosts
        '
        Me.pnlSearchALLHosts.BackColor = System.Drawing.Color.Black
        Me.pnlSearchALLHosts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlSearchALLHosts.Controls.Add(Me.PanelNoScrollOnFocus1)
        Me.pnlSearchALLHosts.Controls.Add(Me.SearchAndStream_Toolstrip)
        Me.pnlSearchALLHosts.Controls.Add(Me.ListView1)
        Me.pnlSearchALLHosts.Location = New System.Drawing.Point(20, 500)
        Me.pnlSearchALLHosts.Name = "pnlSearchALLHosts"
        Me.pnlSearchALLHosts.Size = New System.Drawing.Size(998, 31)
        Me.pnlSearchALLHosts.TabIndex = 40
        Me.pnlSearchALLHosts.Visible = False
        '
        'PanelNoScrollOnFocus1
        '
        Me.PanelNoScrollOnFocus1.BackColor = System.Drawing.Color.Black
        Me.PanelNoScrollOnFocus1.Controls.Add(Me.pnlWikiSearch)
        Me.PanelNoScrollOnFocus1.Controls.Add(Me.pnlCrackleSearch)
        Me.PanelNoScrollOnFocus1.Controls.Add(Me.pnlVioozSearch)
        Me.PanelNoScrollOnFocus1.Controls.Add(Me.pnlLevidiaSearch)
        Me.PanelNoScrollOnFocus1.Controls.Add(Me.pnlPutlockerBZSearch)
        Me.PanelNoScrollOnFocus1.Controls.Add(Me.pnlStageVUSearch)
        Me.PanelNoScrollOnFocus1.Controls.Add(Me.pnlVeeHDSearch)
        Me.PanelNoScrollOnFocus1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelNoScrollOnFocus1.Location = New System.Drawing.Point(0, 25)
        Me.PanelNoScrollOnFocus1.Name = "PanelNoScrollOnFocus1"
        Me.PanelNoScrollOnFocus1.Size = New System.Drawing.Size(998, 6)
        Me.PanelNoScrollOnFocus1.TabIndex = 3
        '
        'pnlWikiSearch
        '
        Me.pnlWikiSearch.BackColor = System.Drawing.Color.Black
        Me.pnlWikiSearch.Controls.Add(Me.ToolStrip6)
        Me.pnlWikiSearch.Controls.Add(Me.brwFilmSearch)
        Me.pnlWikiSearch.Controls.Add(Me.WIKI_INSTRUCT)
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()

    End Sub
End Class
