''' <summary>
''' Public class with an empty body, defining no state or logic.
''' </summary>
Public Class frmInfo

End Class
