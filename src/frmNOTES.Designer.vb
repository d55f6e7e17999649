<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNOTES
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNOTES))
        Me.lblHelpNotes = New System.Windows.Forms.Label()
        Me.lblHelpTitle = New System.Windows.Forms.Label()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.timRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblHelpNotes
        '
        Me.lblHelpNotes.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblHelpNotes.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHelpNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelpNotes.ForeColor = System.Drawing.Color.Black
        Me.lblHelpNotes.Location = New System.Drawing.Point(0, 74)
        Me.lblHelpNotes.Name = "lblHelpNotes"
        Me.lblHelpNotes.Size = New System.Drawing.Size(370, 205)
        Me.lblHelpNotes.TabIndex = 0
        Me.lblHelpNotes.Text = "Description"
        '
        'lblHelpTitle
        '
        Me.lblHelpTitle.BackColor = System.Drawing.Color.Black
        Me.lblHelpTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHelpTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelpTitle.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblHelpTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblHelpTitle.Name = "lblHelpTitle"
        Me.lblHelpTitle.Size = New System.Drawing.Size(370, 74)
        Me.lblHelpTitle.TabIndex = 40
        Me.lblHelpTitle.Text = "APP INFORMATION"
        Me.lblHelpTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCLOSE
        '
        Me.btnCLOSE.BackColor = System.Drawing.Color.White
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
        Me.btnCLOSE.Location = New System.Drawing.Point(0, 0)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(22, 20)
        Me.btnCLOSE.TabIndex = 41
        Me.btnCLOSE.Text = "X"
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'timRefresh
        '
        Me.timRefresh.Interval = 25
        '
        'frmNOTES
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(370, 284)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblHelpNotes)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.lblHelpTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNOTES"
        Me.Opacity = 0.1R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHelpNotes As System.Windows.Forms.Label
    Friend WithEvents lblHelpTitle As System.Windows.Forms.Label
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents timRefresh As System.Windows.Forms.Timer
End Class
