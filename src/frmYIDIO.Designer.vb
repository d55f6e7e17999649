<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYIDIO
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYIDIO))
        Me.lblAction = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MELTATRALogo = New System.Windows.Forms.PictureBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnYIDIO_Levidia = New System.Windows.Forms.Button()
        Me.btnYIDIO_VeeHD = New System.Windows.Forms.Button()
        Me.btnYIDIO_Viooz = New System.Windows.Forms.Button()
        Me.btnYIDIO_StageVU = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MELTATRALogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAction
        '
        Me.lblAction.BackColor = System.Drawing.Color.Crimson
        Me.lblAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAction.ForeColor = System.Drawing.Color.White
        Me.lblAction.Location = New System.Drawing.Point(44, 26)
        Me.lblAction.Name = "lblAction"
        Me.lblAction.Size = New System.Drawing.Size(231, 28)
        Me.lblAction.TabIndex = 6
        Me.lblAction.Text = "Search Supported Sites"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(28, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 85)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1, 20)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 39
        Me.PictureBox1.TabStop = False
        '
        'MELTATRALogo
        '
        Me.MELTATRALogo.ErrorImage = Nothing
        Me.MELTATRALogo.Image = CType(resources.GetObject("MELTATRALogo.Image"), System.Drawing.Image)
        Me.MELTATRALogo.Location = New System.Drawing.Point(80, 396)
        Me.MELTATRALogo.Name = "MELTATRALogo"
        Me.MELTATRALogo.Size = New System.Drawing.Size(130, 25)
        Me.MELTATRALogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MELTATRALogo.TabIndex = 59
        Me.MELTATRALogo.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnClose.BackColor = System.Drawing.Color.Black
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(281, 21)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(37, 39)
        Me.btnClose.TabIndex = 60
        Me.btnClose.Text = "X"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnYIDIO_Levidia
        '
        Me.btnYIDIO_Levidia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYIDIO_Levidia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYIDIO_Levidia.ForeColor = System.Drawing.Color.Gold
        Me.btnYIDIO_Levidia.Location = New System.Drawing.Point(1, 298)
        Me.btnYIDIO_Levidia.Name = "btnYIDIO_Levidia"
        Me.btnYIDIO_Levidia.Size = New System.Drawing.Size(317, 37)
        Me.btnYIDIO_Levidia.TabIndex = 61
        Me.btnYIDIO_Levidia.Text = "Levidia - Movies && TV Seasons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Wootly Flash HQ Available Play/Record)"
        Me.btnYIDIO_Levidia.UseVisualStyleBackColor = True
        '
        'btnYIDIO_VeeHD
        '
        Me.btnYIDIO_VeeHD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYIDIO_VeeHD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYIDIO_VeeHD.ForeColor = System.Drawing.Color.Gold
        Me.btnYIDIO_VeeHD.Location = New System.Drawing.Point(1, 255)
        Me.btnYIDIO_VeeHD.Name = "btnYIDIO_VeeHD"
        Me.btnYIDIO_VeeHD.Size = New System.Drawing.Size(317, 37)
        Me.btnYIDIO_VeeHD.TabIndex = 62
        Me.btnYIDIO_VeeHD.Text = "VeeHD - Movies && TV Shows (Bluray Available)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Flash Record / DivX Preferen" & _
            "ces->Auto Save)"
        Me.btnYIDIO_VeeHD.UseVisualStyleBackColor = True
        '
        'btnYIDIO_Viooz
        '
        Me.btnYIDIO_Viooz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYIDIO_Viooz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYIDIO_Viooz.ForeColor = System.Drawing.Color.Gold
        Me.btnYIDIO_Viooz.Location = New System.Drawing.Point(1, 212)
        Me.btnYIDIO_Viooz.Name = "btnYIDIO_Viooz"
        Me.btnYIDIO_Viooz.Size = New System.Drawing.Size(317, 37)
        Me.btnYIDIO_Viooz.TabIndex = 64
        Me.btnYIDIO_Viooz.Text = "Viooz - Flash Movies Only" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(HD Available Play/Record)"
        Me.btnYIDIO_Viooz.UseVisualStyleBackColor = True
        '
        'btnYIDIO_StageVU
        '
        Me.btnYIDIO_StageVU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYIDIO_StageVU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYIDIO_StageVU.ForeColor = System.Drawing.Color.Gold
        Me.btnYIDIO_StageVU.Location = New System.Drawing.Point(1, 341)
        Me.btnYIDIO_StageVU.Name = "btnYIDIO_StageVU"
        Me.btnYIDIO_StageVU.Size = New System.Drawing.Size(317, 37)
        Me.btnYIDIO_StageVU.TabIndex = 65
        Me.btnYIDIO_StageVU.Text = "StageVU - Movies Only " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(DivX Player Preferences->Auto Save)"
        Me.btnYIDIO_StageVU.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(1, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(287, 28)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Select a site here or use 'Show Site Results' buttons above:"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Black
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Crimson
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(318, 20)
        Me.lblTitle.TabIndex = 67
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmYIDIO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.BG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(318, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnYIDIO_StageVU)
        Me.Controls.Add(Me.btnYIDIO_Viooz)
        Me.Controls.Add(Me.btnYIDIO_VeeHD)
        Me.Controls.Add(Me.btnYIDIO_Levidia)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.MELTATRALogo)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblAction)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmYIDIO"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MELTATRALogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAction As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MELTATRALogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnYIDIO_Levidia As System.Windows.Forms.Button
    Friend WithEvents btnYIDIO_VeeHD As System.Windows.Forms.Button
    Friend WithEvents btnYIDIO_Viooz As System.Windows.Forms.Button
    Friend WithEvents btnYIDIO_StageVU As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
End Class
