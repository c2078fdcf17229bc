' Guards each create, edit, view and delete of CalWORKs caseload report headers behind the rights
' looked up for the "CalWORKsCaseloadReport" object. Every lookup is keyed by DivisionID rather
' than a separate record ID. The constructor loads those rights once and builds the security and
' custom-properties validators that the other methods consult. Each method checks the matching
' right first and throws a ModelValidationException carrying the validator's error summary when
' that right is missing. Writes are committed at once through SaveChanges, and Create and Update
' then re-read the saved row through Find, so they also need view rights.
Imports System.Data.Entity.Core.Objects
Imports System.Linq.Dynamic

Public Class CalWORKsCaseloadReportHeaderRepository
    Inherits SecureRecordRepository(Of CalWORKsCaseloadReportHeader)


#Region "Initialize"

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "CalWORKsCaseloadReport"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."

        ' The validators built below are given this rights set, so it has to be loaded before they
        ' are created.
        Rights = SecurityRepository.FindObjectRights(ObjectName)

        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights)
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName)

        ' Both validators go into the inherited Validators collection and are also kept in fields,
        ' which the methods below use directly for their rights checks.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)

    End Sub

#End Region

#Region "Required Subs"

    Public Overrides Function Create(record As CalWORKsCaseloadReportHeader) As CalWORKsCaseloadReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.CalWORKsCaseloadReportHeaders.AddObject(record)
            SaveChanges()
            ' The stored row is re-read by DivisionID, and Find checks view rights itself, so a
            ' user with add rights but no view rights gets an exception after the insert has
            ' already been saved.
            Return Find(record.DivisionID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(record As CalWORKsCaseloadReportHeader) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            Entities.DeleteObject(record)
            SaveChanges()
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Edit(id As Integer) As CalWORKsCaseloadReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            ' Edit only loads the header, after the edit-rights check, and returns Nothing when no
            ' header has that DivisionID.
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function [New]() As CalWORKsCaseloadReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return New CalWORKsCaseloadReportHeader
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overloads Function [New](divisionID As Integer) As CalWORKsCaseloadReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            ' Pre-filling DivisionID ties the unsaved header to its division, which is also the
            ' key Find later uses.
            Return New CalWORKsCaseloadReportHeader With {.DivisionID = divisionID}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(record As CalWORKsCaseloadReportHeader) As CalWORKsCaseloadReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            ' Update saves whatever changes the context already tracks and uses the passed record
            ' only for its DivisionID. The record's edits are stored only if it is attached to
            ' this context.
            SaveChanges()
            Return Find(record.DivisionID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

#End Region

#Region "Finders"
    Public Overrides Function Find(id As Integer) As CalWORKsCaseloadReportHeader
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' FirstOrDefault returns Nothing when no header exists for the division; if several
            ' shared a DivisionID, only the first would be returned.
            Return (From c As CalWORKsCaseloadReportHeader In Entities.CalWORKsCaseloadReportHeaders
                             Where c.DivisionID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

#End Region

End Class
