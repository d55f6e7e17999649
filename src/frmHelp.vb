''' <summary>
''' Empty public class that declares no fields, methods or behavior.
''' </summary>
Public Class frmHelp

End Class
