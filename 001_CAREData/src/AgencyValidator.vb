' Holds the two rule sets that AgencyRepository applies to Agency records. AgencyValidator runs
' field-format rules when a record is saved. AgencyDeletionValidator wraps one nested rule,
' ValidateLinkedRecords, which asks the repository whether any Specialist still refers to the
' agency. Each validator keeps its rules in the inherited Validations list, runs all of them on
' every call and reports through IsValid; the deletion validator also exposes the failing rule's
' Message, which Delete throws.
Imports System.Data.Entity
Imports CAREData.ModelValidation
Public Class AgencyValidator
    Inherits ModelValidation.ValidatorBase
    Implements ICustomEntityValidator(Of Agency)

    Private repository As AgencyRepository

    ''' <summary>
    ''' Overwritten by every call to Validate.
    ''' </summary>
    Private entityRecord As Agency

    ''' <summary>
    ''' Registers field rules by property name: phone checks, zip code checks for 5 or 9 digits, and
    ''' numeric checks, including the _ZALDEMEX, _ZENROVEX and _DALLAFEN fields.
    ''' </summary>
    Public Sub New(ByRef repository As AgencyRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        ' Add Validations
        Validations.Add(New ModelValidation.Validations.ValidatePhone("Phone", "You must enter a valid phone number."))
        ' Rules find their fields by these name strings, which the compiler does not check, so
        ' renaming an Agency property means editing the matching string here.
        Validations.Add(New ModelValidation.Validations.ValidatePhone("AppealsContactPhone", "You must enter a valid cell phone number."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("GAINCoordinatorPhone", "You must enter a valid phone number."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("LicContact1Phone", "You must enter a valid cell phone number."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("LicContact2Phone", "You must enter a valid cell phone number."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("FaxNumber", "You must enter a valid fax number."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("AppealsFax", "You must enter a valid fax number."))
        ' AgencyRepository does not strip zip codes, so ValidateZipCode sees them exactly as
        ' entered, dashes included.
        Validations.Add(New ModelValidation.Validations.ValidateZipCode("ZipCode", "You must enter a 5 or 9 digit zipcode."))
        Validations.Add(New ModelValidation.Validations.ValidateZipCode("HearingZipCode", "You must enter a 5 or 9 digit zipcode."))
        Validations.Add(New ModelValidation.Validations.ValidateZipCode("LocalLegalAidZipCode", "You must enter a 5 or 9 digit zipcode."))

        ' Numeric Validations
        Validations.Add(New ModelValidation.Validations.ValidateNumeric("AppealsContactExtension", "The Appeals Contact Extension must be a numeric value."))
        ' The repository also passes extensions through unchanged before these numeric checks.
        Validations.Add(New ModelValidation.Validations.ValidateNumeric("Extension", "The Extension must be a numeric value."))


        ' DepartmentPhone
        Validations.Add(New ModelValidation.Validations.ValidatePhone("DepartmentPhone", "You must enter a valid Department phone number."))


        '=====for ZALDEMEX agency type only
        ' Add Validations
        Validations.Add(New ModelValidation.Validations.ValidateZipCode("HearingZipCode_ZALDEMEX", "You must enter a 5 or 9 digit zipcode."))
        ' AgencyRepository leaves these suffixed phone and fax fields as entered, so ValidatePhone
        ' gets formatted text such as "(555) 123-4567" rather than bare digits.
        Validations.Add(New ModelValidation.Validations.ValidatePhone("AppealsContactPhone_ZALDEMEX", "You must enter a valid phone number."))
        Validations.Add(New ModelValidation.Validations.ValidateNumeric("AppealsContactExtension_ZALDEMEX", "The Extension must be a numeric value."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("AppealsFax_ZALDEMEX", "You must enter a valid fax number."))

        '====for ZENROVEX agency type only
        ' Add Validations
        Validations.Add(New ModelValidation.Validations.ValidateZipCode("HearingZipCode_ZENROVEX", "You must enter a 5 or 9 digit zipcode."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("AppealsContactPhone_ZENROVEX", "You must enter a valid phone number."))
        Validations.Add(New ModelValidation.Validations.ValidateNumeric("AppealsContactExtension_ZENROVEX", "The Extension must be a numeric value."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("AppealsFax_ZENROVEX", "You must enter a valid fax number."))

        '====for DALLAFEN agency type only
        Validations.Add(New ModelValidation.Validations.ValidateZipCode("HearingZipCode_DALLAFEN", "You must enter a 5 or 9 digit zipcode."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("Phone_DALLAFEN", "You must enter a valid phone number."))
        Validations.Add(New ModelValidation.Validations.ValidatePhone("FaxNumber_DALLAFEN", "You must enter a valid fax number."))

    End Sub

    ''' <summary>
    ''' Every registered rule runs on every record, and none is skipped by agency type, so the ZALDEMEX,
    ''' ZENROVEX and DALLAFEN fields are checked for all agencies. The loop does not stop at the first
    ''' failure.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As Agency) As Boolean Implements ICustomEntityValidator(Of Agency).Validate
        ' Reset first: one instance lives as long as its repository, and a failure from an earlier
        ' record would otherwise carry over.
        IsValid = True
        entityRecord = recordToValidate
        For Each validation As ValidationBase In Validations
            ' A failed rule only clears IsValid; its message stays on the rule object and is not
            ' collected here.
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

''' <summary>
''' AgencyRepository.Delete creates a fresh instance on each call, so Message only ever holds
''' results for that one record.
''' </summary>
Public Class AgencyDeletionValidator
    Inherits ModelValidation.ValidatorBase
    Implements ICustomEntityValidator(Of Agency)

    Public Sub New(ByRef repository As AgencyRepository)
        IsValid = True
        Message = ""
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        ' Add Validations
        Validations.Add(New ValidateLinkedRecords("AgencyID", Me.repository))
    End Sub

    Private repository As AgencyRepository

    Private recordToValidate As Agency
    ''' <summary>
    ''' Text of the failing rule, read by AgencyRepository.Delete when Validate returns False.
    ''' </summary>
    Public Message As String

    Public Function Validate(ByRef recordToValidate As Agency) As Boolean Implements ICustomEntityValidator(Of Agency).Validate
        IsValid = True
        Message = ""
        Me.recordToValidate = recordToValidate
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                ' If more than one rule fails, the message of the last one in the list is kept;
                ' with the single rule registered now, it is the linked-Specialist message.
                Message = validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

#Region "Validations"

    ''' <summary>
    ''' Declared with an empty message and server scope; Message is filled in only when a linked
    ''' Specialist is found.
    ''' </summary>
    Public Class ValidateLinkedRecords
        Inherits ModelValidation.ValidationBase

        Public Sub New(_field As String, ByRef repository As AgencyRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Private repository As AgencyRepository

        ''' <summary>
        ''' dataObject is passed as Object to the Agency parameter of CheckAgencys, so a non-Agency
        ''' argument fails on conversion, and the default Nothing fails when record.ID is read.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            If CheckAgencys(dataObject) Then
                Message = "This Agency is assigned to one or more Specialist. The Agency cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Returns True when a link exists, the opposite sense of Validate: True here means the
        ''' agency cannot be deleted.
        ''' </summary>
        Public Function CheckAgencys(ByRef record As Agency) As Boolean
            Dim childrecord = repository.HasSpecialistWithAgency(record.ID)
            Return childrecord
        End Function
    End Class
#End Region


End Class
