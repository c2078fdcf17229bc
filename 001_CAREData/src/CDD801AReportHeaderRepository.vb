' Repository for CDD801A report header records keyed by DivisionID, requiring the current user's
' rights to the "CDD801AReport" object for every operation. The constructor reads those rights a
' single time and feeds them to a SecurityValidator. Each public method asks that validator for
' the matching right first and throws a ModelValidationException with its ErrorSummary on refusal.
' Create and Update commit through the shared context, then re-read through Find, which means view
' rights are needed as well.
Imports CAREData.ModelValidation
Imports System.Linq.Expressions
Imports System.Web.ApplicationServices
Imports System.Data.Objects

Public Class CDD801AReportHeaderRepository
    Inherits SecureRecordRepository(Of CDD801AReportHeader)

#Region "Constructor"

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        'Setup the CARE data repository
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' ObjectName keys the rights lookup and both validators, so it is assigned first; because
        ' rights are fetched here only, changes to them do not reach an existing instance.
        ObjectName = "CDD801AReport"

        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."

        'Get the rights for this object
        Rights = SecurityRepository.FindObjectRights(ObjectName)

        'Initialize Validators
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        ' Joins the inherited Validators list; the methods in this class invoke only
        ' SecurityValidations themselves.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

#End Region

#Region "Methods"

    Overrides Function Create(ByVal record As CDD801AReportHeader) As CDD801AReportHeader

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' The new row is committed before Find applies its view-rights check, so that check
            ' can still throw after the insert has succeeded.
            Entities.CDD801AReportHeaders.AddObject(record)
            SaveChanges()

            Return Find(record.DivisionID)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Overrides Function Delete(ByVal record As CDD801AReportHeader) As Boolean

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' Removal uses the context-level DeleteObject, so the record must be tracked by this
            ' context, typically having been loaded through Find or Edit here.
            Entities.DeleteObject(record)
            SaveChanges()

            Return True
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Edit(id As Integer) As CDD801AReportHeader

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            ' Succeeds only with both edit rights and, inside Find, view rights; returns Nothing
            ' for a division without a header.
            Return Find(id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function [New]() As CDD801AReportHeader

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New CDD801AReportHeader
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function


    Public Overloads Function [New](ByVal divisionID As Integer) As CDD801AReportHeader

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Produces an unsaved header with DivisionID preset after the same add-rights check as
            ' the parameterless New; persisting it still requires Create.
            Return New CDD801AReportHeader With {.DivisionID = divisionID}
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Overrides Function Update(ByVal record As CDD801AReportHeader) As CDD801AReportHeader

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            ' No attach happens, so SaveChanges writes only what the shared context already
            ' tracks, and edits made to a record loaded elsewhere are not saved; the record
            ' contributes just its DivisionID to the following Find.
            SaveChanges()

            Return Find(record.DivisionID)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Overrides Function Find(ByVal id As Integer) As CDD801AReportHeader

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' DivisionID is the lookup key; for id 5 the result is the header whose DivisionID is
            ' 5, or Nothing when none matches.
            Return Entities.CDD801AReportHeaders.Where(Function(c) c.DivisionID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

#End Region

End Class
