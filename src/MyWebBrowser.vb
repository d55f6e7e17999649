''' <summary>
''' The browser control that every pane, the streamer, the player and the help windows use.
''' </summary>
Public Class MyWebBrowser
    Inherits WebBrowser
End Class
