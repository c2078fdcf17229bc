' Serves Gender lookup records, with Find by ID and List by Code. Each is guarded by view rights
' and throws a ModelValidationException with the ErrorSummary when refused. Writes are left to the
' inherited EntityListRepository methods, with GenderValidator installed as PrimaryValidator.
Imports System.Data.Entity
Public Class GenderRepository
    Inherits EntityListRepository(Of Gender)

    Public GenderValidator As GenderValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupAgeGroupForm"

        '   Default Messages
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ' Validators
        GenderValidator = New GenderValidator(Me)
        PrimaryValidator = GenderValidator

        EntityGroup = "Genders"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As Gender
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no Gender has the id.
            Dim retVal = Entities.Genders.FirstOrDefault(Function(i) i.ID = id)
            Return retVal
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of Gender)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id argument is ignored; all genders come back sorted by Code rather than by
            ' Name.
            Dim retVal = Entities.Genders.OrderBy(Function(n) n.Code).ToList()
            Return retVal
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
