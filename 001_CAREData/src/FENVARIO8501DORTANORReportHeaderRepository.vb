''' <summary>
''' Report header repository for the FENVARIO8501DORTANORReport security object. Every method except the New
''' overloads checks a right before it reads or writes data.
''' </summary>
Public Class FENVARIO8501DORTANORReportHeaderRepository
    Inherits SecureRecordRepository(Of FENVARIO8501DORTANORReportHeader)

    ''' <summary>
    ''' Data access logic for FENVARIO8501DORTANORReportHeader
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        ' Base construction comes first; the rest of the constructor fills in the fields that
        ' every rights check reads.
        MyBase.New(EntityData, Username)

        ' The data repository is built before the validators because both validators take it as an
        ' argument.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' ObjectName is the key for the rights lookup and for both validators, so it must be set
        ' before either is built.
        ObjectName = "FENVARIO8501DORTANORReport"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."

        ' Rights are loaded once, at construction, from ObjectName and then passed to the security
        ' validator.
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
    ''' Adds the record to the context and saves it in one step. Without add rights, nothing is
    ''' added and a ModelValidationException carrying the validator's error summary is thrown.
    ''' </summary>
    Public Overrides Function Create(record As FENVARIO8501DORTANORReportHeader) As FENVARIO8501DORTANORReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Entities.FENVARIO8501DORTANORReportHeader.AddObject(record)
            SaveChanges()
            ' The saved record is returned as inserted.
            Return record
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Deletes through the context rather than through the entity set, then saves. True is the only
    ''' value returned, because a denial throws instead.
    ''' </summary>
    Public Overrides Function Delete(record As FENVARIO8501DORTANORReportHeader) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Entities.DeleteObject(record)
            SaveChanges()
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Edit needs edit rights and then, through Find, view rights as well. Lacking either one
    ''' raises ModelValidationException.
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As FENVARIO8501DORTANORReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The New overloads build instances that are not added to the context and check no rights.
    ''' Nothing reaches the database until the instance is passed to Create.
    ''' </summary>
    Public Overrides Function [New]() As FENVARIO8501DORTANORReportHeader
        Return New FENVARIO8501DORTANORReportHeader
    End Function

    Public Overloads Function [New](divisionID As Integer) As FENVARIO8501DORTANORReportHeader
        Dim newrec As New FENVARIO8501DORTANORReportHeader
        newrec.DivisionID = divisionID
        Return newrec
    End Function

    ''' <summary>
    ''' Presets both keys, so that once the header is created, FindbyProgramGroup(divisionID,
    ''' ProgramgroupID) will match it.
    ''' </summary>
    Public Overloads Function [New](divisionID As Integer, ProgramgroupID As Integer) As FENVARIO8501DORTANORReportHeader
        Dim newrec As New FENVARIO8501DORTANORReportHeader
        newrec.DivisionID = divisionID
        newrec.ProgramGroupID = ProgramgroupID
        Return newrec
    End Function

    ''' <summary>
    ''' Update never attaches record; SaveChanges commits what the context already tracks, so the
    ''' record should come from Edit or Find. The re-read that follows also needs view rights.
    ''' </summary>
    Public Overrides Function Update(record As FENVARIO8501DORTANORReportHeader) As FENVARIO8501DORTANORReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            SaveChanges()
            Return FindbyProgramGroup(record.DivisionID, record.ProgramGroupID)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The id is matched against DivisionID, not against a row key. Find(12) returns the first
    ''' header of division 12 whatever its program group, or Nothing if there is none.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FENVARIO8501DORTANORReportHeader

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.FENVARIO8501DORTANORReportHeader.FirstOrDefault(Function(c) c.DivisionID = id)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Both keys must match: FindbyProgramGroup(12, 3) returns only a header with division 12 and
    ''' program group 3, or Nothing.
    ''' </summary>
    Public Function FindbyProgramGroup(ByVal id As Integer, ByVal programgroupID As Integer) As FENVARIO8501DORTANORReportHeader
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.FENVARIO8501DORTANORReportHeader.FirstOrDefault(Function(c) c.DivisionID = id And c.ProgramGroupID = programgroupID)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If


    End Function


End Class
