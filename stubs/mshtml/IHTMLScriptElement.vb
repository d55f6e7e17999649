' Stand-in for the MSHTML type library's script element interface, which no package serves:
' only the text property that frmMain.Menus.vb and frmStreamer.vb set is declared.
Namespace Global.mshtml
    Public Interface IHTMLScriptElement
        Property text As String
    End Interface
End Namespace
