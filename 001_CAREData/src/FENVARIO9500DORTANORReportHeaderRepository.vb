''' <summary>
''' Report header repository for the FENVARIO9500DORTANORReport security object. Every method except the New
''' overloads checks a right before it touches data.
''' </summary>
Public Class FENVARIO9500DORTANORReportHeaderRepository
    Inherits SecureRecordRepository(Of FENVARIO9500DORTANORReportHeader)

    ''' <summary>
    ''' Data access logic for FENVARIO9500DORTANORReportHeaderRepository
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        ' Base construction comes first; the fields set below are what every rights check in this
        ' class reads.
        MyBase.New(EntityData, Username)

        ' Both validators receive this data repository, so it has to exist before they are
        ' created.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' ObjectName feeds the rights lookup and both validators, so it is assigned ahead of them.
        ObjectName = "FENVARIO9500DORTANORReport"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."

        ' Rights are read once here from ObjectName and handed to the security validator.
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
    ''' Only add rights gate the insert. Because SaveChanges runs before the re-read, a user with
    ''' add rights but no view rights gets an exception while the new row stays committed.
    ''' </summary>
    Public Overrides Function Create(record As FENVARIO9500DORTANORReportHeader) As FENVARIO9500DORTANORReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Entities.FENVARIO9500DORTANORReportHeader.AddObject(record)
            SaveChanges()
            ' The re-read goes through FindbyProgramGroup, so it also needs view rights. It returns
            ' the header for the record's division and program group.
            Return FindbyProgramGroup(record.DivisionID, record.ProgramGroupID)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The deletion is saved immediately. The method either returns True or throws, so callers
    ''' never see False.
    ''' </summary>
    Public Overrides Function Delete(record As FENVARIO9500DORTANORReportHeader) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Entities.DeleteObject(record)
            SaveChanges()
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Edit checks edit rights, then Find checks view rights, so both are required to get a record
    ''' back.
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As FENVARIO9500DORTANORReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' None of the New overloads checks rights or touches the context; the instance exists only in
    ''' memory until Create saves it.
    ''' </summary>
    Public Overrides Function [New]() As FENVARIO9500DORTANORReportHeader
        Return New FENVARIO9500DORTANORReportHeader
    End Function

    Public Overloads Function [New](divisionID As Integer) As FENVARIO9500DORTANORReportHeader
        Dim newrec As New FENVARIO9500DORTANORReportHeader
        newrec.DivisionID = divisionID
        Return newrec
    End Function

    ''' <summary>
    ''' Setting DivisionID and ProgramGroupID here gives the record the pair that Create and Update
    ''' later use to re-read it.
    ''' </summary>
    Public Overloads Function [New](divisionID As Integer, programgroupID As Integer) As FENVARIO9500DORTANORReportHeader
        Dim newrec As New FENVARIO9500DORTANORReportHeader
        newrec.DivisionID = divisionID
        newrec.ProgramGroupID = programgroupID
        Return newrec
    End Function
    ''' <summary>
    ''' The record is not attached here; SaveChanges persists the changes the context already
    ''' tracks, such as on a record from Edit. The result is then re-read by division and program
    ''' group, which needs view rights too.
    ''' </summary>
    Public Overrides Function Update(record As FENVARIO9500DORTANORReportHeader) As FENVARIO9500DORTANORReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            SaveChanges()
            Return FindbyProgramGroup(record.DivisionID, record.ProgramGroupID)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' id is compared with DivisionID: Find(7) returns the first header in division 7 from any
    ''' program group, or Nothing if none exists.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FENVARIO9500DORTANORReportHeader

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.FENVARIO9500DORTANORReportHeader.FirstOrDefault(Function(c) c.DivisionID = id)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function
    ''' <summary>
    ''' Requires both keys to match. FindbyProgramGroup(7, 2) returns only the header for division 7
    ''' and program group 2, or Nothing.
    ''' </summary>
    Public Function FindbyProgramGroup(ByVal id As Integer, ByVal programgroupID As Integer) As FENVARIO9500DORTANORReportHeader

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.FENVARIO9500DORTANORReportHeader.FirstOrDefault(Function(c) c.DivisionID = id And c.ProgramGroupID = programgroupID)
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

End Class
