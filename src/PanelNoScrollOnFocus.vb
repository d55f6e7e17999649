''' <summary>
''' Returning the current DisplayRectangle location tells the panel the scroll target is where it
''' already is, so giving focus to a child does not scroll the panel.
''' </summary>
Friend Class PanelNoScrollOnFocus
    Inherits Panel

    Protected Overrides Function ScrollToControl(ByVal activeControl As Control) As System.Drawing.Point
        On Error Resume Next
        Return DisplayRectangle.Location
    End Function
End Class
