<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResponse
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
        Me.Msg = New System.Windows.Forms.Label()
        Me.timSecond = New System.Windows.Forms.Timer(Me.components)
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lURL = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Msg
        '
        Me.Msg.AutoSize = True
        Me.Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Msg.ForeColor = System.Drawing.Color.White
        Me.Msg.Location = New System.Drawing.Point(2, 13)
        Me.Msg.Name = "Msg"
        Me.Msg.Size = New System.Drawing.Size(148, 20)
        Me.Msg.TabIndex = 0
        Me.Msg.Text = "Waiting for Site .."
        '
        'timSecond
        '
        Me.timSecond.Interval = 1000
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(305, 1)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(21, 20)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "X"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lURL
        '
        Me.lURL.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lURL.ForeColor = System.Drawing.Color.White
        Me.lURL.Location = New System.Drawing.Point(0, 43)
        Me.lURL.Name = "lURL"
        Me.lURL.Size = New System.Drawing.Size(329, 38)
        Me.lURL.TabIndex = 5
        '
        'frmResponse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Crimson
        Me.ClientSize = New System.Drawing.Size(329, 81)
        Me.Controls.Add(Me.lURL)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Msg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmResponse"
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Msg As System.Windows.Forms.Label
    Friend WithEvents timSecond As System.Windows.Forms.Timer
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lURL As System.Windows.Forms.Label
End Class
