''' <summary>
''' Its body declares no fields, methods or events of its own.
''' </summary>
Public Class komunikaty_laczenie

End Class
