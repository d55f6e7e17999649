<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMyLinks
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
        Me.brwMyLinks = New braneDor.MyWebBrowser
        Me.SuspendLayout()
        '
        'brwMyLinks
        '
        Me.brwMyLinks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwMyLinks.Location = New System.Drawing.Point(0, 0)
        Me.brwMyLinks.Name = "brwMyLinks"
        Me.brwMyLinks.Size = New System.Drawing.Size(800, 600)
        Me.brwMyLinks.TabIndex = 0
        '
        'frmMyLinks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.brwMyLinks)
        Me.Name = "frmMyLinks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My Links"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents brwMyLinks As braneDor.MyWebBrowser
End Class
