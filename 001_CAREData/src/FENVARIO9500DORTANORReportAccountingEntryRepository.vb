' Reads and writes entries of a second accounting-entry table under the same CD9400Report rights
' as FENVARIO8501DORTANORReportAccountingEntryRepository, so one grant covers both. The
' constructor loads rights once and wires the security and custom-property validators. Every
' create, delete, edit, new, update and find call checks the security validator first and throws a
' ModelValidationException with its error summary on refusal. Create and Update both hand back the
' stored entry re-read by fiscal year, division and program group.
Imports CAREData.ModelValidation
Public Class FENVARIO9500DORTANORReportAccountingEntryRepository
    Inherits SecureRecordRepository(Of FENVARIO9500DORTANORReportAccountingEntry)
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "CD9400Report"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."
        ' Rights depend on ObjectName being set first, and the SecurityValidator built next
        ' depends on Rights, so these lines must keep their order.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub
    Public Function FindByFiscal(ByVal FiscalYear As Date, ByVal divisionID As Integer) As FENVARIO9500DORTANORReportAccountingEntry
        Return (From e In Entities.FENVARIO9500DORTANORReportAccountingEntries
                Where e.FiscalYear = FiscalYear And e.DivisionID = divisionID).FirstOrDefault
    End Function
    ''' <summary>
    ''' Returns Nothing when no entry matches all three values, and Create and Update pass that
    ''' Nothing on to their callers.
    ''' </summary>
    Public Function FindByFiscalProgramGroup(ByVal FiscalYear As Date, ByVal divisionID As Integer, ByVal programgroupID As Integer) As FENVARIO9500DORTANORReportAccountingEntry
        Return (From e In Entities.FENVARIO9500DORTANORReportAccountingEntries
                Where e.FiscalYear = FiscalYear And e.DivisionID = divisionID And e.ProgramGroupID = programgroupID).FirstOrDefault
    End Function
    Public Overrides Function Create(ByVal record As FENVARIO9500DORTANORReportAccountingEntry) As FENVARIO9500DORTANORReportAccountingEntry
        ' Add rights are checked before anything is queued, so a refused call leaves the context
        ' unchanged.
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Entities.FENVARIO9500DORTANORReportAccountingEntries.AddObject(record)
            SaveChanges()
            ' Returns the entry read back by fiscal year, division and program group after saving,
            ' not the object that was passed in.
            Return FindByFiscalProgramGroup(record.FiscalYear, record.DivisionID, record.ProgramGroupID)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function Delete(ByVal record As FENVARIO9500DORTANORReportAccountingEntry) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' DeleteObject only marks the record in the context; SaveChanges then commits it
            ' together with any other pending change.
            Entities.DeleteObject(record)
            SaveChanges()
            Return True
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Returns Find's result, so view rights are checked too and the entry is matched by division
    ''' only.
    ''' </summary>
    Public Overrides Function Edit(ByVal id As Integer) As FENVARIO9500DORTANORReportAccountingEntry
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function [New]() As FENVARIO9500DORTANORReportAccountingEntry
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FENVARIO9500DORTANORReportAccountingEntry
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Only DivisionID is preset; FiscalYear and ProgramGroupID keep their defaults, and the entry
    ''' is not added to the context here.
    ''' </summary>
    Public Overloads Function [New](ByVal divisionID As Integer) As FENVARIO9500DORTANORReportAccountingEntry
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FENVARIO9500DORTANORReportAccountingEntry With {.DivisionID = divisionID}
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function Update(ByVal record As FENVARIO9500DORTANORReportAccountingEntry) As FENVARIO9500DORTANORReportAccountingEntry
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            ' Commits all pending changes in the context, then re-reads by the record's current
            ' values; for example a record edited to ProgramGroupID 3 is looked up under 3 after
            ' saving.
            SaveChanges()
            Return FindByFiscalProgramGroup(record.FiscalYear, record.DivisionID, record.ProgramGroupID)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function Find(ByVal id As Integer) As FENVARIO9500DORTANORReportAccountingEntry
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Matches by DivisionID only: with entries for division 4 in two fiscal years, Find(4)
            ' returns one of them, and no ordering decides which.
            Return (From c In Entities.FENVARIO9500DORTANORReportAccountingEntries
                    Where c.DivisionID = id
                    ).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
End Class
