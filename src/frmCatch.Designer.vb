<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCatch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCatch))
        Me.TS_Catch = New System.Windows.Forms.ToolStrip()
        Me.cmbUrl = New System.Windows.Forms.ToolStripComboBox()
        Me.VIDTITLE = New System.Windows.Forms.ToolStripLabel()
        Me.cmbSave = New System.Windows.Forms.ToolStripComboBox()
        Me.SAVE = New System.Windows.Forms.ToolStripButton()
        Me.CANCEL_LINK = New System.Windows.Forms.ToolStripLabel()
        Me.GO = New System.Windows.Forms.ToolStripLabel()
        Me.PlayLater = New System.Windows.Forms.ToolStripLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TS_Catch.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TS_Catch
        '
        Me.TS_Catch.AllowDrop = True
        Me.TS_Catch.AutoSize = False
        Me.TS_Catch.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TS_Catch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TS_Catch.Dock = System.Windows.Forms.DockStyle.None
        Me.TS_Catch.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_Catch.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TS_Catch.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmbUrl, Me.VIDTITLE, Me.cmbSave, Me.SAVE, Me.CANCEL_LINK, Me.GO, Me.PlayLater})
        Me.TS_Catch.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.TS_Catch.Location = New System.Drawing.Point(60, 2)
        Me.TS_Catch.Name = "TS_Catch"
        Me.TS_Catch.Size = New System.Drawing.Size(970, 58)
        Me.TS_Catch.TabIndex = 35
        '
        'cmbUrl
        '
        Me.cmbUrl.AutoSize = False
        Me.cmbUrl.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.cmbUrl.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbUrl.ForeColor = System.Drawing.Color.White
        Me.cmbUrl.Name = "cmbUrl"
        Me.cmbUrl.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.cmbUrl.Size = New System.Drawing.Size(500, 33)
        Me.cmbUrl.Text = "http://google.com"
        Me.cmbUrl.ToolTipText = "DRAG AND DROP -OR- TYPE IN -OR- COPY AND PASTE THE SITE'S URL HERE AND CLICK GO "
        '
        'VIDTITLE
        '
        Me.VIDTITLE.BackColor = System.Drawing.Color.Black
        Me.VIDTITLE.ForeColor = System.Drawing.Color.White
        Me.VIDTITLE.Name = "VIDTITLE"
        Me.VIDTITLE.Size = New System.Drawing.Size(94, 55)
        Me.VIDTITLE.Text = "LINK TITLE:"
        Me.VIDTITLE.ToolTipText = "EDIT LINK TITLE"
        Me.VIDTITLE.Visible = False
        '
        'cmbSave
        '
        Me.cmbSave.AutoSize = False
        Me.cmbSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.cmbSave.ForeColor = System.Drawing.Color.White
        Me.cmbSave.Name = "cmbSave"
        Me.cmbSave.Size = New System.Drawing.Size(300, 23)
        Me.cmbSave.Visible = False
        '
        'SAVE
        '
        Me.SAVE.BackColor = System.Drawing.Color.Black
        Me.SAVE.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SAVE.ForeColor = System.Drawing.Color.Lime
        Me.SAVE.Image = CType(resources.GetObject("SAVE.Image"), System.Drawing.Image)
        Me.SAVE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SAVE.Name = "SAVE"
        Me.SAVE.Size = New System.Drawing.Size(53, 55)
        Me.SAVE.Text = "SAVE"
        Me.SAVE.ToolTipText = "Save in My Links to play LATER"
        Me.SAVE.Visible = False
        '
        'CANCEL_LINK
        '
        Me.CANCEL_LINK.ForeColor = System.Drawing.Color.Crimson
        Me.CANCEL_LINK.Name = "CANCEL_LINK"
        Me.CANCEL_LINK.Size = New System.Drawing.Size(71, 21)
        Me.CANCEL_LINK.Text = "CANCEL"
        Me.CANCEL_LINK.ToolTipText = "Cancel and add new link"
        Me.CANCEL_LINK.Visible = False
        '
        'GO
        '
        Me.GO.BackColor = System.Drawing.Color.Black
        Me.GO.ForeColor = System.Drawing.Color.Lime
        Me.GO.Name = "GO"
        Me.GO.Size = New System.Drawing.Size(38, 21)
        Me.GO.Text = "GO!"
        '
        'PlayLater
        '
        Me.PlayLater.ForeColor = System.Drawing.Color.Gold
        Me.PlayLater.Name = "PlayLater"
        Me.PlayLater.Size = New System.Drawing.Size(46, 21)
        Me.PlayLater.Text = "Save"
        Me.PlayLater.ToolTipText = "Save in My Links to play LATER"
        Me.PlayLater.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.braneDor
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(47, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 39
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'frmCatch
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(647, 60)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TS_Catch)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCatch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "'Catch A  Movie' -  from MOST ANY SITE PAGE LINKS OR BROWSER URL"
        Me.TopMost = True
        Me.TS_Catch.ResumeLayout(False)
        Me.TS_Catch.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TS_Catch As System.Windows.Forms.ToolStrip
    Friend WithEvents cmbUrl As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GO As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PlayLater As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CANCEL_LINK As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmbSave As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SAVE As System.Windows.Forms.ToolStripButton
    Friend WithEvents VIDTITLE As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
