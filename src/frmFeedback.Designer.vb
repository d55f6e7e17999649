<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFeedback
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFeedback))
        Me.Msg = New System.Windows.Forms.Button()
        Me.txtFeedBack = New System.Windows.Forms.TextBox()
        Me.btnSubmitFeedback = New System.Windows.Forms.Button()
        Me.btnCancelFeedBack = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Msg
        '
        Me.Msg.BackColor = System.Drawing.Color.Black
        Me.Msg.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Msg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Msg.ForeColor = System.Drawing.Color.White
        Me.Msg.Location = New System.Drawing.Point(0, 0)
        Me.Msg.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Msg.Name = "Msg"
        Me.Msg.Size = New System.Drawing.Size(977, 125)
        Me.Msg.TabIndex = 0
        Me.Msg.Text = resources.GetString("Msg.Text")
        Me.Msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Msg.UseVisualStyleBackColor = False
        '
        'txtFeedBack
        '
        Me.txtFeedBack.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFeedBack.Location = New System.Drawing.Point(0, 128)
        Me.txtFeedBack.Multiline = True
        Me.txtFeedBack.Name = "txtFeedBack"
        Me.txtFeedBack.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFeedBack.Size = New System.Drawing.Size(977, 49)
        Me.txtFeedBack.TabIndex = 1
        Me.txtFeedBack.Text = "Replace this with your FEEDBACK and click SUBMIT."
        '
        'btnSubmitFeedback
        '
        Me.btnSubmitFeedback.Location = New System.Drawing.Point(374, 195)
        Me.btnSubmitFeedback.Name = "btnSubmitFeedback"
        Me.btnSubmitFeedback.Size = New System.Drawing.Size(75, 23)
        Me.btnSubmitFeedback.TabIndex = 2
        Me.btnSubmitFeedback.Text = "SUBMIT"
        Me.btnSubmitFeedback.UseVisualStyleBackColor = True
        '
        'btnCancelFeedBack
        '
        Me.btnCancelFeedBack.Location = New System.Drawing.Point(523, 195)
        Me.btnCancelFeedBack.Name = "btnCancelFeedBack"
        Me.btnCancelFeedBack.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelFeedBack.TabIndex = 3
        Me.btnCancelFeedBack.Text = "CANCEL"
        Me.btnCancelFeedBack.UseVisualStyleBackColor = True
        '
        'frmFeedback
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(977, 236)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancelFeedBack)
        Me.Controls.Add(Me.btnSubmitFeedback)
        Me.Controls.Add(Me.txtFeedBack)
        Me.Controls.Add(Me.Msg)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFeedback"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Msg As Button
    Friend WithEvents txtFeedBack As TextBox
    Friend WithEvents btnSubmitFeedback As Button
    Friend WithEvents btnCancelFeedBack As Button
End Class
