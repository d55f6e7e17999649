<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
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
        Me.HelpTxt = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'HelpTxt
        '
        Me.HelpTxt.BackColor = System.Drawing.Color.Black
        Me.HelpTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpTxt.ForeColor = System.Drawing.Color.White
        Me.HelpTxt.Location = New System.Drawing.Point(0, 0)
        Me.HelpTxt.Name = "HelpTxt"
        Me.HelpTxt.Size = New System.Drawing.Size(443, 470)
        Me.HelpTxt.TabIndex = 0
        Me.HelpTxt.Text = "Label1"
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 470)
        Me.Controls.Add(Me.HelpTxt)
        Me.MaximizeBox = False
        Me.Name = "frmHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recording Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HelpTxt As System.Windows.Forms.Label
End Class
