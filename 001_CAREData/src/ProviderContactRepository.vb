' Manages provider contact records on top of the generic entity repository. The constructor sets
' the permission messages, the validator, the entity group and the provider ID, and only then
' calls Initialize(). Find and List check view rights before querying, and they load ContactType
' and Provider eagerly. Create and Update remove every non-digit character from Detail before the
' base class handles the record. ProviderContactValidator holds a fixed list of field checks and
' runs all of them on each Validate call.
Imports CAREData.ModelValidation
Imports System.Data.Entity

Public Class ProviderContactRepository
    Inherits EntityListRepository(Of ProviderContact)

    Public ContactValidators As ProviderContactValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal ProviderID As Integer = 0)

        MyBase.New(EntityData, Username)

        ObjectName = "ProviderCommunicationForm"

        CannotAddMessage = "You do not have permission to add a new Provider eligibility record."
        CannotDeleteMessage = "You do not have permission to delete Provider eligibility records."
        CannotEditMessage = "You do not have permission to edit Provider eligibility records."
        CannotViewMessage = "You do not have permission to view Provider eligibility records."

        ' The validator receives this repository, and the same instance becomes PrimaryValidator,
        ' so the base class and callers share one validation object.
        ContactValidators = New ProviderContactValidator(Me)
        PrimaryValidator = ContactValidators
        EntityGroup = "ProviderContacts"

        ' The optional constructor argument defaults to 0 when no provider is given.
        UserProviderID = ProviderID

        Initialize()

    End Sub

    Public Overrides Function Find(ByVal id As Integer) As ProviderContact
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            ' Returns Nothing when no contact has this ID, so callers must check for it.
            Return (From e In Entities.ProviderContacts.Include("ContactType").Include("Provider")
                    Where e.ID = id
                    Select e).FirstOrDefault()
        End If
    End Function

    ''' <summary>
    '''     Returns the Contacts associated with the Provider
    ''' </summary>
    ''' <returns>Returns a List of Contacts for Provider reports</returns>
    Public Overrides Function List(Optional ByVal ProviderID As Integer = 0) As List(Of ProviderContact)
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            ' Filters through the Provider navigation property. With the default argument of 0,
            ' only contacts whose provider ID is 0 match.
            Return (From e In Entities.ProviderContacts.Include("ContactType").Include("Provider")
                    Where e.Provider.ID = ProviderID
                    Select e).ToList()
        End If
    End Function

    Public Overrides Function Create(ByVal record As ProviderContact) As ProviderContact
        ' Only digits are kept, so "(555) 123-4567" becomes "5551234567". Regex.Replace throws
        ' ArgumentNullException if Detail is Nothing.
        record.Detail = System.Text.RegularExpressions.Regex.Replace(record.Detail, "[^0-9]", "")

        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(record As ProviderContact) As Boolean
        Return MyBase.Delete(record)
    End Function

    ''' <summary>
    ''' Applies the same digit-only normalisation as Create, so edited and new records are stored in
    ''' the same form.
    ''' </summary>
    Public Overrides Function Update(ByVal record As ProviderContact) As ProviderContact
        record.Detail = System.Text.RegularExpressions.Regex.Replace(record.Detail, "[^0-9]", "")
        Return MyBase.Update(record)
    End Function

    ''' <summary>
    ''' ProviderID must match an existing provider. Otherwise Provider is Nothing and reading
    ''' its Name throws.
    ''' </summary>
    Public Function ParentsList(ByVal ProviderID As Integer) As List(Of Object)
        ' FirstOrDefault yields Nothing for an unknown ID, which makes the Provider.Name read
        ' below throw.
        Dim Provider As Provider = Entities.Providers.Where(Function(e) e.ID = ProviderID).FirstOrDefault

        Dim ParentVals As New List(Of Object)
        ' The name is compared with a single space, not an empty string. The result is always a
        ' one-item list whose ID is 1.
        ParentVals.Add(New With {.ID = 1, .Name = If(Provider.Name <> " ", Provider.Name, "[Provider Name]")})
        Return ParentVals
    End Function

    Public Function ExistingCellPhoneContact(ByVal ProviderID As Integer) As ProviderContact
        ' Returns the first contact of this provider whose contact type code is "06", or Nothing.
        Return (From e In Entities.ProviderContacts.Include("ContactType")
                Where e.ProviderID = ProviderID And e.ContactType.Code = "06").FirstOrDefault
    End Function

    Public Function GetMessageContacts(ByVal ProviderID As Integer) As List(Of ProviderContact)
        ' Loads PhoneCarrier as well as Provider and ContactType, and keeps only contacts flagged
        ' with AddSMS.
        Return (From c In Entities.ProviderContacts.Include("Provider").Include("ContactType").Include("PhoneCarrier")
                Where c.ProviderID = ProviderID And c.AddSMS = True).ToList
    End Function

End Class

Public Class ProviderContactValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderContact)

    Dim repository As ProviderContactRepository
    Dim ProviderContact As ProviderContact

    Public Sub New(ByRef repository As ProviderContactRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository

        ' Detail gets two checks, not-empty and phone format, so an empty Detail can fail both.
        Validations.Add(New Validations.ValidateNotEmpty("ParentTypeID", "You must enter a valid parent."))
        Validations.Add(New Validations.ValidateNotEmpty("ContactTypeID", "You must enter a valid contact type."))
        Validations.Add(New Validations.ValidateNotEmpty("Detail", "You must enter a valid phone number or email."))
        Validations.Add(New Validations.ValidatePhone("Detail", "You must enter a valid Phone Number or Email."))
    End Sub

    Public Function Validate(ByRef contactToValidate As ProviderContact) As Boolean Implements ICustomEntityValidator(Of ProviderContact).Validate
        ' Reset on every call so a failure from an earlier contact does not carry over.
        IsValid = True
        ProviderContact = contactToValidate

        ' There is no early exit, so every validation runs even after one has failed.
        For Each vb As ValidationBase In Validations
            If Not vb.Validate(ProviderContact) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class
