''' <summary>
''' Gives rights-checked access to AbsenceType records: Find and List first ask SecurityValidations
''' for view rights and throw a ModelValidationException carrying its ErrorSummary when refused.
''' Delete checks delete rights, then runs an AbsenceTypeDeletionValidator that refuses any type
''' still used by a ChildAbsence row, through HasAttendancewithAbsenceType, before deleting and
''' saving.
''' </summary>
Public Class AbsenceTypeRepository
    Inherits EntityListRepository(Of AbsenceType)

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupAbsenceTypeForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."
        Me.AbsenceTypeValidator = New AbsenceTypeValidator(Me)
        ' The validator is built with this repository and set as PrimaryValidator before
        ' Initialize, which is called last once every setting above is in place.
        Me.PrimaryValidator = AbsenceTypeValidator
        Me.EntityGroup = "AbsenceTypes"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As AbsenceType
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.AbsenceTypes.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of AbsenceType)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' The id argument is ignored; every absence type is returned, sorted by Name.
            Return Entities.AbsenceTypes.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Overrides Function Delete([record] As AbsenceType) As Boolean
        Dim AbsenceTypeDeletionValidator As AbsenceTypeDeletionValidator = New AbsenceTypeDeletionValidator(Me)
        Validators.Add(AbsenceTypeDeletionValidator)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If AbsenceTypeDeletionValidator.Validate([record]) Then
                Entities.DeleteObject([record])
                ' The count of written rows from SaveChanges is converted to Boolean, so any
                ' nonzero count returns True.
                Return Entities.SaveChanges
            Else
                Throw New ModelValidation.ModelValidationException(AbsenceTypeDeletionValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HasAttendancewithAbsenceType(AbsenceTypeID As Integer) As Boolean
        ' Loads the matching rows and counts them in memory; a single match is enough to make the
        ' type undeletable.
        Return (From e As ChildAbsence In Entities.ChildAbsences
                Where e.AbsenceTypeID = AbsenceTypeID).ToList.Count > 0
    End Function

    Public AbsenceTypeValidator As AbsenceTypeValidator

End Class
