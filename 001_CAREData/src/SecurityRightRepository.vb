' Serves security-right records, each tied to one object and one group, through the two
' FindByGroup overloads. Rights are changed by flipping one flag at a time with ToggleRight, or by
' granting or revoking everything for a group. The constructor fetches the rights for the
' "SecurityForm" object and builds the security and custom-property validators that the view and
' edit checks consult. The generic create, edit, find, new, update and delete entry points all
' throw, so callers must use the group-based methods. The class also reads and writes the licence
' number kept in the system setup table.
Option Explicit On

Imports System.Data.Entity
Public Class SecurityRightRepository
    Inherits SecureRecordRepository(Of SecurityRight)

#Region " Construnctor/Destructor"

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        'Set the repository scope
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SecurityForm"
        CannotViewMessage = "You do not have permission to view security rights."
        CannotEditMessage = "You do not have permission to edit security rights."
        ' ObjectName must already be set at this point, because the rights lookup and both
        ' validators below are keyed on it.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        'Define the SecurityValidator
        SecurityValidations = New ModelValidation.SecurityValidator(Me.CAREDataRepository, ObjectName, Rights, "")
        'Define the CustomPropertiesValidator
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(Me.CAREDataRepository, ObjectName, "")
        'Add the validators to the validators collection
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub
#End Region

#Region " Variables "
    Public UserSecurityValidations As ModelValidation.SecurityValidator
#End Region

#Region "CRUD Operations"

    ''' <summary>
    ''' Rights cannot be created, deleted, edited or updated through the generic paths; changes go
    ''' through ToggleRight, GrantAllRights and RevokeAllRights instead.
    ''' </summary>
    Public Overrides Function Create(ByVal record As SecurityRight) As SecurityRight
        Throw New MethodAccessException("This method is not available for this record type.")
    End Function

    Public Overrides Function Delete(ByVal record As SecurityRight) As Boolean
        Throw New MethodAccessException("This method is not available for this record type.")
    End Function

    Public Overrides Function Edit(ByVal id As Integer) As SecurityRight
        Throw New MethodAccessException("This method is not available for this record type.")
    End Function

    Public Overrides Function Find(id As Integer) As SecurityRight
        Throw New MethodAccessException("This method is not available for this record type. Use ""FindByGroup()""")
    End Function

#End Region

#Region " Methods "


    ''' <summary>
    ''' Requires view rights. An id of 0 yields a new unsaved SecurityRight without querying. Any
    ''' other id is matched against ObjectID, not the record's own key, together with the group
    ''' name, and Nothing comes back when no row matches. Example: FindByGroup(12, "Admins") returns
    ''' the right for object 12 in group Admins.
    ''' </summary>
    Public Function FindByGroup(id As Integer, groupName As String) As SecurityRight
        'Attempt to get an existing record
        If Me.SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            'Create new record if Id is 0, otherwise get the existing record
            If id = 0 Then
                Return New SecurityRight

            Else
                Dim item = Entities.SecurityRights _
                    .Where(Function(e) e.ObjectID = id And e.Group.Name = groupName) _
                    .Select(Function(e) e) _
                    .FirstOrDefault
                Return item

            End If
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function
    ''' <summary>
    ''' In VB, comparing a string to Nothing is also true for an empty string, so both Nothing and
    ''' "" give a blank record. Otherwise the right is looked up by the object's name and the group
    ''' name, with the related Object loaded eagerly through Include, and Nothing is returned when
    ''' there is no match.
    ''' </summary>
    Public Function FindByGroup(name As String, groupName As String) As SecurityRight
        'Attempt to get an existing record
        If name = Nothing Then
            Return New SecurityRight
        Else
            Return Entities.SecurityRights _
                .Include("Object") _
                .Where(Function(e) e.Object.Name = name And e.Group.Name = groupName) _
                .FirstOrDefault

        End If

    End Function

    Public Overrides Function [New]() As SecurityRight
        Throw New MethodAccessException("This method is not available for this recod type.")
    End Function

    ''' <summary>
    ''' Needs edit rights. propertyType picks one of the four flags to invert, and the audit
    ''' procedure receives the object ID, the property name and the flag's new value. Example: with
    ''' CanEdit True and propertyType "Edit", CanEdit becomes False and False is logged. Any other
    ''' string changes nothing and logs nothing, though SaveChanges still runs.
    ''' </summary>
    Public Function ToggleRight(ByVal record As SecurityRight, propertyType As String) As SecurityRight
        If Not Me.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
        Select Case propertyType
            Case "Add"
                ' IIf returns Object, hence the CType back to Boolean.
                record.CanAdd = CType(IIf(record.CanAdd = True, False, True), Boolean)
                Entities.AuditLogSecurity_Update(record.ObjectID, propertyType, record.CanAdd, UserID)
            Case "Delete"
                record.CanDelete = CType(IIf(record.CanDelete = True, False, True), Boolean)
                Entities.AuditLogSecurity_Update(record.ObjectID, propertyType, record.CanDelete, UserID)
            Case "Edit"
                record.CanEdit = CType(IIf(record.CanEdit = True, False, True), Boolean)
                Entities.AuditLogSecurity_Update(record.ObjectID, propertyType, record.CanEdit, UserID)
            Case "View"
                record.CanView = CType(IIf(record.CanView = True, False, True), Boolean)
                Entities.AuditLogSecurity_Update(record.ObjectID, propertyType, record.CanView, UserID)
        End Select
        Entities.SaveChanges()
        Return record

    End Function

    Public Overrides Function Update(ByVal record As SecurityRight) As SecurityRight
        Throw New MethodAccessException("This method is not available for this record type.")
    End Function

    ''' <summary>
    ''' Returns the Value of the first SystemSetups row whose Field is "LicenseNo", or Nothing if
    ''' there is none.
    ''' </summary>
    Public Function GetLicenseNumber() As String
        Return (From n In Entities.SystemSetups
            Where n.Field = "LicenseNo"
            Select n.Value).
            FirstOrDefault
    End Function

    ''' <summary>
    ''' The grant is made for the whole group by a single store call carrying the current user's ID.
    ''' The method returns True or throws; it never returns False.
    ''' </summary>
    Public Function GrantAllRights(groupName As String) As Boolean
        If Me.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Entities.GrantAll(groupName, CAREDataRepository.UserID)
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function RevokeAllRights(groupName As String) As Boolean
        If Me.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Entities.RevokeAll(groupName, CAREDataRepository.UserID)
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Writes the new number onto the first "LicenseNo" setup row and saves at once.
    ''' </summary>
    Public Function UpdateLicense(licenseNumber As String) As Boolean
        If Me.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Entities.SystemSetups _
                .Where(Function(s) s.Field = "LicenseNo") _
                .FirstOrDefault.Value = licenseNumber
            Entities.SaveChanges()
            Return True
        Else
            Throw New ModelValidation.ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

#End Region

End Class
