<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGoogleDrive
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGoogleDrive))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnStream = New System.Windows.Forms.ToolStripButton()
        Me.dlButton = New System.Windows.Forms.ToolStripLabel()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.lMsg = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnStream, Me.dlButton, Me.btnClose})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(270, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnStream
        '
        Me.btnStream.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStream.Image = My.Resources.Resources.PlayNRip
        Me.btnStream.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnStream.Name = "btnStream"
        Me.btnStream.Size = New System.Drawing.Size(74, 22)
        Me.btnStream.Text = "STREAM"
        Me.btnStream.ToolTipText = "Play this video in your external browser"
        '
        'dlButton
        '
        Me.dlButton.BackColor = System.Drawing.Color.Black
        Me.dlButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dlButton.ForeColor = System.Drawing.Color.Black
        Me.dlButton.Image = My.Resources.Resources.DOWNARROW
        Me.dlButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dlButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.dlButton.Name = "dlButton"
        Me.dlButton.Size = New System.Drawing.Size(94, 22)
        Me.dlButton.Text = "DOWNLOAD"
        Me.dlButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.dlButton.ToolTipText = "Download Video  video using external browser"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Image = My.Resources.Resources.Delete16
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(70, 22)
        Me.btnClose.Text = "CANCEL"
        '
        'lMsg
        '
        Me.lMsg.AutoSize = True
        Me.lMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lMsg.ForeColor = System.Drawing.Color.Black
        Me.lMsg.Location = New System.Drawing.Point(48, 25)
        Me.lMsg.Name = "lMsg"
        Me.lMsg.Size = New System.Drawing.Size(156, 13)
        Me.lMsg.TabIndex = 1
        Me.lMsg.Text = "CLICK AN OPTION NOW !"
        '
        'frmGoogleDrive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(270, 40)
        Me.Controls.Add(Me.lMsg)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmGoogleDrive"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stream / Download this video?"
        Me.TopMost = True
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents btnStream As ToolStripButton
    Friend WithEvents dlButton As ToolStripLabel
    Friend WithEvents btnClose As ToolStripButton
    Friend WithEvents lMsg As Label
End Class
