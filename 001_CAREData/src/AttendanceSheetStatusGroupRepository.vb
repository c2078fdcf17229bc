' Gives permission-checked access to the AttendanceSheetStatusGroups entity set, registered under
' the object name SetupAttendanceSheetStatusGroupForm. The constructor sets the base repository's
' denial messages, primary validator and entity group, then calls Initialize. Find and List refuse
' with a ModelValidationException holding the security error summary unless the user has view
' rights.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Security.Principal

Public Class AttendanceSheetStatusGroupRepository
    Inherits EntityListRepository(Of AttendanceSheetStatusGroup)


    Public AttendanceSheetStatusGroupValidator As AttendanceSheetStatusGroupValidator


    ''' <summary>
    ''' Initialize is called only after the object name, messages, validator and entity group have
    ''' all been assigned.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupAttendanceSheetStatusGroupForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ' The validator keeps a reference back to this repository.
        AttendanceSheetStatusGroupValidator = New AttendanceSheetStatusGroupValidator(Me)
        PrimaryValidator = AttendanceSheetStatusGroupValidator
        EntityGroup = "AttendanceSheetStatusGroups"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As AttendanceSheetStatusGroup
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            ' Returns Nothing when no group has the given ID.
            Return Entities.AttendanceSheetStatusGroups.FirstOrDefault(Function(i) i.ID = id)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of AttendanceSheetStatusGroup)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            ' Returns every group sorted alphabetically by Name.
            Return Entities.AttendanceSheetStatusGroups.OrderBy(Function(n) n.Name).ToList
        End If
    End Function
End Class
