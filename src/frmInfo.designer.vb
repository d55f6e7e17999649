<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfo))
        Me.brwMain = New braneDor.MyWebBrowser()
        Me.SuspendLayout()
        '
        'brwMain
        '
        Me.brwMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwMain.Location = New System.Drawing.Point(0, 0)
        Me.brwMain.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwMain.Name = "brwMain"
        Me.brwMain.ScriptErrorsSuppressed = True
        Me.brwMain.Size = New System.Drawing.Size(352, 581)
        Me.brwMain.TabIndex = 49
        Me.brwMain.Url = New System.Uri("", System.UriKind.Relative)
        '
        'frmInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 581)
        Me.Controls.Add(Me.brwMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(656, 50)
        Me.Name = "frmInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Info - Close when done"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents brwMain As MyWebBrowser
End Class
