''' <summary>
''' Guards adding, reading, editing and deleting division report headers behind the object rights
''' looked up for "FENVARIO9516DReport". The constructor resolves those rights and builds the
''' validators. Each public method asks the security validator for the matching right before it
''' touches the shared entity context. Headers are looked up by DivisionID, and Create and Update
''' re-read through Find, so they also need view rights. A denied check throws
''' ModelValidationException carrying the validator's error summary.
''' </summary>
Public Class FENVARIO9516DReportHeaderRepository
    Inherits SecureRecordRepository(Of FENVARIO9516DReportHeader)

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "FENVARIO9516DReport"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."
        ' The lookup reads the ObjectName set just above, and the SecurityValidator below needs
        ' these Rights, so these assignments must stay in this order.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        ' Both validators join the base class list, but in this class only the security validator
        ' is called directly.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    Public Overrides Function Create([record] As FENVARIO9516DReportHeader) As FENVARIO9516DReportHeader

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Entities.FENVARIO9516DReportHeaders.AddObject([record])
            ' The row is committed before Find re-reads it by DivisionID. Because Find checks view
            ' rights again, a user with add but not view rights gets an exception after the row is
            ' already saved.
            SaveChanges()
            Return Find([record].DivisionID)
        End If

        Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
    End Function

    Public Overrides Function Delete([record] As FENVARIO9516DReportHeader) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' DeleteObject needs the record to be attached to this same context, for example one
            ' returned by Find.
            Entities.DeleteObject([record])
            SaveChanges()
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Edit(id As Integer) As FENVARIO9516DReportHeader
        If SecurityValidations.HasEditRights(CannotAddMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function [New]() As FENVARIO9516DReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FENVARIO9516DReportHeader
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    Public Overloads Function [New](ByVal divisionID As Integer) As FENVARIO9516DReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' The new header is linked to the division but not saved; it reaches the database only
            ' when passed to Create.
            Return New FENVARIO9516DReportHeader() With {
              .DivisionID = divisionID
          }
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update([record] As FENVARIO9516DReportHeader) As FENVARIO9516DReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            ' SaveChanges writes every change the shared context is tracking. The record argument
            ' is used only for its DivisionID, so the edits must have been made on an instance
            ' loaded through this context.
            SaveChanges()
            Return Find([record].DivisionID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Find(id As Integer) As FENVARIO9516DReportHeader
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' FirstOrDefault returns the first header whose DivisionID equals id, or Nothing if
            ' none matches; Find(12) with no division-12 row returns Nothing rather than throwing.
            Return Entities.FENVARIO9516DReportHeaders.Where(Function(c) c.DivisionID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


End Class
