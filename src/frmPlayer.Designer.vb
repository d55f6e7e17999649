<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlayer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlayer))
        Me.MoviePlayerToolbar = New System.Windows.Forms.ToolStrip()
        Me.btnOpenVideo = New System.Windows.Forms.ToolStripButton()
        Me.btnRestartVideo = New System.Windows.Forms.ToolStripButton()
        Me.lblRecStatus = New System.Windows.Forms.ToolStripLabel()
        Me.OpenMedia = New System.Windows.Forms.OpenFileDialog()
        Me.brwFlv = New braneDor.MyWebBrowser()
        Me.MoviePlayerToolbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'MoviePlayerToolbar
        '
        Me.MoviePlayerToolbar.AllowItemReorder = True
        Me.MoviePlayerToolbar.AutoSize = False
        Me.MoviePlayerToolbar.BackColor = System.Drawing.Color.Black
        Me.MoviePlayerToolbar.BackgroundImage = CType(resources.GetObject("MoviePlayerToolbar.BackgroundImage"), System.Drawing.Image)
        Me.MoviePlayerToolbar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MoviePlayerToolbar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MoviePlayerToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpenVideo, Me.btnRestartVideo, Me.lblRecStatus})
        Me.MoviePlayerToolbar.Location = New System.Drawing.Point(0, 0)
        Me.MoviePlayerToolbar.Name = "MoviePlayerToolbar"
        Me.MoviePlayerToolbar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MoviePlayerToolbar.Size = New System.Drawing.Size(869, 25)
        Me.MoviePlayerToolbar.TabIndex = 59
        '
        'btnOpenVideo
        '
        Me.btnOpenVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpenVideo.ForeColor = System.Drawing.Color.White
        Me.btnOpenVideo.Image = CType(resources.GetObject("btnOpenVideo.Image"), System.Drawing.Image)
        Me.btnOpenVideo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpenVideo.Name = "btnOpenVideo"
        Me.btnOpenVideo.Size = New System.Drawing.Size(106, 22)
        Me.btnOpenVideo.Text = "Open File"
        '
        'btnRestartVideo
        '
        Me.btnRestartVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestartVideo.ForeColor = System.Drawing.Color.White
        Me.btnRestartVideo.Image = My.Resources.Resources.Button_Reload
        Me.btnRestartVideo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRestartVideo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnRestartVideo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRestartVideo.Name = "btnRestartVideo"
        Me.btnRestartVideo.Size = New System.Drawing.Size(149, 22)
        Me.btnRestartVideo.Text = "Re-Start Video"
        '
        'lblRecStatus
        '
        Me.lblRecStatus.BackgroundImage = My.Resources.Resources.BG
        Me.lblRecStatus.ForeColor = System.Drawing.Color.Gold
        Me.lblRecStatus.Name = "lblRecStatus"
        Me.lblRecStatus.Size = New System.Drawing.Size(0, 22)
        Me.lblRecStatus.ToolTipText = "CLICK TO CANCEL RECORDING"
        Me.lblRecStatus.Visible = False
        '
        'OpenMedia
        '
        Me.OpenMedia.Filter = "Flash FLV|*.flv|All File|*.*"
        '
        'brwFlv
        '
        Me.brwFlv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwFlv.Location = New System.Drawing.Point(0, 25)
        Me.brwFlv.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwFlv.Name = "brwFlv"
        Me.brwFlv.ScriptErrorsSuppressed = True
        Me.brwFlv.ScrollBarsEnabled = False
        Me.brwFlv.Size = New System.Drawing.Size(869, 493)
        Me.brwFlv.TabIndex = 60
        '
        'frmPlayer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(869, 518)
        Me.Controls.Add(Me.brwFlv)
        Me.Controls.Add(Me.MoviePlayerToolbar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPlayer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "braneDor Video Player"
        Me.MoviePlayerToolbar.ResumeLayout(False)
        Me.MoviePlayerToolbar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MoviePlayerToolbar As System.Windows.Forms.ToolStrip
    Friend WithEvents btnOpenVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblRecStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OpenMedia As System.Windows.Forms.OpenFileDialog
    Friend WithEvents brwFlv As braneDor.MyWebBrowser
    Friend WithEvents btnRestartVideo As System.Windows.Forms.ToolStripButton
End Class
