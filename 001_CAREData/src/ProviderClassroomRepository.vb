' Reads, lists and deletes classrooms, and reports whether a classroom is still referenced by
' attendance, schedule, certificate schedule, log note or teacher rows. Reads go through the form
' view check and throw with the security error summary when it fails. Listing also needs the
' data-restriction view right for the provider. Delete runs the deletion validator before handing
' the record to the base class.
Imports System.Linq
Imports System.Linq.Expressions
Imports CAREData.ModelValidation

Public Class ProviderClassroomRepository
    Inherits EntityListRepository(Of Classroom)

    Public ProviderClassroomValidator As ProviderClassroomValidator
    Public ProviderClassroomDeletionValidations As ProviderClassroomDeletionValidator

    Private ProviderRepository As ProviderRepository

    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "ClassroomForm"

        CannotAddMessage = "You do not have permission to add a new classroom record."
        CannotDeleteMessage = "You do not have permission to delete classroom records."
        CannotEditMessage = "You do not have permission to edit classroom records."
        CannotViewMessage = "You do not have permission to view classroom records."

        ProviderRepository = CAREDataRepository.ProviderRepository(0)

        ProviderClassroomValidator = New ProviderClassroomValidator(Me)
        ' Two validators are kept: the general one becomes PrimaryValidator, while the deletion
        ' one is consulted only by Delete.
        ProviderClassroomDeletionValidations = New ProviderClassroomDeletionValidator(Me)
        PrimaryValidator = ProviderClassroomValidator
        EntityGroup = "Classrooms"
        UserProviderID = providerID

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As Classroom
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From e In Entities.Classrooms Where e.ID = id Select e).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional parentId As Integer = Nothing) As List(Of Classroom)
        ' Listing needs both the form view right and the data-restriction view right for
        ' the provider being listed (parentId).
        Dim canView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 1, parentId)

        ' And, not AndAlso, so HasViewRights runs even when canView is already False. A user with
        ' form view rights but no restriction right for this provider still gets the exception.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) And canView Then
            ' Matches on the navigation property Provider.ID and sorts alphabetically by Name;
            ' with the default parentId of 0, only classrooms whose provider ID is 0 are listed.
            Return (From e In Entities.Classrooms Where e.Provider.ID = parentId Select e Order By e.Name).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Delete(record As Classroom) As Boolean
        ' A record that fails deletion validation is never passed to the base Delete; the
        ' validator's Message becomes the exception text.
        If ProviderClassroomDeletionValidations.Validate(record) Then
            Return MyBase.Delete(record)
        Else
            Throw New ModelValidation.ModelValidationException(ProviderClassroomDeletionValidations.Message)
        End If
    End Function

    Public Function HasAttendanceHistoryItems(ClassroomID As Integer) As Boolean
        ' Each of these checks stops at the first row in its table whose ClassroomID matches and
        ' returns True when one exists, so a classroom ID with no rows gives False.
        Return Entities.AttendanceHistoryItems.FirstOrDefault(Function(e) e.ClassroomID = ClassroomID) IsNot Nothing
    End Function

    Public Function HasAttendanceEntryDetail(ClassroomID As Integer) As Boolean
        Return Entities.AttendanceEntryDetails.FirstOrDefault(Function(e) e.ClassroomID = ClassroomID) IsNot Nothing
    End Function

    Public Function HasAttendanceHistoryDetailItems(ClassroomID As Integer) As Boolean
        Return Entities.AttendanceHistoryDetailItems.FirstOrDefault(Function(e) e.ClassroomID = ClassroomID) IsNot Nothing
    End Function

    Public Function HasSchedule(ClassroomID As Integer) As Boolean
        Return Entities.Schedules.FirstOrDefault(Function(e) e.ClassroomID = ClassroomID) IsNot Nothing
    End Function

    Public Function HasCertificateSchedule(ClassroomID As Integer) As Boolean
        Return Entities.CertificateSchedules.FirstOrDefault(Function(e) e.ClassroomID = ClassroomID) IsNot Nothing
    End Function

    Public Function HasClassroomLogNotes(ClassroomID As Integer) As Boolean
        Return Entities.ClassroomLogNotes.FirstOrDefault(Function(e) e.ClassroomID = ClassroomID) IsNot Nothing
    End Function

    Public Function HasClassroomTeacher(ClassroomID As Integer) As Boolean
        Return Entities.ClassroomTeachers.FirstOrDefault(Function(e) e.ClassroomID = ClassroomID) IsNot Nothing
    End Function

End Class
