' Repository for CD9608B report header records keyed by DivisionID, guarding each operation with
' the current user's rights to the "CD9608BReport" object. Rights are loaded once in the
' constructor and handed to a SecurityValidator. Each public method checks the relevant right
' before using the shared entity context and throws a ModelValidationException holding the
' validator's ErrorSummary when the check fails. Create and Update commit their changes and then
' return the row via Find, so those calls also need view rights.
Imports CAREData.ModelValidation
Imports System.Linq.Expressions
Imports System.Web.ApplicationServices
Imports System.Data.Objects

Public Class CD9608BReportHeaderRepository
    Inherits SecureRecordRepository(Of CD9608BReportHeader)

#Region "Constructor"

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        'Setup the CARE data repository
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' Set before the rights lookup and the validators, since both use ObjectName; the rights
        ' retrieved below stay fixed for the life of this repository.
        ObjectName = "CD9608BReport"

        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."

        'Get the rights for this object
        Rights = SecurityRepository.FindObjectRights(ObjectName)

        'Initialize Validators
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        ' Added to the inherited Validators list; within this class only SecurityValidations is
        ' called directly.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

#End Region

#Region "Methods"

    Overrides Function Create(ByVal record As CD9608BReportHeader) As CD9608BReportHeader

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Saving happens before the Find that builds the return value, so without view rights
            ' the insert persists but the call still throws.
            Entities.CD9608BReportHeaders.AddObject(record)
            SaveChanges()

            Return Find(record.DivisionID)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Overrides Function Delete(ByVal record As CD9608BReportHeader) As Boolean

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' DeleteObject is called on the context itself, which requires the record to be
            ' tracked by this context; the removal is committed by the SaveChanges that follows.
            Entities.DeleteObject(record)
            SaveChanges()

            Return True
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Edit(id As Integer) As CD9608BReportHeader

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            ' Combines an edit-rights check with Find's view-rights check; returns Nothing if the
            ' division has no header.
            Return Find(id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function [New]() As CD9608BReportHeader

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New CD9608BReportHeader
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overloads Function [New](ByVal divisionID As Integer) As CD9608BReportHeader

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' The add-rights check matches the parameterless New; the object only has its
            ' DivisionID preset and stays unsaved until Create is called.
            Return New CD9608BReportHeader With {.DivisionID = divisionID}
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Overrides Function Update(ByVal record As CD9608BReportHeader) As CD9608BReportHeader

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            ' The record passed in is not attached, so only changes already tracked by the shared
            ' context are saved; load the entity through Edit or Find on this repository first,
            ' and its DivisionID is then used for the re-read.
            SaveChanges()

            Return Find(record.DivisionID)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Overrides Function Find(ByVal id As Integer) As CD9608BReportHeader

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Looks the header up by DivisionID; with id 3 this returns the header whose
            ' DivisionID is 3, or Nothing when there is none.
            Return Entities.CD9608BReportHeaders.Where(Function(c) c.DivisionID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

#End Region

End Class
