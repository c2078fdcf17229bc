' Checks the parent fields of a Family in two stages. Format rules cover names, phones, emails,
' birth dates and SSNs. Clash rules look for the same SSN, GEARS client ID or email on other
' families, on children, or on the family's other parent. The constructor builds one ordered list
' of rule objects, each tied to the field it reports against, and Validate runs them all on a
' single family. The clash rules are the nested classes below. They query the family or child
' repository and, on a hit, replace their Message with a (link)[kind:ID:Name] token for the first
' record returned. Birth date rules are added only when the rights found for that field allow
' editing.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

''' <summary>
''' This class contains validation rules specific to ParentInformation.  Note that validations shared among multiple tabs should
''' go into the SharedValidations partial class.
''' </summary>
''' <remarks></remarks>
Public Class ParentInformationValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of Family)


    ''' <summary>
    ''' Both repositories are kept so they can be handed to the nested rules. In the constructor,
    ''' the child repository is passed only to the two SSN-against-children rules.
    ''' </summary>
    Private familyRepository As FamilyRepository
    Private childRepository As ChildRepository

    Sub New(ByRef familyRepository As FamilyRepository, ByRef childRepository As ChildRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.familyRepository = familyRepository
        Me.childRepository = childRepository

        ' Rights are read once, here, so the rule list is fixed for the life of this validator. A
        ' validator built while a DOB field is not editable never checks that DOB, even on later
        ' calls to Validate.
        Dim primaryDOBRights = Me.familyRepository.SecurityRepository.FindObjectRights("PrimaryDOB")
        Dim secondaryDOBRights = Me.familyRepository.SecurityRepository.FindObjectRights("SecondaryDOB")

        Validations.Add(New ValidateNotEmpty("PrimaryFirstName", "The family record requires a Primary First Name."))
        Validations.Add(New ValidateNotEmpty("PrimaryLastName", "The family record requires a Primary Last Name."))
        Validations.Add(New ValidatePhone("PrimaryHomePhone", "You must enter a valid Primary Home Phone Number."))
        Validations.Add(New ValidatePhone("PrimaryWorkPhone", "You must enter a valid Primary work Phone Number."))
        Validations.Add(New ValidatePhone("PrimaryCellPhone", "You must enter a valid Primary Cell Phone Number."))
        Validations.Add(New ValidateEmail("PrimaryEmailAddress", "You must enter a valid Primary Email Address."))
        ' Both DOB rules are added or skipped together. ValidateFutureDate lets text that is not a
        ' date pass, so ValidateDate is the only rule here that reports a badly formed birth date.
        If primaryDOBRights.CanEdit Then
            Validations.Add(New ValidateDate("PrimaryDOB", "You must enter a valid Primary Birth Date."))
            Validations.Add(New ValidateFutureDate("PrimaryDOB", "Primary Birth Date cannot be a future date.", Me.familyRepository))
        End If
        Validations.Add(New ValidateSSN("PrimarySSN", "You must enter a valid Primary SSN."))
        Validations.Add(New ValidatePhone("SecondaryHomePhone", "You must enter a valid Secondary Home Phone Number."))
        Validations.Add(New ValidatePhone("SecondaryWorkPhone", "You must enter a valid Secondary work Phone Number."))
        Validations.Add(New ValidatePhone("SecondaryCellPhone", "You must enter a valid Secondary Cell Phone Number."))
        Validations.Add(New ValidateEmail("SecondaryEmailAddress", "You must enter a valid Secondary Email Address."))
        If secondaryDOBRights.CanEdit Then
            Validations.Add(New ValidateDate("SecondaryDOB", "You must enter a valid Secondary Birth Date."))
            Validations.Add(New ValidateFutureDate("SecondaryDOB", "Secondary Birth Date cannot be a future date.", Me.familyRepository))
        End If
        Validations.Add(New ValidateSSN("SecondarySSN", "You must enter a valid Secondary SSN."))

        ' Compares the two SSNs on this family only, with no repository lookup. Its mirror rule
        ' for SecondarySSN fails on the same pair, so the error is raised against both fields.
        Validations.Add(New ValidatePrimaryAgainstSecondarySSN("PrimarySSN", "The primary and secondary SSN's cannot match.", Me.familyRepository))

        ' The cross-record rules get an empty message because each writes its own Message, naming
        ' the clashing record, when it fails.
        Validations.Add(New ValidatePrimarySSNAgainstPrimaries("PrimarySSN", "", Me.familyRepository))
        Validations.Add(New ValidatePrimarySSNAgainstSecondaries("PrimarySSN", "", Me.familyRepository))
        ' Children are searched through the child repository; the checks above search families
        ' through the family repository.
        Validations.Add(New ValidatePrimarySSNAgainstChildren("PrimarySSN", "", Me.childRepository))

        Validations.Add(New ValidateSecondaryAgainstPrimarySSN("SecondarySSN", "The primary and secondary SSN's cannot match.", Me.familyRepository))

        Validations.Add(New ValidateSecondarySSNAgainstPrimaries("SecondarySSN", "", Me.familyRepository))
        Validations.Add(New ValidateSecondarySSNAgainstSecondaries("SecondarySSN", "", Me.familyRepository))
        Validations.Add(New ValidateSecondarySSNAgainstChildren("SecondarySSN", "", Me.childRepository))

        ' Each parent's GEARS client ID is checked twice: once against other families and once
        ' against children.
        Validations.Add(New ValidateDuplicateFamilyPrimaryGEARID("PrimaryGEARSClientID", "", Me.familyRepository))
        Validations.Add(New ValidateDuplicateChildrenPrimaryGEARID("PrimaryGEARSClientID", "", Me.familyRepository))

        Validations.Add(New ValidateDuplicateFamilySecondaryGEARID("SecondaryGEARSClientID", "", Me.familyRepository))
        Validations.Add(New ValidateDuplicateChildrenSecondaryGEARID("SecondaryGEARSClientID", "", Me.familyRepository))

        ' Emails are checked only for duplicates here; their format is checked by the
        ' ValidateEmail rules added earlier.
        Validations.Add(New ValidateDuplicatePrimaryEmail("PrimaryEmailAddress", "", Me.familyRepository))
        Validations.Add(New ValidateDuplicateSecondaryEmail("SecondaryEmailAddress", "", Me.familyRepository))

    End Sub

    Private Family As Family

    ''' <summary>
    ''' Family is stored in a field before the loop and is passed by reference to each rule. Every
    ''' rule runs even after a failure, so each failing field gets its own IsValid and Message from
    ''' this call.
    ''' </summary>
    Public Function Validate(ByRef familyToValidate As Family) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Family).Validate
        Family = familyToValidate
        IsValid = True
        For Each validation In Validations
            If validation.Validate(Family) = False Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function


    ''' <summary>
    ''' Fails when any provider has a TaxID equal to the secondary SSN. On failure, the message
    ''' links to the first provider returned.
    ''' </summary>
    Public Class ValidateSecondarySSNAgainstProviderTaxID
        Inherits ModelValidation.ValidationBase

        Private familyRepository As FamilyRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
        End Sub

        ''' <summary>
        ''' CType throws InvalidCastException if dataObject holds an object that is not a Family.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckSSN(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckSSN(ByRef family As Family) As Boolean
            Dim result = True
            ' The second argument is 0 here, whereas the duplicate-family lookups further down
            ' pass family.ID.
            Dim providers = familyRepository.FindByTaxID(family.SecondarySSN, 0)
            If providers.Count > 0 Then
                ' The link token is built from the provider's ID and Name under the family:
                ' prefix. For example, a provider with ID 42 named Smith gives
                ' (link)[family:42:Smith].
                Message = $"A provider was found with the same TaxID as Secondary SSN: (link)[family:{providers(0).ID}:{providers(0).Name}]"
                result = False
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Same rule as the secondary TaxID check above, but it reads PrimarySSN and names the primary
    ''' SSN in the message.
    ''' </summary>
    Public Class ValidatePrimarySSNAgainstProviderTaxID
        Inherits ModelValidation.ValidationBase

        Private familyRepository As FamilyRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckSSN(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckSSN(ByRef family As Family) As Boolean
            Dim result = True
            Dim providers = familyRepository.FindByTaxID(family.PrimarySSN, 0)
            If providers.Count > 0 Then
                Message = $"A provider was found with the same TaxID as Primary SSN: (link)[family:{providers(0).ID}:{providers(0).Name}]"
                result = False
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Fails when the repository returns any family for the primary GEARS client ID. The lookup
    ''' receives this family's own ID along with the value being searched.
    ''' </summary>
    Public Class ValidateDuplicateFamilyPrimaryGEARID
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckGEARID(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckGEARID(ByRef family As Family) As Boolean
            Dim result = True
            Dim families = familyRepository.FindDuplicateGEARID(family.PrimaryGEARSClientID, family.ID)
            If families.Count > 0 Then
                ' The link shows the matching family's ID and PrimaryName, whichever of its
                ' parents the repository matched on.
                Message = $"Another family was found with the same GEARS ID as Primary Parent: (link)[family:{families(0).ID}:{families(0).PrimaryName}]"
                result = False
            End If
            Return result
        End Function

    End Class

    ''' <summary>
    ''' Unlike the family lookup, the repository receives the whole Family rather than one ID, so
    ''' what is compared is decided inside FindDuplicateChildGEARID.
    ''' </summary>
    Public Class ValidateDuplicateChildrenPrimaryGEARID
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckGEARID(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckGEARID(ByRef family As Family) As Boolean
            Dim result = True
            Dim children = familyRepository.FindDuplicateChildGEARID(family)
            If children.Count > 0 Then
                ' The message links only the first child returned, by ID and ChildName, even when
                ' several children match.
                Message = $"Another child(ren) was found with the same GEARS ID as Primary Parent: (link)[child:{children(0).ID}:{children(0).ChildName}]"
                result = False
            End If
            Return result
        End Function

    End Class

    ''' <summary>
    ''' Same as the primary family check but searches with SecondaryGEARSClientID. The link still
    ''' shows the matching family's PrimaryName.
    ''' </summary>
    Public Class ValidateDuplicateFamilySecondaryGEARID
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckGEARID(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckGEARID(ByRef family As Family) As Boolean
            Dim result = True
            Dim families = familyRepository.FindDuplicateGEARID(family.SecondaryGEARSClientID, family.ID)
            If families.Count > 0 Then
                Message = $"Another family was found with the same GEARS ID as Secondary Parent: (link)[family:{families(0).ID}:{families(0).PrimaryName}]"
                result = False
            End If
            Return result
        End Function

    End Class

    ''' <summary>
    ''' Makes the same FindDuplicateChildGEARID(family) call as the primary child check; only the
    ''' wording of the failure message names the secondary parent.
    ''' </summary>
    Public Class ValidateDuplicateChildrenSecondaryGEARID
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckGEARID(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckGEARID(ByRef family As Family) As Boolean
            Dim result = True
            Dim children = familyRepository.FindDuplicateChildGEARID(family)
            If children.Count > 0 Then
                Message = $"Another child(ren) was found with the same GEARS ID as Secondary Parent: (link)[child:{children(0).ID}:{children(0).ChildName}]"
                result = False
            End If
            Return result
        End Function

    End Class

    ''' <summary>
    ''' Fails when another family is returned for the primary email address, with this family's ID
    ''' passed alongside. Format is left to ValidateEmail.
    ''' </summary>
    Public Class ValidateDuplicatePrimaryEmail
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckEmailAddress(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckEmailAddress(ByRef family As Family) As Boolean
            Dim result = True
            Dim families = familyRepository.FindDuplicateEmailAddresses(family.PrimaryEmailAddress, family.ID)
            If families.Count > 0 Then
                Message = $"Another family was found with the same E-mail as Primary Parent: (link)[family:{families(0).ID}:{families(0).PrimaryName}]"
                result = False
            End If
            Return result
        End Function

    End Class

    ''' <summary>
    ''' Mirror of the primary email rule, searching with SecondaryEmailAddress. The link shows the
    ''' matching family's PrimaryName.
    ''' </summary>
    Public Class ValidateDuplicateSecondaryEmail
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckEmailAddress(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckEmailAddress(ByRef family As Family) As Boolean
            Dim result = True
            Dim families = familyRepository.FindDuplicateEmailAddresses(family.SecondaryEmailAddress, family.ID)
            If families.Count > 0 Then
                Message = $"Another family was found with the same E-mail as Secondary Parent: (link)[family:{families(0).ID}:{families(0).PrimaryName}]"
                result = False
            End If
            Return result
        End Function

    End Class

    ''' <summary>
    ''' Compares the family's own two SSNs without touching either repository. The repository fields
    ''' are set or declared but not read by CheckSSN.
    ''' </summary>
    Public Class ValidatePrimaryAgainstSecondarySSN
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository
        Private childRepository As ChildRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            ' This rule and its secondary mirror are the only clash rules created with
            ' ValidationScope.Client. Every repository-backed rule here uses
            ' ValidationScope.Server.
            MyBase.New(_field, _errorMessage, ValidationScope.Client)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckSSN(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckSSN(ByRef family As Family) As Boolean
            Dim result As Boolean
            ' An empty or Nothing PrimarySSN always passes, so two blank SSNs are not a clash.
            ' With PrimarySSN 111 and SecondarySSN 111 the rule fails; with 111 and an empty
            ' secondary it passes because the strings differ.
            If Not String.IsNullOrEmpty(family.PrimarySSN) AndAlso family.PrimarySSN = family.SecondarySSN Then
                result = False
            Else
                result = True
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Mirror of the rule above, guarded on SecondarySSN instead of PrimarySSN.
    ''' </summary>
    Public Class ValidateSecondaryAgainstPrimarySSN
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository
        Private childRepository As ChildRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Client)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckSSN(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckSSN(ByRef family As Family) As Boolean
            Dim result As Boolean
            ' With both SSNs set and equal, this rule and the primary rule fail together. If the
            ' secondary SSN is empty, this rule passes whatever the primary holds.
            If Not String.IsNullOrEmpty(family.SecondarySSN) AndAlso family.PrimarySSN = family.SecondarySSN Then
                result = False
            Else
                result = True
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Searches the primary SSNs of other families for this family's primary SSN.
    ''' </summary>
    Public Class ValidatePrimarySSNAgainstPrimaries
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository
        Private childRepository As ChildRepository

        'Make sure the primary SSN matches against all fields
        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
            Me.childRepository = childRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckSSN(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckSSN(ByRef family As Family) As Boolean
            Dim result As Boolean
            ' family.ID is passed with the SSN to the lookup. On a hit, the message names the
            ' first family returned by its PrimaryName.
            Dim families = familyRepository.FindByPrimarySSN(family.PrimarySSN, family.ID)
            If families.Count > 0 Then
                Message = $"Another primary or secondary parent with the same SSN: (link)[family:{families(0).ID}:{families(0).PrimaryName}]"
                result = False
            Else
                result = True
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Searches the secondary SSNs of families for this family's primary SSN.
    ''' </summary>
    Public Class ValidatePrimarySSNAgainstSecondaries
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository

        'Make sure the primary SSN matches against all fields
        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckSSN(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckSSN(ByRef family As Family) As Boolean
            Dim result As Boolean
            Dim families = familyRepository.FindBySecondarySSN(family.PrimarySSN, family.ID)
            If families.Count > 0 Then
                ' The link uses SecondaryName because the clash is with the other family's
                ' secondary parent.
                Message = $"Another primary or secondary parent with the same SSN: (link)[family:{families(0).ID}:{families(0).SecondaryName}]"
                result = False
            Else
                result = True
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' The repository is queried with the primary SSN; any child returned fails the rule.
    ''' </summary>
    Public Class ValidatePrimarySSNAgainstChildren
        Inherits ModelValidation.ValidationBase
        Private childRepository As ChildRepository

        'Make sure the primary SSN doesn't match against children (returns violation on match)
        Sub New(_field As String, _errorMessage As String, ByRef childRepository As ChildRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.childRepository = childRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckSSN(family)
            dataObject = family
            Return IsValid
        End Function

        Public Function CheckSSN(ByRef family As Family) As Boolean
            Dim result As Boolean
            ' Passes 0 as the second argument, where the family lookups pass family.ID.
            Dim children = childRepository.FindBySSN(family.PrimarySSN, 0)
            If children.Count > 0 Then
                Message = $"A child was found in the system with the same Primary SSN: (link)[child:{children(0).ID}:{children(0).ChildName}]"
                result = False
            Else
                result = True
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Searches the primary SSNs of families for this family's secondary SSN.
    ''' </summary>
    Public Class ValidateSecondarySSNAgainstPrimaries
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository
        Private childRepository As ChildRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
            Me.childRepository = childRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckSSN(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckSSN(ByRef family As Family) As Boolean
            Dim result As Boolean
            ' This is the cross-parent counterpart of ValidatePrimarySSNAgainstSecondaries:
            ' together they cover a parent's SSN appearing in the other role on any family the
            ' repository returns.
            Dim families = familyRepository.FindByPrimarySSN(family.SecondarySSN, family.ID)
            If families.Count > 0 Then
                Message = $"A primary parent was found with the same Secondary SSN: (link)[family:{families(0).ID}:{families(0).PrimaryName}]"
                result = False
            Else
                result = True
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Searches the secondary SSNs of families for this family's secondary SSN, passing family.ID
    ''' with it.
    ''' </summary>
    Public Class ValidateSecondarySSNAgainstSecondaries
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository

        'Make sure the Secondary SSN matches against all fields
        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckSSN(family)
            dataObject = family 'I can't figure out why I have to do this, but the call to CheckSSN doesn't seem to pass the Family as ByRef.
            Return IsValid
        End Function

        Public Function CheckSSN(ByRef family As Family) As Boolean
            Dim result As Boolean
            Dim families = familyRepository.FindBySecondarySSN(family.SecondarySSN, family.ID)
            If families.Count > 0 Then
                ' The link names the matching family's SecondaryName, the parent whose SSN
                ' clashed.
                Message = $"Another secondary parent was found with the same Secondary SSN: (link)[family:{families(0).ID}:{families(0).SecondaryName}]"
                result = False
            Else
                result = True
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Same as the primary children check, but looks up SecondarySSN in the child repository.
    ''' </summary>
    Public Class ValidateSecondarySSNAgainstChildren
        Inherits ModelValidation.ValidationBase
        Private childRepository As ChildRepository

        Sub New(_field As String, _errorMessage As String, ByRef childRepository As ChildRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.childRepository = childRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim family = CType(dataObject, Family)
            IsValid = CheckSSN(family)
            dataObject = family
            Return IsValid
        End Function

        Public Function CheckSSN(ByRef family As Family) As Boolean
            Dim result As Boolean
            ' As in the primary version, 0 is passed instead of the family's ID.
            Dim children = childRepository.FindBySSN(family.SecondarySSN, 0)
            If children.Count > 0 Then
                Message = $"A child was found in the system with the same Secondary SSN: (link)[child:{children(0).ID}:{children(0).ChildName}]"
                result = False
            Else
                result = True
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Generic over its field. Each parent DOB gets its own instance, built with that field name
    ''' and message.
    ''' </summary>
    Public Class ValidateFutureDate
        Inherits ModelValidation.ValidationBase
        Private familyRepository As FamilyRepository

        Sub New(_field As String, _errorMessage As String, ByRef familyRepository As FamilyRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.familyRepository = familyRepository
            ' Message is assigned the constructor's message directly as well as being handed to
            ' the base constructor.
            Me.Message = _errorMessage
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' dataObject is passed straight through without a cast to Family, so this rule reads
            ' its field through GetValue on whatever object it is given.
            IsValid = CheckDates(dataObject)
            Return IsValid
        End Function

        Public Function CheckDates(ByRef record As Object) As Boolean
            Dim result = True
            ' GetValue reads the value of the property named by Field, which was set in the
            ' constructor.
            Dim dateString As String = GetValue(record, Field)
            ' A Nothing value passes. Any other string is read in the current culture; text that
            ' cannot be read as a date passes here and is left to ValidateDate.
            ' Date.Today has no time part, so a birth date of today passes and tomorrow fails.
            Dim parsedDate As Date
            ' The AndAlso chain short-circuits. TryParse runs only for text that is not Nothing,
            ' and the comparison runs only after a successful parse, so the default value of
            ' parsedDate is never compared.
            If (dateString IsNot Nothing AndAlso Date.TryParse(dateString, parsedDate) AndAlso parsedDate > Date.Today) Then
                result = False
            End If
            Return result
        End Function
    End Class
End Class
