''' <summary>
''' Guards every read and write of family ATS login records behind the rights held for the
''' FamilyATSLoginForm security object. When a right is missing, it throws a
''' ModelValidationException carrying the security validator's error summary. The constructor sets
''' the permission messages, the security validator, the primary validator and the family's
''' division, then calls Initialize. Find and List load logins together with their Family. Create,
''' Edit, Update and Delete pass the call to the base repository only after the matching rights
''' check succeeds. DoesFamilyATSLoginExist supplies the lookup behind the validator's uniqueness
''' rule.
''' </summary>
Public Class FamilyATSLoginRepository
    Inherits EntityListRepository(Of FamilyATSLogin)

    Public ATSLoginValidator As FamilyATSLoginValidator
    Public FamilyATSLoginSecurityValidations As ModelValidation.SecurityValidator

    ''' <summary>
    ''' The familyID given here sets UserFamilyID and the division ID. It does not filter List,
    ''' which takes its own familyID argument.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)

        Me.ObjectName = "FamilyATSLoginForm"

        Me.CannotAddMessage = "You do not have permission to add a new family ATS login record."
        Me.CannotDeleteMessage = "You do not have permission to delete family ATS login records."
        Me.CannotEditMessage = "You do not have permission to edit family ATS login records."
        Me.CannotViewMessage = "You do not have permission to view family ATS login records."

        ' The rights for FamilyATSLoginForm are looked up once, here. Every CRUD override below
        ' then consults this same validator.
        Me.FamilyATSLoginSecurityValidations = New ModelValidation.SecurityValidator(Me.CAREDataRepository, "FamilyATSLoginForm", Me.SecurityRepository.FindObjectRights("FamilyATSLoginForm"), "")

        Me.ATSLoginValidator = New FamilyATSLoginValidator(Me)
        Me.PrimaryValidator = Me.ATSLoginValidator
        EntityGroup = "FamilyATSLogins"
        Me.UserFamilyID = familyID
        ' Runs after PrimaryValidator, EntityGroup and UserFamilyID are assigned and before
        ' Initialize, so the division ID is already in place when Initialize runs.
        Me.SetFamilyDivisionID(familyID)
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilyATSLogin
        If (Me.FamilyATSLoginSecurityValidations.HasViewRights(Me.CannotViewMessage, 0)) Then
            ' Returns Nothing when no login has this ID. The Family navigation property is
            ' eager-loaded, so callers can read it without another query.
            Return (From l In Me.Entities.FamilyATSLogins.Include("Family")
                    Where l.ID = id
                    Select l).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(Me.FamilyATSLoginSecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function List(Optional ByVal familyID As Integer = 0) As List(Of FamilyATSLogin)
        If (Me.FamilyATSLoginSecurityValidations.HasViewRights(Me.CannotViewMessage, 0)) Then
            ' Only logins whose Family.ID equals the argument are returned, sorted by Login. For
            ' example, familyID 12 yields that family's logins in ascending login order.
            Return (From l In Me.Entities.FamilyATSLogins.Include("Family")
                    Where l.Family.ID = familyID
                    Select l
                    Order By l.Login).ToList
        Else
            Throw New ModelValidation.ModelValidationException(Me.FamilyATSLoginSecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Create(record As FamilyATSLogin) As FamilyATSLogin
        If (Me.FamilyATSLoginSecurityValidations.HasAddRights(Me.CannotAddMessage, 0)) Then
            Return MyBase.Create(record)
        Else
            Throw New ModelValidation.ModelValidationException(Me.FamilyATSLoginSecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Edit(id As Integer) As FamilyATSLogin
        If (Me.FamilyATSLoginSecurityValidations.HasEditRights(Me.CannotEditMessage, 0)) Then
            Return MyBase.Edit(id)
        Else
            Throw New ModelValidation.ModelValidationException(Me.FamilyATSLoginSecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(record As FamilyATSLogin) As FamilyATSLogin
        If (Me.FamilyATSLoginSecurityValidations.HasEditRights(Me.CannotEditMessage, 0)) Then
            Return MyBase.Update(record)
        Else
            Throw New ModelValidation.ModelValidationException(Me.FamilyATSLoginSecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(record As FamilyATSLogin) As Boolean
        If (Me.FamilyATSLoginSecurityValidations.HasDeleteRights(Me.CannotDeleteMessage, 0)) Then
            Return MyBase.Delete(record)
        Else
            Throw New ModelValidation.ModelValidationException(Me.FamilyATSLoginSecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Leaves familyDivisionID untouched when no family has this ID, as happens with the default
    ''' familyID of 0 unless a family with ID 0 exists.
    ''' </summary>
    Private Sub SetFamilyDivisionID(familyID As Integer)
        Dim _family As Family

        _family = (From f In Me.Entities.Families
                   Where f.ID = familyID).FirstOrDefault

        If _family IsNot Nothing Then
            Me.familyDivisionID = _family.DivisionID
        End If

    End Sub

    ''' <summary>
    ''' Excludes the row with the given ID so that a record being edited does not clash with itself.
    ''' Login "jsmith" on record 7, checked with id 7, returns False; checked with any other id, it
    ''' returns True. The search spans all families.
    ''' </summary>
    Public Function DoesFamilyATSLoginExist(login As String, id As Integer) As Boolean
        Return (From l In Me.Entities.FamilyATSLogins
                Where l.Login = login And l.ID <> id
                Select l).FirstOrDefault IsNot Nothing

    End Function
End Class
