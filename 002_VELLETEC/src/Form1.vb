''' <summary>
''' Empty form class that declares no fields, properties or handlers.
''' </summary>
Public Class Form1

End Class
