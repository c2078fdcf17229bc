''' <summary>
''' Finds and lists NativeLanguage lookup records. Both calls require view rights and otherwise
''' throw a ModelValidationException carrying the security error summary. The constructor configures
''' the base repository with the form name, permission messages and NativeLanguageValidator as
''' primary validator, then calls Initialize.
''' </summary>
Public Class NativeLanguageRepository
    Inherits EntityListRepository(Of NativeLanguage)
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupNativeLanguageForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        NativeLanguageValidator = New NativeLanguageValidator(Me)
        PrimaryValidator = NativeLanguageValidator
        EntityGroup = "NativeLanguages"
        Initialize()
    End Sub
    Public NativeLanguageValidator As NativeLanguageValidator
    Public Overrides Function Find(ByVal id As Integer) As NativeLanguage
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no NativeLanguage has this ID.
            Dim NativeLanguage = Entities.NativeLanguages.Where(Function(i) i.ID = id).FirstOrDefault
            Return NativeLanguage
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of NativeLanguage)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' id is ignored; every language is returned sorted by Name, so "Spanish" and "Arabic"
            ' come back as Arabic, Spanish.
            Return Entities.NativeLanguages.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
End Class
