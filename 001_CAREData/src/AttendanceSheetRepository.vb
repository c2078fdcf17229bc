' Repository for attendance sheet records, built on the generic entity list repository. The
' constructor sets the object name, the permission messages and the entity group, and makes the
' nested validator the primary validator before it calls Initialize. Listing and lookup query the
' entity context directly. Create checks add rights before it saves. The name helpers turn a child
' or provider ID into display text and return an empty string when there is no match.
Imports System
Imports System.Collections.Generic
Imports System.Data.Entity
Imports System.Linq
Imports CAREData.ModelValidation

Partial Public Class AttendanceSheetRepository
    Inherits EntityListRepository(Of AttendanceSheet)

    Public AttendanceSheetValidator As AttendancesSheetValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        ObjectName = "AttendanceSheetStatusForm"
        CannotAddMessage = "You do not have permission to add a new attendance sheet status entry record."
        CannotDeleteMessage = "You do not have permission to delete attendance sheet status entry records."
        CannotEditMessage = "You do not have permission to edit attendance sheet status entry records."
        CannotViewMessage = "You do not have permission to view attendance sheet status entry records."
        ' The validator gets this repository as its argument and has to exist before it can be
        ' assigned as PrimaryValidator on the next line.
        Me.AttendanceSheetValidator = New AttendancesSheetValidator(Me)
        PrimaryValidator = AttendanceSheetValidator
        EntityGroup = "AttendanceSheetStatusForm"
        ' Initialize is called last, after every setting above is in place.
        Initialize()
    End Sub

    ''' <summary>
    ''' Gets a list of all attendance sheet statuses by parent's ID
    ''' </summary>
    ''' <returns>List of attendance sheet statuses</returns>
    Public Overrides Function List(Optional parentID As Integer = 0) As List(Of AttendanceSheet)
        ' Filters on ChildID, so the parent is the child. With the default parentID of 0, only
        ' sheets whose ChildID is 0 are returned.
        Return Entities.AttendanceSheets.Where(Function(e) e.ChildID = parentID) _
            .ToList
    End Function

    Public Overrides Function Find(Id As Integer) As AttendanceSheet
        ' Returns Nothing when no sheet has this ID.
        Return Entities.AttendanceSheets.Where(Function(e) e.ID = Id) _
            .FirstOrDefault
    End Function

    Public Overrides Function Create(record As AttendanceSheet) As AttendanceSheet
        ' The record is added and saved at once only when add rights are granted. Otherwise
        ' nothing is saved and the rights check's error summary is thrown.
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Entities.AddToAttendanceSheets(record)
            Entities.SaveChanges()
            Return record
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function ChildName(childID As Integer?) As String
        ' When childID is Nothing, the comparison yields Nothing, which the If treats as False, so
        ' the method returns an empty string.
        If childID > 0 Then
            ' The If operator turns a missing child into an empty string. For example, a child
            ' named Ann Lee gives "Ann Lee".
            Return If(Entities.Children.Where(Function(c) c.ID = childID) _
                .Select(Function(i) i.FirstName + " " + i.LastName) _
                .FirstOrDefault, "")
        Else
            Return ""
        End If
    End Function

    Public Function ProviderName(providerID As Integer?) As String
        If providerID > 0 Then
            ' Returns an empty string when no provider has this ID.
            Return If(Entities.Providers.Where(Function(p) p.ID = providerID) _
                .Select(Function(i) i.Name) _
                .FirstOrDefault, "")
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Checks an attendance sheet against a fixed set of rules: the child, program and provider IDs
    ''' must be present, both dates must be valid, and the stop date must not be before the start
    ''' date.
    ''' </summary>
    Public Class AttendancesSheetValidator
        Inherits ValidatorBase
        Implements CAREData.ModelValidation.ICustomEntityValidator(Of CAREData.AttendanceSheet)

        Private repository As AttendanceSheetRepository
        Private entityRecord As AttendanceSheet

        Public Sub New(ByRef repository As AttendanceSheetRepository)
            IsValid = True
            Me.Validations = New List(Of ValidationBase)
            Me.repository = repository

            Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("ChildID", "The attendance sheet record requires a Child ID."))
            Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("ProgramID", "The attendance sheet record requires a Program ID."))
            Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("ProviderID", "The attendance sheet record requires a Provider ID."))
            Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "The stop date entered is invalid."))
            Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "The start date entered is invalid."))
            ' This range rule runs after the two single-date checks, which are added above it.
            Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after the start date."))
        End Sub

        Public Function Validate(ByRef entityToValidate As AttendanceSheet) As Boolean Implements CAREData.ModelValidation.ICustomEntityValidator(Of CAREData.AttendanceSheet).Validate
            Me.entityRecord = entityToValidate
            ' IsValid is reset on each call, so a failure from an earlier record does not carry
            ' over to this one.
            IsValid = True

            ' Every rule runs even after one fails, with no early exit. The result is False if any
            ' rule fails.
            For Each validation As ValidationBase In Validations
                If Not (validation.Validate(entityRecord)) Then
                    IsValid = False
                End If
            Next

            Return IsValid
        End Function
    End Class
End Class
