<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConvert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConvert))
        Me.TS_Convert_Toolstrip = New System.Windows.Forms.ToolStrip()
        Me.TS_SELECT_FILE_TO_CONVERT_button = New System.Windows.Forms.ToolStripButton()
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button = New System.Windows.Forms.ToolStripButton()
        Me.TS_CONVERT_FILE_TO_combobox = New System.Windows.Forms.ToolStripComboBox()
        Me.TS_START_CONVERSION_button = New System.Windows.Forms.ToolStripButton()
        Me.TS_CANCEL_FILE_CONVERSION = New System.Windows.Forms.ToolStripButton()
        Me.TS_FILENAME_TO_CONVERT_label = New System.Windows.Forms.ToolStripLabel()
        Me.TS_ConvertTitle = New System.Windows.Forms.ToolStrip()
        Me.lblConverFiles_Title = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnConvertSingle = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnConvertBatch = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnShowConvertedFiles = New System.Windows.Forms.ToolStripButton()
        Me.btnMinimize = New System.Windows.Forms.Button()
        Me.btnExitPlayer = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenMedia = New System.Windows.Forms.OpenFileDialog()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.timConvert = New System.Windows.Forms.Timer(Me.components)
        Me.INSize = New System.Windows.Forms.Label()
        Me.OUTSize = New System.Windows.Forms.Label()
        Me.lblFileSizes = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TS_Convert_Toolstrip.SuspendLayout()
        Me.TS_ConvertTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        'TS_Convert_Toolstrip
        '
        Me.TS_Convert_Toolstrip.AllowItemReorder = True
        Me.TS_Convert_Toolstrip.AutoSize = False
        Me.TS_Convert_Toolstrip.BackColor = System.Drawing.Color.Black
        Me.TS_Convert_Toolstrip.BackgroundImage = Global.braneDor.My.Resources.Resources.BG
        Me.TS_Convert_Toolstrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TS_Convert_Toolstrip.Dock = System.Windows.Forms.DockStyle.None
        Me.TS_Convert_Toolstrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TS_Convert_Toolstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS_SELECT_FILE_TO_CONVERT_button, Me.TS_SELECT_FOLDER_TO_CONVERT_Button, Me.TS_CONVERT_FILE_TO_combobox, Me.TS_START_CONVERSION_button, Me.TS_CANCEL_FILE_CONVERSION, Me.TS_FILENAME_TO_CONVERT_label})
        Me.TS_Convert_Toolstrip.Location = New System.Drawing.Point(23, 52)
        Me.TS_Convert_Toolstrip.Name = "TS_Convert_Toolstrip"
        Me.TS_Convert_Toolstrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TS_Convert_Toolstrip.Size = New System.Drawing.Size(937, 136)
        Me.TS_Convert_Toolstrip.TabIndex = 35
        '
        'TS_SELECT_FILE_TO_CONVERT_button
        '
        Me.TS_SELECT_FILE_TO_CONVERT_button.AutoSize = False
        Me.TS_SELECT_FILE_TO_CONVERT_button.BackColor = System.Drawing.Color.Black
        Me.TS_SELECT_FILE_TO_CONVERT_button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_SELECT_FILE_TO_CONVERT_button.ForeColor = System.Drawing.Color.White
        Me.TS_SELECT_FILE_TO_CONVERT_button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TS_SELECT_FILE_TO_CONVERT_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_SELECT_FILE_TO_CONVERT_button.Margin = New System.Windows.Forms.Padding(0)
        Me.TS_SELECT_FILE_TO_CONVERT_button.Name = "TS_SELECT_FILE_TO_CONVERT_button"
        Me.TS_SELECT_FILE_TO_CONVERT_button.Size = New System.Drawing.Size(150, 133)
        Me.TS_SELECT_FILE_TO_CONVERT_button.Text = " [Select FILE to Convert]"
        Me.TS_SELECT_FILE_TO_CONVERT_button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TS_SELECT_FILE_TO_CONVERT_button.ToolTipText = "1st - Select SINGLE File To Convert"
        '
        'TS_SELECT_FOLDER_TO_CONVERT_Button
        '
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.AutoSize = False
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.BackColor = System.Drawing.Color.Black
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.ForeColor = System.Drawing.Color.Gold
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.Image = CType(resources.GetObject("TS_SELECT_FOLDER_TO_CONVERT_Button.Image"), System.Drawing.Image)
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.Name = "TS_SELECT_FOLDER_TO_CONVERT_Button"
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.Size = New System.Drawing.Size(150, 133)
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.Text = "[Select Your FOLDER]"
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.ToolTipText = "1st - Select the FOLDER containing the files To Convert"
        Me.TS_SELECT_FOLDER_TO_CONVERT_Button.Visible = False
        '
        'TS_CONVERT_FILE_TO_combobox
        '
        Me.TS_CONVERT_FILE_TO_combobox.AutoCompleteCustomSource.AddRange(New String() {"MP3", "WMA", "WAV", "OGG", "Apple iPod Video (MPG)", "DVD NTSC (MPG)", "DVD PAL (MPG)", "VCD (MPG)", "MP4", "Quicktime (MOV)", "WMV", "Flash (FLV)", "Apple iPod Nano (MPG)", "Blackberry Curve (MP4)", "Toshiba Gigabeat (MPG)", "iRiver (MPG)", "Neuros HQ (MP4)", "Palm (MP4)", "Cowon iAudio (MPG)", "XviD Fullscreen (AVI)", "Zen (AVI)", "PS3 (MP4)", "Xbox 360 (WMV)", "Zune (WMV)", "PSP (MP4)"})
        Me.TS_CONVERT_FILE_TO_combobox.AutoSize = False
        Me.TS_CONVERT_FILE_TO_combobox.BackColor = System.Drawing.Color.Gold
        Me.TS_CONVERT_FILE_TO_combobox.DropDownWidth = 150
        Me.TS_CONVERT_FILE_TO_combobox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TS_CONVERT_FILE_TO_combobox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_CONVERT_FILE_TO_combobox.ForeColor = System.Drawing.Color.Black
        Me.TS_CONVERT_FILE_TO_combobox.Items.AddRange(New Object() {"MP3", "WMA", "WAV", "OGG", "Apple iPod Video (MPG)", "DVD NTSC (MPG)", "DVD PAL (MPG)", "VCD (MPG)", "MP4", "Quicktime (MOV)", "WMV", "Flash (FLV)", "Apple iPod Nano (MPG)", "Blackberry Curve (MP4)", "Toshiba Gigabeat (MPG)", "iRiver (MPG)", "Neuros HQ (MP4)", "Palm (MP4)", "Cowon iAudio (MPG)", "XviD Fullscreen (AVI)", "Zen (AVI)", "PS3 (MP4)", "Xbox 360 (WMV)", "Zune (WMV)", "PSP (MP4)"})
        Me.TS_CONVERT_FILE_TO_combobox.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.TS_CONVERT_FILE_TO_combobox.Name = "TS_CONVERT_FILE_TO_combobox"
        Me.TS_CONVERT_FILE_TO_combobox.Size = New System.Drawing.Size(149, 23)
        Me.TS_CONVERT_FILE_TO_combobox.Text = "MP3"
        Me.TS_CONVERT_FILE_TO_combobox.ToolTipText = "Click for file type selection"
        '
        'TS_START_CONVERSION_button
        '
        Me.TS_START_CONVERSION_button.AutoSize = False
        Me.TS_START_CONVERSION_button.BackColor = System.Drawing.Color.Black
        Me.TS_START_CONVERSION_button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_START_CONVERSION_button.ForeColor = System.Drawing.Color.White
        Me.TS_START_CONVERSION_button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TS_START_CONVERSION_button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_START_CONVERSION_button.Margin = New System.Windows.Forms.Padding(0)
        Me.TS_START_CONVERSION_button.Name = "TS_START_CONVERSION_button"
        Me.TS_START_CONVERSION_button.Size = New System.Drawing.Size(112, 136)
        Me.TS_START_CONVERSION_button.Text = "[Start Conversion]"
        Me.TS_START_CONVERSION_button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TS_CANCEL_FILE_CONVERSION
        '
        Me.TS_CANCEL_FILE_CONVERSION.AutoSize = False
        Me.TS_CANCEL_FILE_CONVERSION.BackColor = System.Drawing.Color.Black
        Me.TS_CANCEL_FILE_CONVERSION.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TS_CANCEL_FILE_CONVERSION.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_CANCEL_FILE_CONVERSION.ForeColor = System.Drawing.Color.Red
        Me.TS_CANCEL_FILE_CONVERSION.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_CANCEL_FILE_CONVERSION.Margin = New System.Windows.Forms.Padding(0)
        Me.TS_CANCEL_FILE_CONVERSION.Name = "TS_CANCEL_FILE_CONVERSION"
        Me.TS_CANCEL_FILE_CONVERSION.Size = New System.Drawing.Size(112, 136)
        Me.TS_CANCEL_FILE_CONVERSION.Text = "[Cancel Conversion]"
        Me.TS_CANCEL_FILE_CONVERSION.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.TS_CANCEL_FILE_CONVERSION.ToolTipText = "Cancel Conversion"
        Me.TS_CANCEL_FILE_CONVERSION.Visible = False
        '
        'TS_FILENAME_TO_CONVERT_label
        '
        Me.TS_FILENAME_TO_CONVERT_label.BackColor = System.Drawing.Color.Black
        Me.TS_FILENAME_TO_CONVERT_label.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TS_FILENAME_TO_CONVERT_label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_FILENAME_TO_CONVERT_label.ForeColor = System.Drawing.Color.White
        Me.TS_FILENAME_TO_CONVERT_label.Name = "TS_FILENAME_TO_CONVERT_label"
        Me.TS_FILENAME_TO_CONVERT_label.Size = New System.Drawing.Size(421, 133)
        Me.TS_FILENAME_TO_CONVERT_label.Text = "!!! CLICK the 'Single' or  'Folder(Batch)' button to start."
        '
        'TS_ConvertTitle
        '
        Me.TS_ConvertTitle.BackColor = System.Drawing.Color.Black
        Me.TS_ConvertTitle.Dock = System.Windows.Forms.DockStyle.None
        Me.TS_ConvertTitle.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblConverFiles_Title, Me.ToolStripSeparator7, Me.btnConvertSingle, Me.ToolStripSeparator3, Me.btnConvertBatch, Me.ToolStripSeparator1, Me.btnShowConvertedFiles})
        Me.TS_ConvertTitle.Location = New System.Drawing.Point(23, 24)
        Me.TS_ConvertTitle.Name = "TS_ConvertTitle"
        Me.TS_ConvertTitle.Size = New System.Drawing.Size(479, 25)
        Me.TS_ConvertTitle.TabIndex = 37
        Me.TS_ConvertTitle.Text = "ToolStrip6"
        '
        'lblConverFiles_Title
        '
        Me.lblConverFiles_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblConverFiles_Title.BackgroundImage = Global.braneDor.My.Resources.Resources.BG
        Me.lblConverFiles_Title.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.lblConverFiles_Title.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConverFiles_Title.ForeColor = System.Drawing.Color.Gold
        Me.lblConverFiles_Title.Name = "lblConverFiles_Title"
        Me.lblConverFiles_Title.Size = New System.Drawing.Size(120, 22)
        Me.lblConverFiles_Title.Text = "File Type Conversion"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'btnConvertSingle
        '
        Me.btnConvertSingle.BackColor = System.Drawing.Color.LimeGreen
        Me.btnConvertSingle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnConvertSingle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConvertSingle.ForeColor = System.Drawing.Color.Black
        Me.btnConvertSingle.Image = CType(resources.GetObject("btnConvertSingle.Image"), System.Drawing.Image)
        Me.btnConvertSingle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnConvertSingle.Name = "btnConvertSingle"
        Me.btnConvertSingle.Size = New System.Drawing.Size(45, 22)
        Me.btnConvertSingle.Text = "Single"
        Me.btnConvertSingle.ToolTipText = "Select and Convert a single file"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnConvertBatch
        '
        Me.btnConvertBatch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnConvertBatch.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConvertBatch.ForeColor = System.Drawing.Color.White
        Me.btnConvertBatch.Image = CType(resources.GetObject("btnConvertBatch.Image"), System.Drawing.Image)
        Me.btnConvertBatch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnConvertBatch.Name = "btnConvertBatch"
        Me.btnConvertBatch.Size = New System.Drawing.Size(89, 22)
        Me.btnConvertBatch.Text = "Folder (Batch)"
        Me.btnConvertBatch.ToolTipText = "Select a Folder containing many files to convert (Batch Processing)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnShowConvertedFiles
        '
        Me.btnShowConvertedFiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnShowConvertedFiles.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowConvertedFiles.ForeColor = System.Drawing.Color.White
        Me.btnShowConvertedFiles.Image = CType(resources.GetObject("btnShowConvertedFiles.Image"), System.Drawing.Image)
        Me.btnShowConvertedFiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnShowConvertedFiles.Name = "btnShowConvertedFiles"
        Me.btnShowConvertedFiles.Size = New System.Drawing.Size(195, 22)
        Me.btnShowConvertedFiles.Text = "Show CONVERTED MEDIA results"
        '
        'btnMinimize
        '
        Me.btnMinimize.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnMinimize.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnMinimize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinimize.ForeColor = System.Drawing.Color.White
        Me.btnMinimize.Location = New System.Drawing.Point(748, 23)
        Me.btnMinimize.Name = "btnMinimize"
        Me.btnMinimize.Size = New System.Drawing.Size(181, 25)
        Me.btnMinimize.TabIndex = 54
        Me.btnMinimize.Text = "Minimize while processing"
        Me.btnMinimize.UseVisualStyleBackColor = False
        '
        'btnExitPlayer
        '
        Me.btnExitPlayer.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnExitPlayer.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnExitPlayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitPlayer.ForeColor = System.Drawing.Color.White
        Me.btnExitPlayer.Location = New System.Drawing.Point(935, 23)
        Me.btnExitPlayer.Name = "btnExitPlayer"
        Me.btnExitPlayer.Size = New System.Drawing.Size(25, 25)
        Me.btnExitPlayer.TabIndex = 55
        Me.btnExitPlayer.Text = "X"
        Me.btnExitPlayer.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(699, 193)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(261, 20)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "braneDor - File Type Conversion"
        '
        'OpenMedia
        '
        Me.OpenMedia.Filter = "Flash FLV|*.flv|All File|*.*"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gold
        Me.Label14.Location = New System.Drawing.Point(172, 71)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(153, 29)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "[Select NEW File Type]"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FolderBrowser
        '
        Me.FolderBrowser.RootFolder = System.Environment.SpecialFolder.MyVideos
        '
        'timConvert
        '
        Me.timConvert.Interval = 1000
        '
        'INSize
        '
        Me.INSize.AutoSize = True
        Me.INSize.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.INSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INSize.ForeColor = System.Drawing.Color.White
        Me.INSize.Location = New System.Drawing.Point(109, 198)
        Me.INSize.Name = "INSize"
        Me.INSize.Size = New System.Drawing.Size(24, 13)
        Me.INSize.TabIndex = 60
        Me.INSize.Text = "IN:"
        Me.INSize.Visible = False
        '
        'OUTSize
        '
        Me.OUTSize.AutoSize = True
        Me.OUTSize.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.OUTSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OUTSize.ForeColor = System.Drawing.Color.White
        Me.OUTSize.Location = New System.Drawing.Point(364, 198)
        Me.OUTSize.Name = "OUTSize"
        Me.OUTSize.Size = New System.Drawing.Size(37, 13)
        Me.OUTSize.TabIndex = 61
        Me.OUTSize.Text = "OUT:"
        Me.OUTSize.Visible = False
        '
        'lblFileSizes
        '
        Me.lblFileSizes.AutoSize = True
        Me.lblFileSizes.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.lblFileSizes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileSizes.ForeColor = System.Drawing.Color.White
        Me.lblFileSizes.Location = New System.Drawing.Point(27, 198)
        Me.lblFileSizes.Name = "lblFileSizes"
        Me.lblFileSizes.Size = New System.Drawing.Size(65, 13)
        Me.lblFileSizes.TabIndex = 62
        Me.lblFileSizes.Text = "File Sizes:"
        Me.lblFileSizes.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(172, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(153, 131)
        Me.Label13.TabIndex = 59
        Me.Label13.Text = "[Select NEW File Type]"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmConvert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BackgroundImage = Global.braneDor.My.Resources.Resources.BG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(985, 220)
        Me.Controls.Add(Me.lblFileSizes)
        Me.Controls.Add(Me.OUTSize)
        Me.Controls.Add(Me.INSize)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnMinimize)
        Me.Controls.Add(Me.btnExitPlayer)
        Me.Controls.Add(Me.TS_ConvertTitle)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TS_Convert_Toolstrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmConvert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "braneDor - File Conversion"
        Me.TS_Convert_Toolstrip.ResumeLayout(False)
        Me.TS_Convert_Toolstrip.PerformLayout()
        Me.TS_ConvertTitle.ResumeLayout(False)
        Me.TS_ConvertTitle.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TS_Convert_Toolstrip As System.Windows.Forms.ToolStrip
    Friend WithEvents TS_CONVERT_FILE_TO_combobox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents TS_START_CONVERSION_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents TS_CANCEL_FILE_CONVERSION As System.Windows.Forms.ToolStripButton
    Friend WithEvents TS_FILENAME_TO_CONVERT_label As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TS_ConvertTitle As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnMinimize As System.Windows.Forms.Button
    Friend WithEvents btnExitPlayer As System.Windows.Forms.Button
    Friend WithEvents btnShowConvertedFiles As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenMedia As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnConvertSingle As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnConvertBatch As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TS_SELECT_FILE_TO_CONVERT_button As System.Windows.Forms.ToolStripButton
    Friend WithEvents TS_SELECT_FOLDER_TO_CONVERT_Button As System.Windows.Forms.ToolStripButton
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents timConvert As System.Windows.Forms.Timer
    Friend WithEvents INSize As System.Windows.Forms.Label
    Friend WithEvents OUTSize As System.Windows.Forms.Label
    Friend WithEvents lblFileSizes As System.Windows.Forms.Label
    Friend WithEvents lblConverFiles_Title As System.Windows.Forms.ToolStripLabel
End Class
