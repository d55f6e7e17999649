''' <summary>
''' HL is shared state: each override sets it before calling Hilite.
''' </summary>
Class CustomProfessionalRenderer
    Inherits ToolStripProfessionalRenderer
    ''' <summary>
    ''' Brush that Hilite fills with. The constructor starts it transparent, and every override that
    ''' calls Hilite assigns it first, so a value never carries from one item's paint into the next.
    ''' </summary>
    Private HL As Brush

    Public Sub New()
        HL = Brushes.Transparent
    End Sub


    ''' <summary>
    ''' Paints the item's whole bounds, in the item's own coordinates, as a filled box with a
    ''' one-pixel black outline. Width and height are reduced by 1 because DrawRectangle covers
    ''' width + 1 pixels, so a 100x22 item gets a box from (0,0) to (99,21) and its right and bottom
    ''' edges stay visible. Errors are swallowed.
    ''' </summary>
    Private Sub Hilite(ByVal e As ToolStripItemRenderEventArgs)
        On Error Resume Next
        Dim rc As New Rectangle(0, 0, e.Item.Size.Width - 1, e.Item.Size.Height - 1)
        e.Graphics.FillRectangle(HL, rc)
        e.Graphics.DrawRectangle(Pens.Black, rc)

    End Sub

    'Text for references ToolStrip (ToolStripMenuItem)
    Protected Overrides Sub OnRenderMenuItemBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)
        On Error Resume Next
        ' Replaces the base menu-item background entirely. An idle item gets a black box with
        ' white text, or crimson text for the item named NOSTARTUPMUSIC. A selected item gets only
        ' the outline, with lime text.
        If Not e.Item.Selected Then
            HL = Brushes.Black
            Hilite(e)
            If e.Item.Name = "NOSTARTUPMUSIC" Then
                e.Item.ForeColor = Color.Crimson
            Else
                e.Item.ForeColor = Color.White
            End If
        Else
            e.Item.ForeColor = Color.Lime
            HL = Brushes.Transparent
            Hilite(e)
        End If

    End Sub
    'Text for button and Items (ToolStripButtons)
    Protected Overrides Sub OnRenderDropDownButtonBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)
        On Error Resume Next
        ' Uses the menu-item scheme for drop-down buttons. While idle, btnHelp and
        ' btnSelectSupportedSite show lime text and all others white. A selected button shows
        ' crimson text inside a transparent outlined box.
        If Not e.Item.Selected Then
            HL = Brushes.Black
            Hilite(e)
            If e.Item.Name = "btnHelp" Or e.Item.Name = "btnSelectSupportedSite" Then
                e.Item.ForeColor = Color.Lime
            Else
                e.Item.ForeColor = Color.White
            End If
        Else
            e.Item.ForeColor = Color.Crimson
            HL = Brushes.Transparent


            Hilite(e)
        End If

    End Sub
    ' ToolStripButton foreground (text) color
    Protected Overrides Sub OnRenderButtonBackground(ByVal e As ToolStripItemRenderEventArgs)
        On Error Resume Next
        ' An idle button keeps the base professional background and gets white text. Only the
        ' selected state is replaced by the outlined transparent box.
        If Not e.Item.Selected Then
            MyBase.OnRenderButtonBackground(e)
            e.Item.ForeColor = Color.White
        Else
            e.Item.ForeColor = Color.Red
            HL = Brushes.Transparent
            Hilite(e)
        End If

    End Sub

    Protected Overrides Sub OnRenderToolStripBorder(ByVal e As System.Windows.Forms.ToolStripRenderEventArgs)
        On Error Resume Next
        ' This is an exact type test, so only a plain ToolStrip skips the border. Derived strips
        ' such as MenuStrip or StatusStrip do not match it and still get the base border.
        If e.ToolStrip.GetType() = GetType(ToolStrip) Then
            'Do nothing so we don't have borders in forms

        Else
            'Base drawing
            MyBase.OnRenderToolStripBorder(e)
        End If

    End Sub
  
End Class
