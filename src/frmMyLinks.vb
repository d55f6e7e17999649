''' <summary>
''' Shows the My Links watch list, DataPath()\SITEQueue.htm, which its callers navigate brwMyLinks to.
''' </summary>
Public Class frmMyLinks

End Class
