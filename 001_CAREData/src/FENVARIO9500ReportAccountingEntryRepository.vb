''' <summary>
''' Stores and reads accounting entries keyed by fiscal year, division and program group, with
''' rights checked against the object name set in the constructor. Create, Delete, Edit, Update,
''' Find and both New overloads each check a right first, and they throw ModelValidationException
''' with the security validator's error summary when that right is missing. FindByFiscal and
''' FindByFiscalProgramGroup query the context directly with no rights check. Create and Update
''' re-read through FindByFiscalProgramGroup, so they need only add or edit rights respectively.
''' Edit goes through Find, so it needs both edit and view rights.
''' </summary>
Public Class FENVARIO9500ReportAccountingEntryRepository
    Inherits SecureRecordRepository(Of FENVARIO9500ReportAccountingEntry)

    ''' <summary>
    ''' Data access logic for FENVARIO9500ReportAccountingEntry
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        ' Base construction runs before the security fields below are set.
        MyBase.New(EntityData, Username)

        ' Created before the validators, which both take it as an argument.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' ObjectName drives the rights lookup and both validators, so it is set before any of
        ' them.
        ObjectName = "CD9400Report"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."

        ' Rights are fetched once, at construction, and passed to the security validator.
        Rights = SecurityRepository.FindObjectRights(ObjectName)

        'Setup security validations
        SecurityValidations = New ModelValidation.SecurityValidator(Me.CAREDataRepository, ObjectName, Rights, "")

        'Setup custom fields validations
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        'Add validators
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub


    ''' <summary>
    ''' FiscalYear is compared as a whole Date, so callers must pass the exact stored value. The
    ''' first entry for that year and division is returned, whatever its program group, or Nothing
    ''' if there is no match.
    ''' </summary>
    Public Function FindByFiscal(ByVal FiscalYear As Date, ByVal divisionID As Integer) As FENVARIO9500ReportAccountingEntry
        Return Entities.FENVARIO9500ReportAccountingEntries.FirstOrDefault(Function(e) e.FiscalYear = FiscalYear And e.DivisionID = divisionID)
    End Function

    ''' <summary>
    ''' Adds program group to the match. This is the lookup that Create and Update use to hand back
    ''' the saved entry.
    ''' </summary>
    Public Function FindByFiscalProgramGroup(ByVal FiscalYear As Date, ByVal divisionID As Integer, ByVal programgroupID As Integer) As FENVARIO9500ReportAccountingEntry
        Return Entities.FENVARIO9500ReportAccountingEntries.FirstOrDefault(Function(e) e.FiscalYear = FiscalYear And e.DivisionID = divisionID And e.ProgramGroupID = programgroupID)
    End Function


    ''' <summary>
    ''' Only add rights are checked. If several entries share the same year, division and program
    ''' group, the re-read returns the first match, which need not be the one just added.
    ''' </summary>
    Public Overrides Function Create(record As FENVARIO9500ReportAccountingEntry) As FENVARIO9500ReportAccountingEntry

        'Check for add rights
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then

            'Add 
            Entities.FENVARIO9500ReportAccountingEntries.AddObject(record)
            SaveChanges()

            ' Re-read by fiscal year, division and program group rather than through Find, because
            ' Find keys on division alone and ignores the year.
            Return FindByFiscalProgramGroup(record.FiscalYear, record.DivisionID, record.ProgramGroupID)
        Else

            'Invalid add rights
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If


    End Function

    Public Overrides Function Delete(record As FENVARIO9500ReportAccountingEntry) As Boolean

        'Check for delete rights
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then

            'Delete
            Entities.DeleteObject(record)
            ' The deletion is committed at once. True is the only value returned, since a denial
            ' throws.
            SaveChanges()
            Return True
        Else

            'Invalid delete rights
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Edit(id As Integer) As FENVARIO9500ReportAccountingEntry

        'Check for edit rights
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then

            'Get record for edit
            Return Find(id)
        Else

            'Invalid edit rights
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If


    End Function

    ''' <summary>
    ''' Unlike New in the header repositories, both New overloads here require add rights, so a user
    ''' without them cannot even get a blank entry.
    ''' </summary>
    Public Overrides Function [New]() As FENVARIO9500ReportAccountingEntry

        'Check for add rights
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then

            'Create new instance
            Return New FENVARIO9500ReportAccountingEntry
        Else

            'Invalid add rights
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If


    End Function

    Public Overloads Function [New](divisionID As Integer) As FENVARIO9500ReportAccountingEntry

        'Check for add rights
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then

            'Create new instance
            Dim newrec As New FENVARIO9500ReportAccountingEntry
            ' Only the division is preset. FiscalYear and ProgramGroupID must be filled in before
            ' Create, because the re-read after saving matches on all three.
            newrec.DivisionID = divisionID
            Return newrec
        Else

            'Invalid add rights
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' The record is not attached here. SaveChanges persists whatever the context already tracks,
    ''' and then the entry is re-read by year, division and program group.
    ''' </summary>
    Public Overrides Function Update(record As FENVARIO9500ReportAccountingEntry) As FENVARIO9500ReportAccountingEntry

        'Check for edit rights
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then

            'Edit 
            SaveChanges()
            Return FindByFiscalProgramGroup(record.FiscalYear, record.DivisionID, record.ProgramGroupID)
        Else

            'Invalid edit rights
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If


    End Function

    ''' <summary>
    ''' Works like FindByFiscal without the year: Find(12) returns the first entry of division 12
    ''' from any fiscal year or program group, or Nothing if there is none.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FENVARIO9500ReportAccountingEntry

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.FENVARIO9500ReportAccountingEntries.FirstOrDefault(Function(c) c.DivisionID = id)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

End Class
