Public Class FENVARIO9500AttendanceReportHeaderRepository
    Inherits SecureRecordRepository(Of FENVARIO9500AttendanceReportHeader)

    ''' <summary>
    ''' Base constructor
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        ' The same context goes to the base class and to CAREDataRepository, so both track and
        ' save the same objects.
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "FENVARIO9500AttendanceReport"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."

        ' ObjectName must be set before this line, because the rights and both validators are
        ' looked up by that name.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)

    End Sub
    ''' <summary>
    ''' Create a new Record
    ''' </summary>
    Public Overrides Function Create(record As FENVARIO9500AttendanceReportHeader) As FENVARIO9500AttendanceReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' The record joins the context only after the add check passes, so a refused call
            ' leaves the context untouched.
            Entities.FENVARIO9500AttendanceReportHeaders.AddObject(record)
            SaveChanges()
            ' FindbyProgramGroup runs its own view check. A caller with add rights but no view rights gets the
            ' exception after the row has already been saved.
            Return FindbyProgramGroup(record.DivisionID, record.ProgramGroupID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Deletes a record
    ''' </summary>
    Public Overrides Function Delete(record As FENVARIO9500AttendanceReportHeader) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' The record must be tracked by this context. The row is removed only when SaveChanges
            ' runs.
            Entities.DeleteObject(record)
            SaveChanges()
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Finds a record for editing
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As FENVARIO9500AttendanceReportHeader
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            ' Both edit and view rights are needed, because Find checks view rights again.
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns an empty, new record. Does not commit to data. 
    ''' </summary>
    Public Overrides Function [New]() As FENVARIO9500AttendanceReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FENVARIO9500AttendanceReportHeader
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Returns an empty, new record with the ID's assigned
    ''' </summary>
    Public Overloads Function [New](ByVal divisionID As Integer) As FENVARIO9500AttendanceReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New FENVARIO9500AttendanceReportHeader With {.DivisionID = divisionID}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Returns an empty, new record with the ID's assigned
    ''' </summary>
    Public Overloads Function [New](ByVal divisionID As Integer, ByVal programGroupID As Integer) As FENVARIO9500AttendanceReportHeader
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Neither overload adds anything to the context; Create stores the result.
            Return New FENVARIO9500AttendanceReportHeader With {.DivisionID = divisionID, .ProgramGroupID = programGroupID}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Updates the provided record
    ''' </summary>
    Public Overrides Function Update(record As FENVARIO9500AttendanceReportHeader) As FENVARIO9500AttendanceReportHeader

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            ' Commits every pending change on the shared context, not just this record. Without
            ' view rights the save still happens before FindbyProgramGroup throws.
            SaveChanges()
            Return FindbyProgramGroup(record.DivisionID, record.ProgramGroupID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Find based on the id
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FENVARIO9500AttendanceReportHeader
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id is compared with DivisionID, and the first match is returned, or Nothing.
            ' Headers for other program groups in the same division can match too.
            Return Entities.FENVARIO9500AttendanceReportHeaders.Where(Function(c) c.DivisionID = id).FirstOrDefault

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Find based on the id
    ''' </summary>
    Public Function FindbyProgramGroup(ByVal id As Integer, ByVal programGroupID As Integer) As FENVARIO9500AttendanceReportHeader
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Narrows the match to one division and program group. With no match it returns
            ' Nothing.
            Return Entities.FENVARIO9500AttendanceReportHeaders.Where(Function(c) c.DivisionID = id AndAlso c.ProgramGroupID = programGroupID).FirstOrDefault

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
