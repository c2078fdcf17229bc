' An ApplicationException subtype that carries only the message given to its constructor.
Namespace ModelValidation
Public Class ModelValidationException
    Inherits ApplicationException

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

End Class
End Namespace
