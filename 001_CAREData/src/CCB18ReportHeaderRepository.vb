' Repository for CCB18 report header records, each looked up by its DivisionID, that gates access
' on the current user's rights to the "CCB18Report" object. The constructor loads those rights
' once and wires them into a SecurityValidator. Create, Edit, Update, Find and the parameterless
' New ask that validator before touching the shared entity context, and throw a
' ModelValidationException carrying its ErrorSummary on refusal. Create and Update save and then
' re-read the row through Find, so they also depend on view rights.
Imports CAREData.ModelValidation
Imports System.Linq.Expressions
Imports System.Web.ApplicationServices
Imports System.Data.Objects

Public Class CCB18ReportHeaderRepository
    Inherits SecureRecordRepository(Of CCB18ReportHeader)

#Region "Constructor"

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        'Setup the CARE data repository
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' ObjectName has to be set before the rights lookup and both validators below, because
        ' each of them is keyed by it; rights are read only once here, so a later change to the
        ' user's rights is not seen by this instance.
        ObjectName = "CCB18Report"

        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."

        'Get the rights for this object
        Rights = SecurityRepository.FindObjectRights(ObjectName)

        'Initialize Validators
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        ' Both validators join the inherited Validators list, while the methods in this class call
        ' only SecurityValidations directly.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

#End Region

#Region "Methods"

    Overrides Function Create(ByVal record As CCB18ReportHeader) As CCB18ReportHeader

        If Not SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        ' The row is saved before Find runs, so a user with add rights but no view rights gets an
        ' exception even though the insert has already been committed.
        Entities.CCB18ReportHeaders.AddObject(record)
        Me.SaveChanges()

        Return Find(record.DivisionID)

    End Function

    Overrides Function Delete(ByVal record As CCB18ReportHeader) As Boolean

        Entities.CCB18ReportHeaders.DeleteObject(record)
        Me.SaveChanges()

        Return True

    End Function

    Public Overrides Function Edit(id As Integer) As CCB18ReportHeader

        ' Edit is an edit-rights check followed by Find, so it needs both edit and view rights to
        ' return anything.
        If Not SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return Find(id)

    End Function

    Public Overrides Function [New]() As CCB18ReportHeader

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New CCB18ReportHeader
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function


    Public Overloads Function [New](ByVal divisionID As Integer) As CCB18ReportHeader

        Return New CCB18ReportHeader With {.DivisionID = divisionID}

    End Function

    Overrides Function Update(ByVal record As CCB18ReportHeader) As CCB18ReportHeader

        If Not SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        ' The record argument is never attached here; SaveChanges writes whatever the shared
        ' context already tracks, so edits persist only on an entity loaded through this context,
        ' and the record supplies just the DivisionID for the re-read.
        Me.SaveChanges()

        Return Find(record.DivisionID)

    End Function

    Overrides Function Find(ByVal id As Integer) As CCB18ReportHeader

        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        ' The id is matched against DivisionID, not a separate key; FirstOrDefault yields Nothing
        ' when no header exists, so Find(12) returns the header whose DivisionID is 12 or Nothing.
        Return Entities.CCB18ReportHeaders.Where(Function(c) c.DivisionID = id).FirstOrDefault()

    End Function

#End Region

End Class
