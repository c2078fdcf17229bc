' Gates reading and writing of provider ATS login records behind the rights held for the
' ProviderATSLoginForm object, and throws a ModelValidationException with the security validator's
' error summary when a check fails. The constructor builds that security validator and a
' ProviderATSLoginValidator, then registers the latter as the base class's PrimaryValidator. Find
' and List query the context directly and load each record's Provider. Create, Edit, Update and
' Delete pass to the base implementation once the check succeeds. DoesProviderATSLoginExist is the
' uniqueness query that the validator calls back into.
Imports CAREData.ModelValidation

Public Class ProviderATSLoginRepository : Inherits EntityListRepository(Of ProviderATSLogin)

    Public ATSLoginValidator As ProviderATSLoginValidator
    Public ProviderATSLoginSecurityValidations As SecurityValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        Me.ObjectName = "ProviderATSLoginForm"
        Me.CannotAddMessage = "You do not have permission to add a new Provider ATS login record."
        Me.CannotDeleteMessage = "You do not have permission to delete Provider ATS login records."
        Me.CannotEditMessage = "You do not have permission to edit Provider ATS login records."
        Me.CannotViewMessage = "You do not have permission to view Provider ATS login records."
        ' Every override below consults this instance, not the base's SecurityValidations, so it
        ' must exist before any of them is called.
        ProviderATSLoginSecurityValidations = New SecurityValidator(Me.CAREDataRepository, "ProviderATSLoginForm", SecurityRepository.FindObjectRights("ProviderATSLoginForm"), "")
        ' The validator keeps a reference back to this repository, and its uniqueness rule queries
        ' through DoesProviderATSLoginExist.
        ATSLoginValidator = New ProviderATSLoginValidator(Me)
        PrimaryValidator = ATSLoginValidator
        Me.EntityGroup = "ProviderATSLogins"
        ' Stays 0 when the caller omits providerID.
        Me.UserProviderID = providerID
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProviderATSLogin
        If ProviderATSLoginSecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Matches on the row ID and returns Nothing when no row has that ID.
            Return (From l In (From e In Entities.ProviderATSLogins.Include("Provider") Where (e.ID = id) Select e)).FirstOrDefault
        Else
            Throw New ModelValidationException(ProviderATSLoginSecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ProviderID As Integer = 0) As List(Of ProviderATSLogin)
        If ProviderATSLoginSecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Filters on the provider's ID. The default of 0 matches only logins whose provider
            ' has ID 0, so callers need to pass a real provider ID. Results are sorted by Login,
            ' ascending.
            Dim result = (From l In (From e In Entities.ProviderATSLogins.Include("Provider") Where (e.Provider.ID = ProviderID) Select e)).OrderBy(Function(l) l.Login)
            Return result.ToList()
        Else
            Throw New ModelValidationException(ProviderATSLoginSecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Create(record As ProviderATSLogin) As ProviderATSLogin
        If ProviderATSLoginSecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Assigning to the function name sets the return value.
            Create = MyBase.Create(record)
        Else
            Throw New ModelValidationException(ProviderATSLoginSecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Edit(id As Integer) As ProviderATSLogin
        If ProviderATSLoginSecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Edit = MyBase.Edit(id)
        Else
            Throw New ModelValidationException(ProviderATSLoginSecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(record As ProviderATSLogin) As ProviderATSLogin
        If ProviderATSLoginSecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return MyBase.Update(record)
        Else
            Throw New ModelValidationException(ProviderATSLoginSecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(record As ProviderATSLogin) As Boolean
        If ProviderATSLoginSecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            Delete = MyBase.Delete(record)
        Else
            Throw New ModelValidationException(ProviderATSLoginSecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function DoesProviderATSLoginExist(login As String, id As Integer) As Boolean
        ' Any other row with the same login counts as a match, and the row with the given id is
        ' excluded so that a record being edited never clashes with itself. Example: if row 5
        ' holds "abc", ("abc", 5) gives False, while ("abc", 0) for a new record gives True.
        Return (From l In (From e In Entities.ProviderATSLogins Where (e.Login = login And e.ID <> id) Select e)).FirstOrDefault IsNot Nothing
    End Function

End Class
