''' <summary>
''' Empty class declaration with no members, handlers or imports.
''' </summary>
Public Class NoMemoryReport
End Class
