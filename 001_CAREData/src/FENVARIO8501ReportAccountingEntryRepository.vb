''' <summary>
''' Guards access to FENVARIO8501 report accounting entries. Each override first asks
''' SecurityValidations for the add, delete, edit or view right under the object name set in the
''' constructor, and throws a ModelValidationException carrying its ErrorSummary when that right is
''' refused. The constructor's steps must run in order, since Rights feeds the security validator
''' and both validators are then registered on the base Validators list. Create and Update save the
''' shared entity context, then read the row back through FindByFiscalProgramGroup.
''' </summary>
Public Class FENVARIO8501ReportAccountingEntryRepository
    Inherits SecureRecordRepository(Of FENVARIO8501ReportAccountingEntry)

    ''' <summary>
    ''' Base constructor
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        ' CAREDataRepository is built on the same context and user name, so both validators read
        ' through the caller's context.
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "CD9400Report"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."

        ' Rights are looked up once, under the object name set above, and passed to the security
        ' validator built next.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)

    End Sub

    ''' <summary>
    ''' Find Details by Year,divisionID
    ''' </summary>
    Public Function FindByFiscal(ByVal FiscalYear As Date, ByVal divisionID As Integer) As FENVARIO8501ReportAccountingEntry

        ' No rights check is made here. FiscalYear is compared as a full Date, so 1 July 2023 at
        ' 00:00 does not match 1 July 2023 at 12:00. With no match the result is Nothing, and with
        ' several the first row returned wins, since no ordering is applied.
        Return Entities.FENVARIO8501ReportAccountingEntries.Where(Function(e) e.FiscalYear = FiscalYear AndAlso e.DivisionID = divisionID).FirstOrDefault

    End Function
    ''' <summary>
    '''Find Detail by year,divisiionID,programGroupID 
    ''' </summary>
    Public Function FindByFiscalProgramGroup(ByVal FiscalYear As Date, ByVal divisionID As Integer, ByVal programgroupID As Integer) As FENVARIO8501ReportAccountingEntry

        ' Uses the same exact-Date match as FindByFiscal, narrowed by program group, and also
        ' skips the view check, so Create and Update return a row even to callers without view
        ' rights.
        Return Entities.FENVARIO8501ReportAccountingEntries.Where(Function(e) e.FiscalYear = FiscalYear AndAlso e.DivisionID = divisionID AndAlso e.ProgramGroupID = programgroupID).FirstOrDefault

    End Function

    ''' <summary>
    ''' Create a new Record
    ''' </summary>
    Public Overrides Function Create(record As FENVARIO8501ReportAccountingEntry) As FENVARIO8501ReportAccountingEntry
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Entities.FENVARIO8501ReportAccountingEntries.AddObject(record)
            ' If another entry shares these three keys, the read-back may return that entry
            ' instead of the record just added.
            SaveChanges()
            ' The result is read again by fiscal year, division and program group.
            Return FindByFiscalProgramGroup(record.FiscalYear, record.DivisionID, record.ProgramGroupID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Deletes a record
    ''' </summary>
    Public Overrides Function Delete(record As FENVARIO8501ReportAccountingEntry) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Entities.DeleteObject(record)
            SaveChanges()
            ' Delete never returns False, because a refusal throws instead.
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Finds a record for editing
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As FENVARIO8501ReportAccountingEntry
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            ' Find checks view rights itself, so editing needs both edit and view rights.
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns an empty, new record. Does not commit to data. 
    ''' </summary>
    Public Overrides Function [New]() As FENVARIO8501ReportAccountingEntry
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FENVARIO8501ReportAccountingEntry
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Returns an empty, new record with the ID's assigned
    ''' </summary>
    Public Overloads Function [New](ByVal divisionID As Integer) As FENVARIO8501ReportAccountingEntry
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Only DivisionID is set. FiscalYear and ProgramGroupID keep their type defaults until
            ' the caller fills them before Create.
            Return New FENVARIO8501ReportAccountingEntry With {.DivisionID = divisionID}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Updates the provided record
    ''' </summary>
    Public Overrides Function Update(record As FENVARIO8501ReportAccountingEntry) As FENVARIO8501ReportAccountingEntry

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            ' Commits every pending change on the shared context, not only this record. The record
            ' only supplies the keys for the read-back.
            SaveChanges()
            Return FindByFiscalProgramGroup(record.FiscalYear, record.DivisionID, record.ProgramGroupID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Find based on the id
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FENVARIO8501ReportAccountingEntry
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' id is matched against DivisionID, not a row key, so for a division with several
            ' fiscal years or program groups this returns whichever entry comes first.
            Return Entities.FENVARIO8501ReportAccountingEntries.Where(Function(c) c.DivisionID = id).FirstOrDefault

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


End Class
