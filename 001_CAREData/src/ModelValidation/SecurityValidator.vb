' Answers whether the current user may add, edit, delete or view a form's data, and whether they
' may act on a given family, provider or division record. Each HasXRights call replaces the
' inherited Validations list with one nested validator built from ObjectName. It then runs
' Validate against the stored SecurityRights, and each nested validator copies one flag of that
' object into its IsValid. When CancelValidation is True, Validate and every HasXRights call
' return True without checking anything. The two Check methods query CAREDataRepository.Entities
' directly and treat a missing security row or permission list as allowed.
Imports CAREData.ModelValidation
Namespace ModelValidation
Public Class SecurityValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SecurityRight)

#Region " Objects "

    ''' <summary>
    ''' Source of every lookup here: Entities for the security, user and division rows, and its
    ''' SecurityRepository for group permissions.
    ''' </summary>
    Private CAREDataRepository As CAREDataRepository
    Private SecurityRepository As SecurityRepository

#End Region

#Region " Properties "

    ''' <summary>
    ''' Passed as the Field of each nested validator that a HasXRights call builds.
    ''' </summary>
    Public ObjectName As String
    ''' <summary>
    ''' The rights object that every HasXRights call validates; the nested validators read their
    ''' single flag from it.
    ''' </summary>
    Public SecurityRights As SecurityRight
    ''' <summary>
    ''' Set by the constructor, which uses a default text when an empty summary is passed.
    ''' </summary>
    Public ErrorSummary As String
    ''' <summary>
    ''' Bypass switch: when True, Validate and all four HasXRights methods return True before any
    ''' check runs.
    ''' </summary>
    Public CancelValidation As Boolean = False

    ''' <summary>
    ''' The kind of record a data restriction is checked on: CheckUserDataRestrictionRights' ObjectTypeID.
    ''' </summary>
    Public Enum RestrictionType
        ''' <summary>
        ''' The value 0 matches the literal ObjectTypeID = 0 test in CheckUserDataRestrictionRights,
        ''' which selects the family lookup.
        ''' </summary>
        Family = 0
        Provider = 1
    End Enum
    ''' <summary>
    ''' ChildLevel and ProviderLevel are aliases of the two enum values, so either spelling selects
    ''' the same lookup.
    ''' </summary>
    Public Const ChildLevel As RestrictionType = RestrictionType.Family
    Public Const ProviderLevel As RestrictionType = RestrictionType.Provider

#End Region

#Region " Constructors "

    ''' <summary>
    ''' Starts with IsValid True and an empty Validations list, so Validate returns True until a
    ''' HasXRights call adds a validator.
    ''' </summary>
    Public Sub New(ByRef CAREDataRepository As CAREDataRepository, ByVal objectName As String, ByRef securityRights As SecurityRight, Optional ByVal errorSummary As String = "")
        Me.CAREDataRepository = CAREDataRepository
        Me.ObjectName = objectName
        Me.SecurityRights = securityRights
        If errorSummary.Length = 0 Then
            Me.ErrorSummary = "There was a problem with your security rights for this form:"
        Else
            Me.ErrorSummary = errorSummary
        End If
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)()
    End Sub

#End Region

#Region " Methods "

    ''' <summary>
    ''' Checks the passed securityRight rather than Me.SecurityRights, so direct callers choose
    ''' which rights object is tested.
    ''' </summary>
    Public Function Validate(ByRef securityRight As SecurityRight) As Boolean Implements ICustomEntityValidator(Of SecurityRight).Validate
        Dim result As Boolean = True
        If Not CancelValidation Then
            'Validate against each validation object
            For Each v In Me.Validations
                ' No early exit, so every validator runs and records its own IsValid; the result
                ' is False if any one fails, and an empty list yields True.
                If Not v.Validate(securityRight) Then result = False
            Next
        Else
            Return True
        End If
        Return result
    End Function

    Public Function HasAddRights(errorMessage As String, Optional divisionID As Short = 0) As Boolean
        If Not Me.CancelValidation Then
            ' A fresh list on each call discards the validators of earlier calls, so only this one
            ' check decides the result. For example, if SecurityRights.CanAdd is False,
            ' ValidateAddRights sets IsValid False and this returns False.
            Me.Validations = New List(Of ValidationBase)()
            Me.Validations.Add(New ValidateAddRights(Me.ObjectName, errorMessage))
            Return Validate(Me.SecurityRights)
        Else
            Return True
        End If
    End Function

    Public Function HasDeleteRights(errorMessage As String, Optional divisionID As Short = 0) As Boolean
        If Not Me.CancelValidation Then
            Me.Validations = New List(Of ValidationBase)()
            Me.Validations.Add(New ValidateDeleteRights(Me.ObjectName, errorMessage))
            Return Validate(Me.SecurityRights)
        Else
            Return True
        End If
    End Function

    Public Function HasEditRights(errorMessage As String, Optional divisionID As Short = 0) As Boolean
        If Not Me.CancelValidation Then
            Me.Validations = New List(Of ValidationBase)()
            Me.Validations.Add(New ValidateEditRights(Me.ObjectName, errorMessage))
            Return Validate(Me.SecurityRights)
        Else
            Return True
        End If
    End Function

    Public Function HasViewRights(errorMessage As String, Optional divisionID As Short = 0) As Boolean
        If Not Me.CancelValidation Then
            Me.Validations = New List(Of ValidationBase)()
            Me.Validations.Add(New ValidateViewRights(Me.ObjectName, errorMessage))
            Return Validate(Me.SecurityRights)
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' With ObjectID 0 or below no row is fetched, so the result is True. For a positive ID,
    ''' ObjectTypeID 0 reads the user's FamilySecurities row plus a family-provider restricted row,
    ''' and any other value reads the ProviderSecurities row. A found row decides the result by the
    ''' flag that matches Action.
    ''' </summary>
    Public Function CheckUserDataRestrictionRights(UserID As Integer, Action As String, Optional ObjectTypeID As Integer = RestrictionType.Family, Optional ObjectID As Integer = 0) As Boolean
        Dim rights = ObjectID
        Dim FamilySecurity As Object = Nothing
        Dim specificProvider As Object = Nothing
        If rights > 0 Then
            'Get the Family Security object to check restricted rights
            If ObjectTypeID = 0 Then
                'Only really necessary for DHS
                FamilySecurity = _
                                  CAREDataRepository.Entities.FamilySecurities.FirstOrDefault(Function(e) e.FamilyID = rights And e.UserID = UserID)
                ' Only the first row that the call returns for this user and family is used.
                specificProvider =
                    CAREDataRepository.Entities.FamilyProvidersRestrictedRights(UserID, rights).FirstOrDefault

                ' The specific row counts only when its CanView is set; otherwise the general
                ' family row, or Nothing, stands alone.
                If specificProvider IsNot Nothing AndAlso specificProvider.CanView IsNot Nothing Then
                    If FamilySecurity Is Nothing Then
                        ' With no general row, the specific row supplies all four flags as they
                        ' are.
                        FamilySecurity = specificProvider
                    Else 'Make exception to the general case with specific case
                        ' Each flag is taken from the specific row only when that flag is 0, so
                        ' the specific row can remove a right but never grant one. For example, a
                        ' general CanEdit of True with a specific CanEdit of 0 becomes 0, while a
                        ' specific CanEdit of 1 leaves the general True in place.
                        FamilySecurity.CanView = If(specificProvider.CanView = 0, specificProvider.CanView, FamilySecurity.CanView)
                        FamilySecurity.CanAdd = If(specificProvider.CanAdd = 0, specificProvider.CanAdd, FamilySecurity.Canadd)
                        FamilySecurity.CanEdit = If(specificProvider.CanEdit = 0, specificProvider.CanEdit, FamilySecurity.Canedit)
                        FamilySecurity.CanDelete = If(specificProvider.CanDelete = 0, specificProvider.CanDelete, FamilySecurity.candelete)

                    End If

                End If
            Else
                'Get the Provider Security object to check restricted rights
                FamilySecurity = _
                                 CAREDataRepository.Entities.ProviderSecurities.FirstOrDefault(Function(e) e.ProviderID = rights And e.UserID = UserID)
            End If
        End If

        'Some decision points, regarding Security Clearance and how the data is intended to be shared amongst users pending clearance:
        'For DHS the user is allowed to view, but not edit data that is held by an agency for which they do not have the clearance.
        'For all other agencies, no access is allowed to data which is beyond the purview of the current security clearance.
        If FamilySecurity IsNot Nothing Then

            ' The Action text must be exactly "Edit", "Add", "Delete" or "View". For example,
            ' Action "View" with CanView True returns True.
            If (Action = "Edit" And FamilySecurity.CanEdit) Or
                (Action = "Add" And FamilySecurity.CanAdd) Or
                (Action = "Delete" And FamilySecurity.CanDelete) Or
                (Action = "View" And FamilySecurity.CanView) Then
                Return True

            End If
            ' A row exists but does not grant this action, or Action matched none of the four
            ' names, so access is refused.
            Return False
        End If
        'Exclusions, Building, etc.
        Return True
    End Function

    ''' <summary>
    ''' Combines the user's group permission on "DATA All Divisions" with their UserDivisions rows.
    ''' The user is loaded with its Group because Group.Name is read at once, so UserID is expected
    ''' to name an existing user with a group.
    ''' </summary>
    Public Function CheckDivisionRights(UserID As Integer, DivisionID As Integer, Action As String) As Boolean
        'Get the User's Division rights
        Dim currentUser As User = Me.CAREDataRepository.Entities.Users.Include("Group").FirstOrDefault(Function(e) e.ID = UserID)
        ' Only the first entry of this list is consulted below.
        Dim divisionPermissions As IList = Me.CAREDataRepository.SecurityRepository.GetPermissions(currentUser.Group.Name, "DATA All Divisions")
        Dim matchingDivision As UserDivision = Me.CAREDataRepository.Entities.UserDivisions.FirstOrDefault(Function(e) e.DivisionID = DivisionID And e.UserID = UserID)
        If divisionPermissions IsNot Nothing Then
            ' A group grant for the action still needs an explicit UserDivisions row for this
            ' division. Without the group grant, the action is allowed only in the user's own
            ' DivisionID.
            If (Action = "Edit" And divisionPermissions(0).Edit) Or
                (Action = "Add" And divisionPermissions(0).Add) Or
                (Action = "Delete" And divisionPermissions(0).Delete) Or
                (Action = "View" And divisionPermissions(0).View) Then
                'Check for explicit and Implicit Divison rights
                If matchingDivision IsNot Nothing Then
                    ' A group grant plus a UserDivisions row for this user and division means
                    ' allowed.
                    Return True
                Else
                    ' The group grants the action, but the user has no row for this division.
                    Return False
                End If
            Else
                'Can't do something when you can't do something else first
                If currentUser.DivisionID = DivisionID Then Return True Else Return False
            End If
        End If

        ' A Nothing permission list means no division restriction applies.
        Return True
    End Function

#End Region


#Region " Nested Classes "

    ''' <summary>
    ''' Passes when SecurityRight.CanAdd is set, under Security scope.
    ''' </summary>
    Public Class ValidateAddRights
        Inherits ValidationBase

#Region " Constructors "

        Public Sub New(_field As String, _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.Security)
        End Sub

#End Region

#Region " Methods "

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' A non-SecurityRight argument makes CType throw, and Nothing leaves rights empty, so
            ' the next line fails on it.
            Dim rights As SecurityRight = CType(dataObject, SecurityRight)
            ' The outcome is kept in IsValid so that callers can read it after Validate returns.
            MyBase.IsValid = rights.CanAdd
            Return MyBase.IsValid
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Passes when SecurityRight.CanDelete is set; it is built the same way as ValidateAddRights.
    ''' </summary>
    Public Class ValidateDeleteRights
        Inherits ValidationBase

#Region " Constructors "

        Public Sub New(_field As String, _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.Security)
        End Sub

#End Region

#Region " Methods "

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim rights As SecurityRight = CType(dataObject, SecurityRight)
            ' Records the result in IsValid and returns it.
            MyBase.IsValid = rights.CanDelete
            Return MyBase.IsValid
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Passes when SecurityRight.CanEdit is set; it is built the same way as ValidateAddRights.
    ''' </summary>
    Public Class ValidateEditRights
        Inherits ValidationBase

#Region " Constructors "

        Public Sub New(_field As String, _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.Security)
        End Sub

#End Region

#Region " Methods "

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim rights As SecurityRight = CType(dataObject, SecurityRight)
            ' Records the result in IsValid and returns it.
            MyBase.IsValid = rights.CanEdit
            Return MyBase.IsValid
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Passes when SecurityRight.CanView is set; it is built the same way as ValidateAddRights.
    ''' </summary>
    Public Class ValidateViewRights
        Inherits ValidationBase

#Region " Constructors "

        Public Sub New(_field As String, _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.Security)
        End Sub

#End Region

#Region " Methods "

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim rights As SecurityRight = CType(dataObject, SecurityRight)
            ' Records the result in IsValid and returns it.
            MyBase.IsValid = rights.CanView
            Return MyBase.IsValid
        End Function

#End Region

    End Class

#End Region

End Class
End Namespace
