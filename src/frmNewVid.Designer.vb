<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewVid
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewVid))
        Me.btnYes = New System.Windows.Forms.Button()
        Me.timSave = New System.Windows.Forms.Timer(Me.components)
        Me.BGWSaveVideo = New System.ComponentModel.BackgroundWorker()
        Me.lblAction = New System.Windows.Forms.Label()
        Me.btnNo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NewVidSaveAs = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnReAquire = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GetVidTitle = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnYes
        '
        Me.btnYes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYes.ForeColor = System.Drawing.Color.Lime
        Me.btnYes.Location = New System.Drawing.Point(787, 99)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(96, 37)
        Me.btnYes.TabIndex = 1
        Me.btnYes.Text = "Yes"
        Me.btnYes.UseVisualStyleBackColor = True
        '
        'timSave
        '
        '
        'BGWSaveVideo
        '
        Me.BGWSaveVideo.WorkerReportsProgress = True
        Me.BGWSaveVideo.WorkerSupportsCancellation = True
        '
        'lblAction
        '
        Me.lblAction.AutoSize = True
        Me.lblAction.BackColor = System.Drawing.Color.Transparent
        Me.lblAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAction.ForeColor = System.Drawing.Color.Yellow
        Me.lblAction.Location = New System.Drawing.Point(283, -1)
        Me.lblAction.Name = "lblAction"
        Me.lblAction.Size = New System.Drawing.Size(352, 24)
        Me.lblAction.TabIndex = 2
        Me.lblAction.Text = "Active Video Stream Was Detected !!"
        '
        'btnNo
        '
        Me.btnNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo.ForeColor = System.Drawing.Color.Magenta
        Me.btnNo.Location = New System.Drawing.Point(787, 185)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(96, 37)
        Me.btnNo.TabIndex = 3
        Me.btnNo.Text = "No"
        Me.btnNo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(33, 243)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(436, 122)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'NewVidSaveAs
        '
        Me.NewVidSaveAs.BackColor = System.Drawing.Color.Black
        Me.NewVidSaveAs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewVidSaveAs.ForeColor = System.Drawing.Color.White
        Me.NewVidSaveAs.Location = New System.Drawing.Point(381, 100)
        Me.NewVidSaveAs.Name = "NewVidSaveAs"
        Me.NewVidSaveAs.Size = New System.Drawing.Size(350, 26)
        Me.NewVidSaveAs.TabIndex = 5
        Me.NewVidSaveAs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Lime
        Me.Label2.Location = New System.Drawing.Point(425, 228)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 43)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "CHANGE FILENAME AS NEEDED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "THE FILE EXTENSION IS ADDED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHEN THE VIDEO IS" & _
    " SAVED."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Lime
        Me.Label3.Location = New System.Drawing.Point(18, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(354, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Record and Auto Save this Video to: "
        '
        'btnReAquire
        '
        Me.btnReAquire.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReAquire.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReAquire.ForeColor = System.Drawing.Color.Cyan
        Me.btnReAquire.Location = New System.Drawing.Point(787, 142)
        Me.btnReAquire.Name = "btnReAquire"
        Me.btnReAquire.Size = New System.Drawing.Size(96, 37)
        Me.btnReAquire.TabIndex = 8
        Me.btnReAquire.Text = "Find"
        Me.btnReAquire.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Cyan
        Me.Label4.Location = New System.Drawing.Point(18, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(762, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Find the stream again - (An AD was playing - or - I adjusted Video Player Quality)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Magenta
        Me.Label5.Location = New System.Drawing.Point(20, 191)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(752, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Do Not Record Now!  I  may re-start  recording BEFORE the Video Stream Ends"
        '
        'GetVidTitle
        '
        Me.GetVidTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GetVidTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GetVidTitle.ForeColor = System.Drawing.Color.Crimson
        Me.GetVidTitle.Location = New System.Drawing.Point(676, 228)
        Me.GetVidTitle.Name = "GetVidTitle"
        Me.GetVidTitle.Size = New System.Drawing.Size(207, 66)
        Me.GetVidTitle.TabIndex = 11
        Me.GetVidTitle.Text = "Click here to get  the video's page Name to edit and use as your  file name or ty" & _
    "pe in your own file name  above."
        Me.GetVidTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.GetVidTitle.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Crimson
        Me.Label6.Location = New System.Drawing.Point(24, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(873, 54)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "CHECK THAT THE FILE NAME YOU WANT FOR SAVING YOUR VIDEO IS CORRECT AND THE PLAYER'" & _
    "S VIDEO QUALITY IS SELECTED CORRECTLY BEFORE YOU CLICK YES."
        '
        'frmNewVid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(907, 385)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GetVidTitle)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnReAquire)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NewVidSaveAs)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.lblAction)
        Me.Controls.Add(Me.btnYes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(895, 347)
        Me.Name = "frmNewVid"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnYes As System.Windows.Forms.Button
    Friend WithEvents timSave As System.Windows.Forms.Timer
    Friend WithEvents BGWSaveVideo As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblAction As System.Windows.Forms.Label
    Friend WithEvents btnNo As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NewVidSaveAs As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnReAquire As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GetVidTitle As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
