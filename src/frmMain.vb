' Declares the main window as a Windows Forms form and holds its panels, embedded browsers, tool
' strips, menus, timers, dialogs and one background worker as Friend WithEvents fields, so code
' anywhere in the assembly can reach them and any Handles clause in this class can bind to their
' events. Because the class is Partial, these fields are shared state that every other part of the
' class reads and rewires. ComVisible(True) exposes the form's public members to COM clients, and
' the PermissionSet demand makes the runtime require full trust from every caller before members
' of the class run. Two constants hold OLE command-status bit flags and one holds a Windows
' message number.
<System.Runtime.InteropServices.ComVisible(True), Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated(), System.Security.Permissions.PermissionSet(System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new object to one of these fields detaches every Handles-bound
    ''' handler from the old instance and attaches it to the new one, so replace a control by
    ''' assigning the field rather than creating a second instance beside it.
    ''' </summary>
    Friend WithEvents pnlMovies_and_TV As System.Windows.Forms.Panel
    Friend WithEvents BGP As braneDor.PanelNoScrollOnFocus
    Friend WithEvents pnlVideoStream As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Windows.Forms.Timer raises Tick on the UI thread, so its handler may touch controls
    ''' directly without Invoke, but a slow handler freezes the window and delays the other timers'
    ''' ticks until it returns.
    ''' </summary>
    Friend WithEvents timAlign As System.Windows.Forms.Timer
    Friend WithEvents lblAppTitle As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' SelectedPath is meaningful only when ShowDialog returns DialogResult.OK; on Cancel it keeps
    ''' whatever path it held before.
    ''' </summary>
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    ''' <summary>
    ''' Shares the UI thread with timAlign and timNewVid, so the three Tick handlers never run at
    ''' the same time.
    ''' </summary>
    Friend WithEvents timRefresh As System.Windows.Forms.Timer
    Friend WithEvents lvwCapture As System.Windows.Forms.ListView
    Friend WithEvents timNewVid As System.Windows.Forms.Timer
    Friend WithEvents TopTitlePanel As System.Windows.Forms.Panel
    Friend WithEvents Vers As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TS_ProgramTitleMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents btnConvertFiles As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnPutlocker As System.Windows.Forms.Button
    Friend WithEvents PLRight As System.Windows.Forms.Button
    Friend WithEvents brwPutlocker As braneDor.MyWebBrowser
    Friend WithEvents PLLeft As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnStageVU As System.Windows.Forms.Button
    Friend WithEvents SVRight As System.Windows.Forms.Button
    Friend WithEvents brwStageVU As braneDor.MyWebBrowser
    Friend WithEvents SVLeft As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnVeehd As System.Windows.Forms.Button
    Friend WithEvents btnVHDRight As System.Windows.Forms.Button
    Friend WithEvents brwVeeHD As braneDor.MyWebBrowser
    Friend WithEvents btnVHDLeft As System.Windows.Forms.Button
    Friend WithEvents cmbPutlocker As System.Windows.Forms.ComboBox
    Friend WithEvents lblPL As System.Windows.Forms.Label
    Friend WithEvents lblSV As System.Windows.Forms.Label
    Friend WithEvents cmbStageVU As System.Windows.Forms.ComboBox
    Friend WithEvents lblVHD As System.Windows.Forms.Label
    Friend WithEvents cmbVeeHD As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Back, forward, refresh and stop buttons for the stream view, with one more button to show
    ''' the player.
    ''' </summary>
    Friend WithEvents TS_VideoStreamTitle As System.Windows.Forms.ToolStrip
    Friend WithEvents btnBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents stopNetPortal As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnShowPlayer As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlYouTube As System.Windows.Forms.Panel
    Friend WithEvents brwYouTube As braneDor.MyWebBrowser
    ''' <summary>
    ''' Repeats the navigation set of TS_VideoStreamTitle for the brwYouTube panel, adding a combo
    ''' box for addresses.
    ''' </summary>
    Friend WithEvents YTtoolstrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnYTBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnYTForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnYTRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents YTstop As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A ToolStripComboBox wraps an ordinary ComboBox, reachable through its ComboBox property when
    ''' features of the inner control are needed.
    ''' </summary>
    Friend WithEvents cmbYTUrl As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' Each search panel below pairs one button with one browser, and all of them sit inside
    ''' PanelNoScrollOnFocus1.
    ''' </summary>
    Friend WithEvents pnlSearchALLHosts As System.Windows.Forms.Panel
    Friend WithEvents PanelNoScrollOnFocus1 As braneDor.PanelNoScrollOnFocus
    Friend WithEvents pnlLevidiaSearch As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents brwLevidiaSearch As braneDor.MyWebBrowser
    Friend WithEvents pnlStageVUSearch As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents brwStageVUSearch As braneDor.MyWebBrowser
    Friend WithEvents pnlCrackleSearch As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents brwOnlineSearch As braneDor.MyWebBrowser
    Friend WithEvents pnlVeeHDSearch As System.Windows.Forms.Panel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents brwVeeHDSearch As braneDor.MyWebBrowser
    Friend WithEvents SearchAndStream_Toolstrip As System.Windows.Forms.ToolStrip
    Friend WithEvents WikiPnlTitle As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents WTLeft As System.Windows.Forms.Button
    Friend WithEvents brwWootly As braneDor.MyWebBrowser
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents BraneDorOnline_Toolstrip As System.Windows.Forms.ToolStrip
    Friend WithEvents lblRecStatus As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Text typed here and the chosen item are separate values: SelectedIndex stays -1 when the
    ''' user types text that matches no item.
    ''' </summary>
    Friend WithEvents saveas1 As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' Although named like a button, this is a ToolStripLabel; labels still raise Click like any
    ''' ToolStripItem, so it can act as a button.
    ''' </summary>
    Friend WithEvents btnRip As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TS_MP4_FLV_Movies_and_TVShows_Title As System.Windows.Forms.ToolStrip
    Friend WithEvents lblMP4_FLV_Movies_and_TVShows_Title As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Items under a ToolStripDropDownButton show only when it is clicked, and each item raises its
    ''' own Click event.
    ''' </summary>
    Friend WithEvents btnVeeHdSearchOptions As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btnGotoVeeHD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRefreshVeeHDSiteSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnWikiHelpVid As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnShowSupportedSites As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnVioozSite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnStageVUSite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnVeeHDSite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VHD_FILM_TAG_FLASH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VHD_FILM_TAG_DIVX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnLevidiaSite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LEVIDIA_WOOTLY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LEVIDIA_STAGEVU As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnMoviesAndTV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnFaceBookPage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DIVXPLAYER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MALWAREBYTES As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseMenu As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' DoWork runs on a thread-pool thread and must not touch the controls above; ProgressChanged
    ''' and RunWorkerCompleted come back on the UI thread when the worker is started from it.
    ''' Calling RunWorkerAsync while IsBusy is True throws InvalidOperationException, so a second
    ''' start must wait for completion.
    ''' </summary>
    Friend WithEvents BGW As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' FileName and FileNames hold a result only after ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents OpenMedia As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblPointToResultsButtons As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' These show-results entries are also ToolStripLabels that work through their Click events.
    ''' </summary>
    Friend WithEvents btnShowVeeHD As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnShowStageVU As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnShowLevidia As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnShowVIOOZ As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnShowAll As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Value always stays between Minimum and Maximum; assigning a number outside that range throws
    ''' ArgumentOutOfRangeException, so clamp any computed zoom first.
    ''' </summary>
    Friend WithEvents ZOOMSLIDE As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblZoom As System.Windows.Forms.Label
    ''' <summary>
    ''' Back, forward and refresh for the film search are ToolStripLabels, not buttons, and react
    ''' through Click in the same way.
    ''' </summary>
    Friend WithEvents btnBackFilmSearch As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnForwardFilmSearch As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnRefreshFilmSearch As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents brwMain As braneDor.MyWebBrowser
    ''' <summary>
    ''' A ToolStripButton whose CheckOnClick is set flips its Checked state on every click before
    ''' Click is raised.
    ''' </summary>
    Friend WithEvents CATCH_A_MOVIE As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSiteLinks As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btnAddSiteLink As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnShowSiteLinks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnClearSiteLinks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnShowFeedback As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRESELECTED As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SHUSH_MOVIES As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SHUSH_TV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SHUSH_REALITY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LATEST2014 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RANIERLAND2014 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G2G2014 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VEEHD2014 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LEVIDIA2014 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STAGEVUE2014 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VIOOZ2014 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRIMEWIREAG_MOVIES As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These drop-down buttons each hold a submenu of menu items; a separate close item in a menu
    ''' lets the user dismiss it without choosing a link.
    ''' </summary>
    Friend WithEvents REDDIT_MAIN As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents REDDIT_GOOGLE_DRIVE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REDDIT_VIOOZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MOVIE_OF_THE_WEEK As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents REDDIT_YT As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents REDDIT_TVSHOWS_YOUTUBE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REDDIT_YOUTUBE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REDDIT_FOREIGN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KUNGFU_MOVIES_ON_YOUTUBE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseMenuToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REDDIT_DAILYMOTION As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REDDIT_GOOGLE_VIMEO_TV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WOOTLY_MOVIES As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SHUSHSE_MAIN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RANIER_MAIN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VEEHD_MAIN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AD_IGNORE As System.Windows.Forms.ToolStripDropDownButton

    ''' <summary>
    ''' OLE reports command status as a bit mask, so test each flag with And rather than by
    ''' equality: a status of 3 is 1 Or 2 and means supported and enabled, while a status of 1 means
    ''' supported but currently disabled.
    ''' </summary>
    Private Const Olecmdf_supported As Integer = 1
    ''' <summary>
    ''' Both flags can be set at once; (status And olecmdf_enabled) &lt;&gt; 0 checks this bit
    ''' alone, whatever other bits are present.
    ''' </summary>
    Private Const olecmdf_enabled As Integer = 2

    ' Tell the streamer the screen size has changed
    Private Const WM_DISPLAYCHANGE As Integer = &H7E
End Class
