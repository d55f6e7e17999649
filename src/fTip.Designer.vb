<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTip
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
        Me.Msg = New System.Windows.Forms.Button()
        Me.timSecond = New System.Windows.Forms.Timer(Me.components)
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Msg
        '
        Me.Msg.BackColor = System.Drawing.Color.Black
        Me.Msg.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Msg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Msg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Msg.ForeColor = System.Drawing.Color.White
        Me.Msg.Location = New System.Drawing.Point(0, 0)
        Me.Msg.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Msg.Name = "Msg"
        Me.Msg.Size = New System.Drawing.Size(977, 110)
        Me.Msg.TabIndex = 0
        Me.Msg.Text = "TIP:  You can use Youtube, HULU, Facebook Features with braneDor Desktop WHILE Re" & _
    "cording a video.  Try It!"
        Me.Msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Msg.UseVisualStyleBackColor = False
        '
        'timSecond
        '
        Me.timSecond.Interval = 1000
        '
        'btnHelp
        '
        Me.btnHelp.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.Color.Yellow
        Me.btnHelp.Image = My.Resources.Resources.Delete16
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnHelp.Location = New System.Drawing.Point(0, 0)
        Me.btnHelp.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(977, 23)
        Me.btnHelp.TabIndex = 1
        Me.btnHelp.Text = "(Hover Mouse over message to Pause)"
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'fTip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(977, 110)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.Msg)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fTip"
        Me.Opacity = 0.1R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Msg As System.Windows.Forms.Button
    Friend WithEvents timSecond As System.Windows.Forms.Timer
    Friend WithEvents btnHelp As System.Windows.Forms.Button
End Class
