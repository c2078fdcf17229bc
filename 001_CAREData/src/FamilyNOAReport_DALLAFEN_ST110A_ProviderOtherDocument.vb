' Does the same job for provider other-document setup entries. The repository builds its validator
' with itself as the argument and registers it as PrimaryValidator before Initialize() runs. Find
' and List query the FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments set only after the
' view-rights check passes, and otherwise throw ModelValidationException. The validator's only
' rule rejects an empty Name.
Imports CAREData.ModelValidation

Public Class FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository
    Inherits EntityListRepository(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)

    ''' <summary>
    ''' This field holds the same object that the constructor also stores in PrimaryValidator.
    ''' </summary>
    Public FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentValidator As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentValidator

    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupProviderOtherDocuments_ST110AForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ' Passing Me ties the validator to this repository; it is created and registered before
        ' Initialize() is called at the end of the constructor.
        FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentValidator = New FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentValidator(Me)
        PrimaryValidator = FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentValidator
        EntityGroup = "FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument
        ' FirstOrDefault yields Nothing when no row has the given ID; without view rights the
        ' security error summary is thrown as a ModelValidationException.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From i In Entities.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments Where i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' All entries come back sorted by Name; the optional id is ignored here.
            Return (From n In Entities.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments Order By n.Name).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class

Public Class FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
    Private repository As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository
    Private entityRecord As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument

    Sub New(ByRef repository As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument) As Boolean Implements ICustomEntityValidator(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument).Validate
        entityRecord = recordToValidate
        ' The flag starts at True on every call and every rule is checked; any single failure,
        ' such as an empty Name, makes the result False.
        IsValid = True
        For Each v In Validations
            If Not v.Validate(entityRecord) Then IsValid = False
        Next
        Return IsValid
    End Function

End Class
