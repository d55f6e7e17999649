Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.LATEST2014.Text = "LATEST  Movies+TV SEARCHES of supported sites"
        Me.RANIERLAND2014.BackColor = System.Drawing.Color.Black
        Me.RANIERLAND2014.ForeColor = System.Drawing.Color.White
        Me.RANIERLAND2014.Name = "RANIERLAND2014"
        Me.RANIERLAND2014.Size = New System.Drawing.Size(180, 22)
        Me.RANIERLAND2014.Text = "From RanierLand"
        Me.G2G2014.BackColor = System.Drawing.Color.Black
        Me.G2G2014.ForeColor = System.Drawing.Color.White
        Me.G2G2014.Name = "G2G2014"
        Me.G2G2014.Size = New System.Drawing.Size(180, 22)
        Me.G2G2014.Text = "From G2G"
        Me.VEEHD2014.BackColor = System.Drawing.Color.Black
        Me.VEEHD2014.ForeColor = System.Drawing.Color.White
        Me.VEEHD2014.Name = "VEEHD2014"
        Me.VEEHD2014.Size = New System.Drawing.Size(180, 22)
        Me.VEEHD2014.Text = "From VeeHD"
        Me.LEVIDIA2014.BackColor = System.Drawing.Color.Black
        Me.LEVIDIA2014.ForeColor = System.Drawing.Color.White
        Me.LEVIDIA2014.Name = "LEVIDIA2014"
        Me.LEVIDIA2014.Size = New System.Drawing.Size(180, 22)
        Me.LEVIDIA2014.Text = "From Levidia"
        Me.STAGEVUE2014.BackColor = System.Drawing.Color.Black
        Me.STAGEVUE2014.ForeColor = System.Drawing.Color.White
        Me.STAGEVUE2014.Name = "STAGEVUE2014"
        Me.STAGEVUE2014.Size = New System.Drawing.Size(180, 22)
        Me.STAGEVUE2014.Text = "From StageVU"
        Me.VIOOZ2014.BackColor = System.Drawing.Color.Black
        Me.VIOOZ2014.ForeColor = System.Drawing.Color.White
        Me.VIOOZ2014.Name = "VIOOZ2014"
        Me.VIOOZ2014.Size = New System.Drawing.Size(180, 22)
        Me.VIOOZ2014.Text = "From VIOOZ"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AutoSize = False
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(576, 1)
        '
        'btnVeeHDSite
        '
        Me.btnVeeHDSite.BackColor = System.Drawing.Color.Black
        Me.btnVeeHDSite.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnVeeHDSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btnVeeHDSite.ForeColor = System.Drawing.Color.White
        Me.btnVeeHDSite.Name = "btnVeeHDSite"
        Me.btnVeeHDSite.Size = New System.Drawing.Size(579, 26)
        Me.btnVeeHDSite.Text = "VEEHD  BLURAY HD AVAILABLE (BOTH Flash/DivX)"
        '
        'VHD_FILM_TAG_FLASH
        '
        Me.VHD_FILM_TAG_FLASH.BackColor = System.Drawing.Color.Black
        Me.VHD_FILM_TAG_FLASH.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.VHD_FILM_TAG_FLASH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.VHD_FILM_TAG_FLASH.ForeColor = System.Drawing.Color.White
        Me.VHD_FILM_TAG_FLASH.Name = "VHD_FILM_TAG_FLASH"
        Me.VHD_FILM_TAG_FLASH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VHD_FILM_TAG_FLASH.Size = New System.Drawing.Size(579, 26)
        Me.VHD_FILM_TAG_FLASH.Text = "     -- FLASH  (Optional Record)"
        '
        'VHD_FILM_TAG_DIVX
        '
        Me.VHD_FILM_TAG_DIVX.BackColor = System.Drawing.Color.Black
        Me.VHD_FILM_TAG_DIVX.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.VHD_FILM_TAG_DIVX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.VHD_FILM_TAG_DIVX.ForeColor = System.Drawing.Color.White
        Me.VHD_FILM_TAG_DIVX.Name = "VHD_FILM_TAG_DIVX"
        Me.VHD_FILM_TAG_DIVX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VHD_FILM_TAG_DIVX.Size = New System.Drawing.Size(579, 26)
        Me.VHD_FILM_TAG_DIVX.Text = "     -- DIVX  (Optional Set player Preferences-> Select Auto-save)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AutoSize = False
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(576, 1)
        '
        'btnLevidiaSite
        '
        Me.btnLevidiaSite.BackColor = System.Drawing.Color.Black
        Me.btnLevidiaSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btnLevidiaSite.ForeColor = System.Drawing.Color.White
        Me.btnLevidiaSite.Name = "btnLevidiaSite"
        Me.btnLevidiaSite.Size = New System.Drawing.Size(579, 26)
        Me.btnLevidiaSite.Text = "LEVIDIA HQ Movies && TV  (Optional Flash/DivX)"
        '
        'LEVIDIA_WOOTLY
        '
        Me.LEVIDIA_WOOTLY.BackColor = System.Drawing.Color.Black
        Me.LEVIDIA_WOOTLY.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LEVIDIA_WOOTLY.ForeColor = System.Drawing.Color.White
        Me.LEVIDIA_WOOTLY.Name = "LEVIDIA_WOOTLY"
        Me.LEVIDIA_WOOTLY.Size = New System.Drawing.Size(579, 26)
        Me.LEVIDIA_WOOTLY.Text = "    -- WOOTLY HQ MP4 FLASH  (Optional Record)"
        '
        'LEVIDIA_STAGEVU
        '
        Me.LEVIDIA_STAGEVU.BackColor = System.Drawing.Color.Black
        Me.LEVIDIA_STAGEVU.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LEVIDIA_STAGEVU.ForeColor = System.Drawing.Color.White
        Me.LEVIDIA_STAGEVU.Name = "LEVIDIA_STAGEVU"
        Me.LEVIDIA_STAGEVU.Size = New System.Drawing.Size(579, 26)
        Me.LEVIDIA_STAGEVU.Text = "    -- STAGEVU DIVX (Optional Set player Preferences-> Select Auto-save)"
        '
        'VEEHD_MAIN
        '
        Me.VEEHD_MAIN.BackColor = System.Drawing.Color.Black
        Me.VEEHD_MAIN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEEHD_MAIN.ForeColor = System.Drawing.Color.White
        Me.VEEHD_MAIN.Name = "VEEHD_MAIN"
        Me.VEEHD_MAIN.Size = New System.Drawing.Size(579, 26)
        Me.VEEHD_MAIN.Text = "      -- VEEHD FLASH + DIVX  (Optional Record / Save)"
        '
        'btnMoviesAndTV
        '
        Me.btnMoviesAndTV.BackColor = System.Drawing.Color.Black
        Me.btnMoviesAndTV.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnMoviesAndTV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btnMoviesAndTV.ForeColor = System.Drawing.Color.White
        Me.btnMoviesAndTV.Image = CType(resources.GetObject("btnMoviesAndTV.Image"), System.Drawing.Image)
        Me.btnMoviesAndTV.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnMoviesAndTV.Name = "btnMoviesAndTV"
        Me.btnMoviesAndTV.Size = New System.Drawing.Size(579, 26)
        Me.btnMoviesAndTV.Text = "      --  NETFLIX STYLE  "
        Me.btnMoviesAndTV.ToolTipText = "braneDor pre-selected Levidia Movies"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AutoSize = False
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(576, 1)
        '
        'btnFaceBookPage
        '
        Me.btnFaceBookPage.BackColor = System.Drawing.Color.Black
        Me.btnFaceBookPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btnFaceBookPage.ForeColor = System.Drawing.Color.White
        Me.btnFaceBookPage.Name = "btnFaceBookPage"
        Me.btnFaceBookPage.Size = New System.Drawing.Size(579, 26)
        Me.btnFaceBookPage.Text = "Catch A Movie Facebook Page - Share Movie Links OR Click Links to Play / Record"
        Me.btnFaceBookPage.Visible = False
        '
        'SHUSHSE_MAIN
        '
        Me.SHUSHSE_MAIN.BackColor = System.Drawing.Color.Black
        Me.SHUSHSE_MAIN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SHUSHSE_MAIN.ForeColor = System.Drawing.Color.White
        Me.SHUSHSE_MAIN.Name = "SHUSHSE_MAIN"
        Me.SHUSHSE_MAIN.Size = New System.Drawing.Size(579, 26)
        Me.SHUSHSE_MAIN.Text = "SHUSH.SE - HD MOVIES + TV SHOWS - (Optional Record)"
        '
        'GLOWGAZE
        '
        Me.GLOWGAZE.BackColor = System.Drawing.Color.Black
        Me.GLOWGAZE.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.GLOWGAZE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.GLOWGAZE.ForeColor = System.Drawing.Color.White
        Me.GLOWGAZE.Name = "GLOWGAZE"
        Me.GLOWGAZE.Size = New System.Drawing.Size(579, 26)
        Me.GLOWGAZE.Text = "G2G.fm - Movies && TV Episodes - (Optional DOWNLOAD)"
        '
        'RANIER_MAIN
        '
        Me.RANIER_MAIN.BackColor = System.Drawing.Color.Black
        Me.RANIER_MAIN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RANIER_MAIN.ForeColor = System.Drawing.Color.White
        Me.RANIER_MAIN.Name = "RANIER_MAIN"
        Me.RANIER_MAIN.Size = New System.Drawing.Size(579, 26)
        Me.RANIER_MAIN.Text = "Ranierland - Latest Movies  + TV  (Optional Record)"
        '
        'btnStageVUSite
        '
        Me.btnStageVUSite.BackColor = System.Drawing.Color.Black
        Me.btnStageVUSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btnStageVUSite.ForeColor = System.Drawing.Color.White
        Me.btnStageVUSite.Name = "btnStageVUSite"
        Me.btnStageVUSite.Size = New System.Drawing.Size(579, 26)
        Me.btnStageVUSite.Text = "STAGEVU  DIVX  (Optional Set player Preferences-> Select Auto-save)"
        '
        'btnVioozSite
        '
        Me.btnVioozSite.BackColor = System.Drawing.Color.Black
        Me.btnVioozSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btnVioozSite.ForeColor = System.Drawing.Color.White
        Me.btnVioozSite.Name = "btnVioozSite"
        Me.btnVioozSite.Size = New System.Drawing.Size(579, 26)
        Me.btnVioozSite.Text = "VIOOZ  MOVIES (Optional Flash Record)"
        '
        'PRIMEWIREAG_MOVIES
        '
        Me.PRIMEWIREAG_MOVIES.BackColor = System.Drawing.Color.Black
        Me.PRIMEWIREAG_MOVIES.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PRIMEWIREAG_MOVIES.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PRIMEWIREAG_MOVIES.ForeColor = System.Drawing.Color.White
        Me.PRIMEWIREAG_MOVIES.Name = "PRIMEWIREAG_MOVIES"
        Me.PRIMEWIREAG_MOVIES.Size = New System.Drawing.Size(579, 26)
        Me.PRIMEWIREAG_MOVIES.Text = "PrimeWire.ag - Movies - (Stream / Record)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.AutoSize = False
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(576, 3)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.Crimson
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(579, 26)
        Me.ToolStripMenuItem3.Text = "-- RECOMMENDED PROGRAM TOOLS --"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AutoSize = False
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(576, 3)
        '
        'btnAppTips
        '
        Me.btnAppTips.BackColor = System.Drawing.Color.Black
        Me.btnAppTips.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnAppTips.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAppTips.ForeColor = System.Drawing.Color.White
        Me.btnAppTips.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAppTips.Name = "btnAppTips"
        Me.btnAppTips.Size = New System.Drawing.Size(579, 26)
        Me.btnAppTips.Text = "APP TIPS are OFF"
        Me.btnAppTips.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAppTips.ToolTipText = "Turn ON Real Time App Tips"
        Me.btnAppTips.Visible = False
        '
        'DIVXPLAYER
        '
        Me.DIVXPLAYER.BackColor = System.Drawing.Color.Black
        Me.DIVXPLAYER.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.DIVXPLAYER.ForeColor = System.Drawing.Color.White
        Me.DIVXPLAYER.Name = "DIVXPLAYER"
        Me.DIVXPLAYER.Size = New System.Drawing.Size(579, 26)
        Me.DIVXPLAYER.Text = "Download / Install the FREE DivX  Webplayer and Desktop Player"
        '
        'MALWAREBYTES
        '
        Me.MALWAREBYTES.BackColor = System.Drawing.Color.Black
        Me.MALWAREBYTES.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MALWAREBYTES.ForeColor = System.Drawing.Color.White
        Me.MALWAREBYTES.Name = "MALWAREBYTES"
        Me.MALWAREBYTES.Size = New System.Drawing.Size(579, 26)
        Me.MALWAREBYTES.Text = "Best Live Internet MALWARE protection - Get MALWAREBYTES"
        '
        'btnShowFeedback
        '
        Me.btnShowFeedback.BackColor = System.Drawing.Color.Black
        Me.btnShowFeedback.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowFeedback.ForeColor = System.Drawing.Color.White
        Me.btnShowFeedback.Name = "btnShowFeedback"
        Me.btnShowFeedback.Size = New System.Drawing.Size(579, 26)
        Me.btnShowFeedback.Text = "What's On your mind? - Your Feedback to the developer, - problems, etc"
        '
        'CLEARCACHE
        '
        Me.CLEARCACHE.BackColor = System.Drawing.Color.Black
        Me.CLEARCACHE.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CLEARCACHE.ForeColor = System.Drawing.Color.White
        Me.CLEARCACHE.Name = "CLEARCACHE"
        Me.CLEARCACHE.Size = New System.Drawing.Size(579, 26)
        Me.CLEARCACHE.Text = "Movies NOT Recording? CLICK HERE -  CLEAR CACHE"
        '
        'CloseMenu
        '
        Me.CloseMenu.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CloseMenu.Name = "CloseMenu"
        Me.CloseMenu.Size = New System.Drawing.Size(579, 26)
        Me.CloseMenu.Text = "(Close Menu)"
        '
        'btnShowPlayer
        '
        Me.btnShowPlayer.BackColor = System.Drawing.Color.Black
        Me.btnShowPlayer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnShowPlayer.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnShowPlayer.ForeColor = System.Drawing.Color.White
        Me.btnShowPlayer.Image = CType(resources.GetObject("btnShowPlayer.Image"), System.Drawing.Image)
        Me.btnShowPlayer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnShowPlayer.Name = "btnShowPlayer"
        Me.btnShowPlayer.Size = New System.Drawing.Size(111, 37)
        Me.btnShowPlayer.Text = "Video Player"
        Me.btnShowPlayer.ToolTipText = "Play a recorded  or  local video"
        '
        'btnConvertFiles
        '
        Me.btnConvertFiles.BackColor = System.Drawing.Color.Black
        Me.btnConvertFiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnConvertFiles.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnConvertFiles.ForeColor = System.Drawing.Color.White
        Me.btnConvertFiles.Image = CType(resources.GetObject("btnConvertFiles.Image"), System.Drawing.Image)
        Me.btnConvertFiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnConvertFiles.Name = "btnConvertFiles"
        Me.btnConvertFiles.Size = New System.Drawing.Size(158, 37)
        Me.btnConvertFiles.Text = "File type Converter"
        '
        'APPCONTROL
        '
        Me.APPCONTROL.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SCREENSIZE, Me.ACTIVATELICENSE, Me.DNSHELP, Me.HELPVIDEOS, Me.SECURITY, Me.RECORD_MAIN_VID})
        Me.APPCONTROL.ForeColor = System.Drawing.Color.White
        Me.APPCONTROL.Image = CType(resources.GetObject("APPCONTROL.Image"), System.Drawing.Image)
        Me.APPCONTROL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.APPCONTROL.Name = "APPCONTROL"
        Me.APPCONTROL.Size = New System.Drawing.Size(49, 37)
        Me.APPCONTROL.Text = "Tools"
        Me.APPCONTROL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SCREENSIZE
        '
        Me.SCREENSIZE.BackColor = System.Drawing.Color.Black
        Me.SCREENSIZE.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SCREENSIZE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MAXSCREEN, Me.NORMSCREEN})
        Me.SCREENSIZE.ForeColor = System.Drawing.Color.White
        Me.SCREENSIZE.Name = "SCREENSIZE"
        Me.SCREENSIZE.Size = New System.Drawing.Size(221, 22)
        Me.SCREENSIZE.Text = "HD SETUP"
        '
        'MAXSCREEN
        '
        Me.MAXSCREEN.BackColor = System.Drawing.Color.Black
        Me.MAXSCREEN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MAXSCREEN.ForeColor = System.Drawing.Color.White
        Me.MAXSCREEN.Name = "MAXSCREEN"
        Me.MAXSCREEN.Size = New System.Drawing.Size(233, 22)
        Me.MAXSCREEN.Text = "Set MAXSCREEN for better HD"
        '
        'NORMSCREEN
        '
        Me.NORMSCREEN.BackColor = System.Drawing.Color.Black
        Me.NORMSCREEN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NORMSCREEN.Enabled = False
        Me.NORMSCREEN.ForeColor = System.Drawing.Color.White
        Me.NORMSCREEN.Name = "NORMSCREEN"
        Me.NORMSCREEN.Size = New System.Drawing.Size(233, 22)
        Me.NORMSCREEN.Text = "Exit MAXSCREEN"
        '
        'ACTIVATELICENSE
        '
        Me.ACTIVATELICENSE.BackColor = System.Drawing.Color.Black
        Me.ACTIVATELICENSE.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ACTIVATELICENSE.ForeColor = System.Drawing.Color.White
        Me.ACTIVATELICENSE.Name = "ACTIVATELICENSE"
        Me.ACTIVATELICENSE.Size = New System.Drawing.Size(221, 22)
        Me.ACTIVATELICENSE.Text = "Activate License"
        '
        'DNSHELP
        '
        Me.DNSHELP.BackColor = System.Drawing.Color.Black
        Me.DNSHELP.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DNSHELP.ForeColor = System.Drawing.Color.White
        Me.DNSHELP.Name = "DNSHELP"
        Me.DNSHELP.Size = New System.Drawing.Size(221, 22)
        Me.DNSHELP.Text = "DNS HELP"
        '
        'HELPVIDEOS
        '
        Me.HELPVIDEOS.BackColor = System.Drawing.Color.Black
        Me.HELPVIDEOS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HELPVIDEOS.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.HELPVIDEOS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnHelpVids, Me.btnQualityHelp})
        Me.HELPVIDEOS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HELPVIDEOS.ForeColor = System.Drawing.Color.White
        Me.HELPVIDEOS.Image = CType(resources.GetObject("HELPVIDEOS.Image"), System.Drawing.Image)
        Me.HELPVIDEOS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HELPVIDEOS.Name = "HELPVIDEOS"
        Me.HELPVIDEOS.Size = New System.Drawing.Size(221, 22)
        Me.HELPVIDEOS.Text = "Help Info"
        Me.HELPVIDEOS.ToolTipText = "Help Videos etc .."
        '
        'btnHelpVids
        '
        Me.btnHelpVids.BackColor = System.Drawing.Color.Black
        Me.btnHelpVids.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnHelpVids.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnHelpVids.ForeColor = System.Drawing.Color.White
        Me.btnHelpVids.Name = "btnHelpVids"
        Me.btnHelpVids.Size = New System.Drawing.Size(299, 22)
        Me.btnHelpVids.Text = "Help Tutorial Videos"
        '
        'btnQualityHelp
        '
        Me.btnQualityHelp.BackColor = System.Drawing.Color.Black
        Me.btnQualityHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnQualityHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnQualityHelp.ForeColor = System.Drawing.Color.White
        Me.btnQualityHelp.Name = "btnQualityHelp"
        Me.btnQualityHelp.Size = New System.Drawing.Size(299, 22)
        Me.btnQualityHelp.Text = "How to get the best braneDor video quality"
        '
        'SECURITY
        '
        Me.SECURITY.BackColor = System.Drawing.Color.Black
        Me.SECURITY.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SECURITY.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BLOCKEDCNTDISP})
        Me.SECURITY.ForeColor = System.Drawing.Color.White
        Me.SECURITY.Name = "SECURITY"
        Me.SECURITY.Size = New System.Drawing.Size(221, 22)
        Me.SECURITY.Text = "# ADS IGNORED"
        '
        'BLOCKEDCNTDISP
        '
        Me.BLOCKEDCNTDISP.BackColor = System.Drawing.Color.Black
        Me.BLOCKEDCNTDISP.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BLOCKEDCNTDISP.ForeColor = System.Drawing.Color.Crimson
        Me.BLOCKEDCNTDISP.Name = "BLOCKEDCNTDISP"
        Me.BLOCKEDCNTDISP.Size = New System.Drawing.Size(67, 22)
        '
        'RECORD_MAIN_VID
        '
        Me.RECORD_MAIN_VID.BackColor = System.Drawing.Color.Black
        Me.RECORD_MAIN_VID.ForeColor = System.Drawing.Color.White
        Me.RECORD_MAIN_VID.Name = "RECORD_MAIN_VID"
        Me.RECORD_MAIN_VID.Size = New System.Drawing.Size(221, 22)
        Me.RECORD_MAIN_VID.Text = "RECORD MAIN PAGE VIDEO"
        '
        'BraneDorOnline_Toolstrip
        '
        Me.BraneDorOnline_Toolstrip.BackColor = System.Drawing.Color.Black
        Me.BraneDorOnline_Toolstrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BraneDorOnline_Toolstrip.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BraneDorOnline_Toolstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BACKTOSUPPORT, Me.YOUTUBE, Me.btnSearchStreamAndRecord, Me.CATCH_A_MOVIE, Me.MOVIE_OF_THE_WEEK, Me.btnSiteLinks, Me.lblRecStatus, Me.AD_IGNORE, Me.btnSHOW_STREAMER, Me.saveas1, Me.btnRip})
        Me.BraneDorOnline_Toolstrip.Location = New System.Drawing.Point(0, 40)
        Me.BraneDorOnline_Toolstrip.Name = "BraneDorOnline_Toolstrip"
        Me.BraneDorOnline_Toolstrip.Size = New System.Drawing.Size(1008, 37)
        Me.BraneDorOnline_Toolstrip.TabIndex = 57
        Me.BraneDorOnline_Toolstrip.Text = "ToolStrip2"
        '
        'BACKTOSUPPORT
        '
        Me.BACKTOSUPPORT.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.BACKTOSUPPORT.ForeColor = System.Drawing.Color.White
        Me.BACKTOSUPPORT.Image = My.Resources.Resources.LeftReturn15_x30
        Me.BACKTOSUPPORT.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BACKTOSUPPORT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BACKTOSUPPORT.Name = "BACKTOSUPPORT"
        Me.BACKTOSUPPORT.Size = New System.Drawing.Size(150, 34)
        Me.BACKTOSUPPORT.Text = "Show Main"
        Me.BACKTOSUPPORT.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.BACKTOSUPPORT.ToolTipText = "Return to Main Supported Site Browser"
        '
        'YOUTUBE
        '
        Me.YOUTUBE.BackColor = System.Drawing.Color.Black
        Me.YOUTUBE.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.YOUTUBE.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.YOUTUBE.ForeColor = System.Drawing.Color.White
        Me.YOUTUBE.Image = My.Resources.Resources.GotoYoutube
        Me.YOUTUBE.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.YOUTUBE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.YOUTUBE.Name = "YOUTUBE"
        Me.YOUTUBE.Size = New System.Drawing.Size(154, 34)
        Me.YOUTUBE.Text = "(Download)"
        Me.YOUTUBE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.YOUTUBE.ToolTipText = "Play Youtube.com videos and download them"
        '
        'btnSearchStreamAndRecord
        '
        Me.btnSearchStreamAndRecord.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSearchStreamAndRecord.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GOOGLE_SEARCH, Me.btnBraneDorHOME, Me.IMDB_SEARCH, Me.btnYIDIO_Movies_TV_SearchAndPlay, Me.btnSearchAllHosts, Me.CloseMenuToolStripMenuItem1})
        Me.btnSearchStreamAndRecord.ForeColor = System.Drawing.Color.Black
        Me.btnSearchStreamAndRecord.Image = My.Resources.Resources.SearchCAM
        Me.btnSearchStreamAndRecord.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSearchStreamAndRecord.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSearchStreamAndRecord.Name = "btnSearchStreamAndRecord"
        Me.btnSearchStreamAndRecord.Size = New System.Drawing.Size(163, 34)
        Me.btnSearchStreamAndRecord.Text = "Search && Stream && Record Full Movies"
        Me.btnSearchStreamAndRecord.ToolTipText = "Find FULL MOVIES to Stream and Record"
        '
        'GOOGLE_SEARCH
        '
        Me.GOOGLE_SEARCH.BackColor = System.Drawing.Color.Black
        Me.GOOGLE_SEARCH.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.GOOGLE_SEARCH.ForeColor = System.Drawing.Color.White
        Me.GOOGLE_SEARCH.Name = "GOOGLE_SEARCH"
        Me.GOOGLE_SEARCH.Size = New System.Drawing.Size(266, 22)
        Me.GOOGLE_SEARCH.Text = "Using GOOGLE Search && Play"
        '
        'btnBraneDorHOME
        '
        Me.btnBraneDorHOME.BackColor = System.Drawing.Color.Black
        Me.btnBraneDorHOME.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnBraneDorHOME.ForeColor = System.Drawing.Color.White
        Me.btnBraneDorHOME.Name = "btnBraneDorHOME"
        Me.btnBraneDorHOME.Size = New System.Drawing.Size(266, 22)
        Me.btnBraneDorHOME.Text = "Using braneDor Online Search Engine"
        '
        'IMDB_SEARCH
        '
        Me.IMDB_SEARCH.BackColor = System.Drawing.Color.Black
        Me.IMDB_SEARCH.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.IMDB_SEARCH.ForeColor = System.Drawing.Color.White
        Me.IMDB_SEARCH.Name = "IMDB_SEARCH"
        Me.IMDB_SEARCH.Size = New System.Drawing.Size(266, 22)
        Me.IMDB_SEARCH.Text = "Using IMDB Search Engine"
        '
        'btnYIDIO_Movies_TV_SearchAndPlay
        '
        Me.btnYIDIO_Movies_TV_SearchAndPlay.BackColor = System.Drawing.Color.Black
        Me.btnYIDIO_Movies_TV_SearchAndPlay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnYIDIO_Movies_TV_SearchAndPlay.ForeColor = System.Drawing.Color.White
        Me.btnYIDIO_Movies_TV_SearchAndPlay.Name = "btnYIDIO_Movies_TV_SearchAndPlay"
        Me.btnYIDIO_Movies_TV_SearchAndPlay.Size = New System.Drawing.Size(266, 22)
        Me.btnYIDIO_Movies_TV_SearchAndPlay.Text = "Using YIDIO Search Engine"
        '
        'btnSearchAllHosts
        '
        Me.btnSearchAllHosts.BackColor = System.Drawing.Color.Black
        Me.btnSearchAllHosts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSearchAllHosts.ForeColor = System.Drawing.Color.White
        Me.btnSearchAllHosts.Name = "btnSearchAllHosts"
        Me.btnSearchAllHosts.Size = New System.Drawing.Size(266, 22)
        Me.btnSearchAllHosts.Text = "Using WIKIPEDIA Search Engine"
        '
        'CloseMenuToolStripMenuItem1
        '
        Me.CloseMenuToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.CloseMenuToolStripMenuItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CloseMenuToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.CloseMenuToolStripMenuItem1.Name = "CloseMenuToolStripMenuItem1"
        Me.CloseMenuToolStripMenuItem1.Size = New System.Drawing.Size(266, 22)
        Me.CloseMenuToolStripMenuItem1.Text = "(Close Menu)"
        '
        'CATCH_A_MOVIE
        '
        Me.CATCH_A_MOVIE.BackColor = System.Drawing.Color.DarkOrchid
        Me.CATCH_A_MOVIE.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CATCH_A_MOVIE.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CATCH_A_MOVIE.ForeColor = System.Drawing.Color.White
        Me.CATCH_A_MOVIE.Image = CType(resources.GetObject("CATCH_A_MOVIE.Image"), System.Drawing.Image)
        Me.CATCH_A_MOVIE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CATCH_A_MOVIE.Name = "CATCH_A_MOVIE"
        Me.CATCH_A_MOVIE.Size = New System.Drawing.Size(124, 34)
        Me.CATCH_A_MOVIE.Text = "Catch A Movie"
        Me.CATCH_A_MOVIE.ToolTipText = "Use YOUR Browser to Open Sites Or Movies in braneDor"
        '
        'MOVIE_OF_THE_WEEK
        '
        Me.MOVIE_OF_THE_WEEK.BackColor = System.Drawing.Color.Black
        Me.MOVIE_OF_THE_WEEK.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MOVIE_OF_THE_WEEK.ForeColor = System.Drawing.Color.White
        Me.MOVIE_OF_THE_WEEK.Image = CType(resources.GetObject("MOVIE_OF_THE_WEEK.Image"), System.Drawing.Image)
        Me.MOVIE_OF_THE_WEEK.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MOVIE_OF_THE_WEEK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MOVIE_OF_THE_WEEK.Margin = New System.Windows.Forms.Padding(0)
        Me.MOVIE_OF_THE_WEEK.Name = "MOVIE_OF_THE_WEEK"
        Me.MOVIE_OF_THE_WEEK.Size = New System.Drawing.Size(163, 37)
        Me.MOVIE_OF_THE_WEEK.Text = "Stream and Get the Latest Movie Of The Week"
        '
        'btnSiteLinks
        '
        Me.btnSiteLinks.BackColor = System.Drawing.Color.Black
        Me.btnSiteLinks.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnShowSiteLinks, Me.btnAddSiteLink, Me.btnClearSiteLinks, Me.CloseMenuToolStripMenuItem})
        Me.btnSiteLinks.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSiteLinks.ForeColor = System.Drawing.Color.White
        Me.btnSiteLinks.Image = CType(resources.GetObject("btnSiteLinks.Image"), System.Drawing.Image)
        Me.btnSiteLinks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSiteLinks.Name = "btnSiteLinks"
        Me.btnSiteLinks.Size = New System.Drawing.Size(83, 34)
        Me.btnSiteLinks.Text = "My Links"
        Me.btnSiteLinks.ToolTipText = "My Links"
        '
        'btnShowSiteLinks
        '
        Me.btnShowSiteLinks.BackColor = System.Drawing.Color.Black
        Me.btnShowSiteLinks.ForeColor = System.Drawing.Color.White
        Me.btnShowSiteLinks.Name = "btnShowSiteLinks"
        Me.btnShowSiteLinks.Size = New System.Drawing.Size(327, 22)
        Me.btnShowSiteLinks.Text = "Show My Links I added to the list to view or play"
        '
        'btnAddSiteLink
        '
        Me.btnAddSiteLink.BackColor = System.Drawing.Color.Black
        Me.btnAddSiteLink.ForeColor = System.Drawing.Color.White
        Me.btnAddSiteLink.Name = "btnAddSiteLink"
        Me.btnAddSiteLink.Size = New System.Drawing.Size(327, 22)
        Me.btnAddSiteLink.Text = "Save a Link to the current page to recall later"
        '
        'btnClearSiteLinks
        '
        Me.btnClearSiteLinks.BackColor = System.Drawing.Color.Black
        Me.btnClearSiteLinks.ForeColor = System.Drawing.Color.White
        Me.btnClearSiteLinks.Name = "btnClearSiteLinks"
        Me.btnClearSiteLinks.Size = New System.Drawing.Size(327, 22)
        Me.btnClearSiteLinks.Text = "The list is to long - Clear It"
        '
        'CloseMenuToolStripMenuItem
        '
        Me.CloseMenuToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CloseMenuToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CloseMenuToolStripMenuItem.Name = "CloseMenuToolStripMenuItem"
        Me.CloseMenuToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.CloseMenuToolStripMenuItem.Text = "(Close Menu)"
        '
        'lblRecStatus
        '
        Me.lblRecStatus.BackgroundImage = CType(resources.GetObject("lblRecStatus.BackgroundImage"), System.Drawing.Image)
        Me.lblRecStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRecStatus.ForeColor = System.Drawing.Color.Gold
        Me.lblRecStatus.Name = "lblRecStatus"
        Me.lblRecStatus.Size = New System.Drawing.Size(0, 34)
        Me.lblRecStatus.ToolTipText = "CLICK TO CANCEL RECORDING"
        '
        'AD_IGNORE
        '
        Me.AD_IGNORE.BackColor = System.Drawing.Color.Crimson
        Me.AD_IGNORE.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD_IGNORE.ForeColor = System.Drawing.Color.Red
        Me.AD_IGNORE.Image = CType(resources.GetObject("AD_IGNORE.Image"), System.Drawing.Image)
        Me.AD_IGNORE.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AD_IGNORE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AD_IGNORE.Name = "AD_IGNORE"
        Me.AD_IGNORE.Size = New System.Drawing.Size(93, 34)
        Me.AD_IGNORE.Text = "0"
        Me.AD_IGNORE.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AD_IGNORE.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.AD_IGNORE.ToolTipText = "ADS BLOCKED BY AD IGNORE !!"
        '
        'btnSHOW_STREAMER
        '
        Me.btnSHOW_STREAMER.BackColor = System.Drawing.Color.Black
        Me.btnSHOW_STREAMER.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSHOW_STREAMER.ForeColor = System.Drawing.Color.White
        Me.btnSHOW_STREAMER.Image = My.Resources.Resources.rightarrow15_x30
        Me.btnSHOW_STREAMER.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSHOW_STREAMER.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSHOW_STREAMER.Name = "btnSHOW_STREAMER"
        Me.btnSHOW_STREAMER.Size = New System.Drawing.Size(150, 30)
        Me.btnSHOW_STREAMER.Text = "Show Streamer"
        Me.btnSHOW_STREAMER.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.btnSHOW_STREAMER.ToolTipText = "Show Streamer && Recorder"
        Me.btnSHOW_STREAMER.Visible = False
        '
        'saveas1
        '
        Me.saveas1.BackColor = System.Drawing.Color.Black
        Me.saveas1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.saveas1.ForeColor = System.Drawing.Color.White
        Me.saveas1.Name = "saveas1"
        Me.saveas1.Size = New System.Drawing.Size(200, 25)
        Me.saveas1.ToolTipText = "Edit file name for your recording"
        Me.saveas1.Visible = False
        '
        'btnRip
        '
        Me.btnRip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnRip.ForeColor = System.Drawing.Color.Lime
        Me.btnRip.Image = CType(resources.GetObject("btnRip.Image"), System.Drawing.Image)
        Me.btnRip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRip.Name = "btnRip"
        Me.btnRip.Size = New System.Drawing.Size(50, 13)
        Me.btnRip.Text = "RECORD"
        Me.btnRip.Visible = False
        '
        'BGW
        '
        Me.BGW.WorkerReportsProgress = True
        Me.BGW.WorkerSupportsCancellation = True
        '
        'OpenMedia
        '
        Me.OpenMedia.Filter = "Flash FLV|*.flv|All File|*.*"
        '
        'YT
        '
        Me.YT.Interval = 1000
        '
        'TMR1
        '
        Me.TMR1.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.pnlYouTube)
        Me.Controls.Add(Me.pnlSearchALLHosts)
        Me.Controls.Add(Me.BraneDorOnline_Toolstrip)
        Me.Controls.Add(Me.pnlVideoStream)
        Me.Controls.Add(Me.pnlMovies_and_TV)
        Me.Controls.Add(Me.TopTitlePanel)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(960, 700)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "braneDor Desktop - MAIN + Content Search + Options"
        Me.pnlMovies_and_TV.ResumeLayout(False)
        Me.pnlMovies_and_TV.PerformLayout()
        Me.BGP.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.ResumeLayout(False)
        Me.TS_MP4_FLV_Movies_and_TVShows_Title.PerformLayout()
        Me.pnlSearchALLHosts.ResumeLayout(False)
        Me.pnlSearchALLHosts.PerformLayout()
        Me.PanelNoScrollOnFocus1.ResumeLayout(False)
        Me.pnlWikiSearch.ResumeLayout(False)
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        Me.pnlCrackleSearch.ResumeLayout(False)
        Me.ToolStrip8.ResumeLayout(False)
        Me.ToolStrip8.PerformLayout()
        Me.pnlVioozSearch.ResumeLayout(False)
        Me.TSearch5.ResumeLayout(False)
        Me.TSearch5.PerformLayout()
        Me.pnlLevidiaSearch.ResumeLayout(False)
        Me.TSEarch3.ResumeLayout(False)
        Me.TSEarch3.PerformLayout()
        Me.pnlPutlockerBZSearch.ResumeLayout(False)
        Me.TSearch4.ResumeLayout(False)
        Me.TSearch4.PerformLayout()
        Me.pnlStageVUSearch.ResumeLayout(False)
        Me.TSEarch2.ResumeLayout(False)
        Me.TSEarch2.PerformLayout()
        Me.pnlVeeHDSearch.ResumeLayout(False)
        Me.TSEarch1.ResumeLayout(False)
        Me.TSEarch1.PerformLayout()
        Me.SearchAndStream_Toolstrip.ResumeLayout(False)
        Me.SearchAndStream_Toolstrip.PerformLayout()
        Me.pnlVideoStream.ResumeLayout(False)
        Me.pnlVideoStream.PerformLayout()
        Me.pnl_IMDB.ResumeLayout(False)
        Me.pnl_IMDB.PerformLayout()
        Me.IMDB_Toolstrip.ResumeLayout(False)
        Me.IMDB_Toolstrip.PerformLayout()
        Me.TS_VideoStreamTitle.ResumeLayout(False)
        Me.TS_VideoStreamTitle.PerformLayout()
        Me.pnlYouTube.ResumeLayout(False)
        Me.pnlYouTube.PerformLayout()
        Me.YTtoolstrip.ResumeLayout(False)
        Me.YTtoolstrip.PerformLayout()
        Me.TopTitlePanel.ResumeLayout(False)
        Me.TopTitlePanel.PerformLayout()
        CType(Me.ZOOMSLIDE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TS_ProgramTitleMenu.ResumeLayout(False)
        Me.TS_ProgramTitleMenu.PerformLayout()
        Me.BraneDorOnline_Toolstrip.ResumeLayout(False)
        Me.BraneDorOnline_Toolstrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
