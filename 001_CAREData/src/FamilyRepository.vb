' Guards the creation, editing and deletion of family records behind the user's rights and a set
' of validators, then saves through the shared entity context. The constructor loads the form's
' rights and, when a division context exists, narrows them with per-user data-restriction checks.
' It also builds the security validators for the sub-forms and the business-rule validators,
' registering them in Validators. Each method that changes data checks in a fixed order: form
' right, division right, family data restriction, custom properties, then a section validator. It
' throws ModelValidationException at the first failure and only then normalizes fields and calls
' SaveChanges.
Imports CAREData.ModelValidation

Imports System.Configuration.ConfigurationManager
Imports System.Web
Imports System.Web.WebPages
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Data.Entity.Core.Objects
Imports System.Text.RegularExpressions
Imports System.Linq.Expressions

Partial Public Class FamilyRepository
    Inherits SecureRecordRepository(Of Family)

    ''' <summary>
    ''' Security validators for the family's sub-forms, each built in the constructor with the
    ''' object rights of the form it names.
    ''' </summary>
    Public ContactInfoSecurityValidations As SecurityValidator
    Public DocumentsSecurityValidations As SecurityValidator
    Public IncomeFeeSecurityValidations As SecurityValidator
    Public ChildSecurityValidations As SecurityValidator
    Public CalWORKsSecurityValidations As SecurityValidator
    ''' <summary>
    ''' Business-rule validators, each constructed with this repository; each is run by the method
    ''' that saves its section.
    ''' </summary>
    Public CaseInformationValidations As CaseInformationValidator
    Public CalWorksValidations As CalWorksValidator
    Public FamilyFeeValidations As FamilyFeeValidator
    Public ParentInfoValidations As ParentInformationValidator
    Public SocialWorkerValidations As SocialWorkerValidator
    Public MELRATIA9600Validations As MELRATIA9600Validator

    Public FamilyReminderRepository As FamilyReminderRepository
    Public FamilyContactRepository As FamilyContactRepository
    Public ChildRepository As ChildRepository
    Public FamilyServiceNeedRepository As FamilyServiceNeedRepository
    Public FamilyDivisionHistoryRepository As FamilyDivisionHistoryRepository

    Public CaseInformationFields As String()
    ''' <summary>
    ''' Number of entries _8501QueueRepository lists for the family; set only when the constructor
    ''' gets a familyID above zero, otherwise stays 0.
    ''' </summary>
    Public FamilyLocked As Integer = 0

    ''' <summary>
    ''' Shared by every instance and compiled lazily on first need, so later instances reuse the
    ''' same compiled query.
    ''' </summary>
    Private Shared _ListFamilyNOAs_Compiled As Func(Of CAREEntities, Integer, IQueryable(Of FamilyNOA))

    ''' <summary>
    ''' The compiled query returns a family's NOAs with Family and FamilyNOAType loaded eagerly,
    ''' newest EffectiveDate first; two NOAs with the same date and IDs 5 and 9 come out as 9 then
    ''' 5.
    ''' </summary>
    Private Sub Compile_ListFamilyNOAs()
        If _ListFamilyNOAs_Compiled Is Nothing Then
            _ListFamilyNOAs_Compiled = CompiledQuery.Compile(Of CAREEntities, Integer, IQueryable(Of FamilyNOA))(
                Function(ctx As CAREEntities, FamilyID As Integer) ctx.FamilyNOAs.Include("Family").Include("FamilyNOAType").Where(Function(fn) fn.FamilyID = FamilyID).OrderByDescending(Function(n) n.EffectiveDate).ThenByDescending(Function(e) e.ID))
        End If
    End Sub

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ' Replaces the base CAREDataRepository with one on the same context before any validator
        ' is built, since every validator below receives it.
        MyBase.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "FamilyForm"
        CannotAddMessage = "You do not have permission to add a new family record."
        CannotDeleteMessage = "You do not have permission to delete family records."
        CannotEditMessage = "You do not have permission to edit family records."
        CannotViewMessage = "You do not have permission to view family records."

        ' Rights must be loaded before the SecurityValidator is built, because the validator is
        ' given this Rights object.
        MyBase.Rights = SecurityRepository.FindObjectRights(ObjectName)
        MyBase.SecurityValidations = New SecurityValidator(CAREDataRepository,
                                                           ObjectName,
                                                           Rights,
                                                           "")

        ' Sets familyDivisionID, which decides below whether the per-user data restrictions apply.
        SetFamilyDivisionID(familyID)
        If familyID > 0 Then
            FamilyLocked = CAREDataRepository._8501QueueRepository().List(familyID).Count
        End If

        Dim canView, canAdd, canEdit, canDelete As Boolean

        ' With no division context the form's object rights are used unchanged; otherwise each
        ' right is ANDed with its restriction check, so a form that grants Edit while the
        ' restriction denies it ends with CanEdit False.
        If familyDivisionID <> 0 Then
            canView = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            canAdd = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            canEdit = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            canDelete = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)
            Rights.CanView = CBool(Rights.CanView) And canView
            Rights.CanAdd = CBool(Rights.CanAdd) And canAdd
            Rights.CanEdit = CBool(Rights.CanEdit) And canEdit
            Rights.CanDelete = CBool(Rights.CanDelete) And canDelete
            ' Tested on the restriction results alone, so denying only Delete still sets this
            ' summary even when View and Edit remain allowed.
            If Not canView Or Not canAdd Or Not canEdit Or Not canDelete Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If

        ' Assigns the narrowed rights back so that later HasAddRights, HasEditRights and
        ' HasDeleteRights calls see the combined values.
        SecurityValidations.SecurityRights = Rights

        ' Custom properties are validated against the FamilyParentInformationForm object, not the
        ' FamilyForm object used for rights.
        CustomPropertiesValidations = New CustomPropertiesValidator(CAREDataRepository, ObjectName, "FamilyParentInformationForm")
        Validators.Add(MyBase.SecurityValidations)
        ' UpdateCalWorksInformation tests its form-level edit right against this validator instead
        ' of the main one.
        CalWORKsSecurityValidations = New SecurityValidator(CAREDataRepository, "Family_subCalWORKsForm", SecurityRepository.FindObjectRights("Family_subCalWORKsForm"), "")
        Validators.Add(CalWORKsSecurityValidations)
        Validators.Add(CustomPropertiesValidations)

        ChildSecurityValidations = New SecurityValidator(CAREDataRepository, "ChildForm", SecurityRepository.FindObjectRights("ChildForm"), "")
        ContactInfoSecurityValidations = New SecurityValidator(CAREDataRepository, "FamilyCommunicationForm", SecurityRepository.FindObjectRights("FamilyCommunicationForm"), "")
        DocumentsSecurityValidations = New SecurityValidator(CAREDataRepository, "FamilyDocumentForm", SecurityRepository.FindObjectRights("FamilyDocumentForm"), "")
        IncomeFeeSecurityValidations = New SecurityValidator(CAREDataRepository, "FamilyIncomeFeeForm", SecurityRepository.FindObjectRights("FamilyIncomeFeeForm"), "")
        Validators.Add(ChildSecurityValidations)
        Validators.Add(ContactInfoSecurityValidations)
        Validators.Add(DocumentsSecurityValidations)
        Validators.Add(IncomeFeeSecurityValidations)

        CalWorksValidations = New CalWorksValidator(Me)
        ' The case-information and parent-information validators both receive the ChildRepository
        ' obtained with argument 0.
        CaseInformationValidations = New CaseInformationValidator(Me, CAREDataRepository.ChildRepository(0))
        FamilyFeeValidations = New FamilyFeeValidator(Me)
        ParentInfoValidations = New ParentInformationValidator(Me, CAREDataRepository.ChildRepository(0))
        SocialWorkerValidations = New SocialWorkerValidator(Me)
        MELRATIA9600Validations = New MELRATIA9600Validator(Me)

        Validators.Add(CaseInformationValidations)
        Validators.Add(CalWorksValidations)
        Validators.Add(FamilyFeeValidations)
        Validators.Add(ParentInfoValidations)
        Validators.Add(SocialWorkerValidations)
        Validators.Add(MELRATIA9600Validations)
    End Sub

    ''' <summary>
    ''' Order: add right, custom properties, parent information, then division and phone setup and
    ''' save; any failure throws before the family is added to the context.
    ''' </summary>
    Public Overrides Function Create(family As Family) As Family

        If MyBase.SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If CustomPropertiesValidations.Validate(family) Then
                If ParentInfoValidations.Validate(family) Then
                    ' Sets the Division navigation to the division named "Main", or Nothing if
                    ' none exists, and DivisionID to the creating user's division.
                    family.Division = Entities.Divisions.Where(Function(r) r.Name = "Main").FirstOrDefault()
                    ' First throws if the current user's row is missing, whereas New falls back to
                    ' division 1 in that case.
                    Dim mainDivisionUser As User = Entities.Users.Where(Function(u) u.ID = UserID).First()
                    family.DivisionID = mainDivisionUser.DivisionID
                    ' Keeps only the digits, so "(555) 123-4567" is stored as "5551234567"; a null
                    ' phone stays Nothing.
                    family.PrimaryHomePhone = If(family.PrimaryHomePhone <> Nothing, Regex.Replace(family.PrimaryHomePhone, "[^0-9]", ""), Nothing)
                    family.SecondaryHomePhone = If(family.SecondaryHomePhone <> Nothing, Regex.Replace(family.SecondaryHomePhone, "[^0-9]", ""), Nothing)
                    Entities.AddToFamilies(family)
                    SaveChanges()
                    Return family
                Else
                    Throw New ModelValidationException("There was a problem trying to add the family.  Please review the errors below:")
                End If
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Runs the stored procedure sinsFamilyDivisionHistory with the family ID and transfer date and
    ''' returns the integer from ExecuteProcedure; no rights check happens here.
    ''' </summary>
    Function CreateDivisionHistory(ByVal familyID As Integer, ByVal transferDate As Date) As Integer
        Dim params As New List(Of SqlParameter)

        params.Add(New SqlParameter("@criFamilyID", familyID))
        params.Add(New SqlParameter("@criTransferDate", transferDate))

        Dim dbu As New DatabaseUtilities(Entities.Connection)
        Return dbu.ExecuteProcedure("sinsFamilyDivisionHistory", params.ToArray)
    End Function

    ''' <summary>
    ''' Order: delete right, division right for the family's DivisionID, the family's data
    ''' restriction, then the deletion validator, each failing with its own message.
    ''' </summary>
    Public Overrides Function Delete(family As Family) As Boolean
        Dim familyDeleteionValidator As New FamilyDeletionValidator(Me)
        ' A new deletion validator is appended to Validators on every call.
        Validators.Add(familyDeleteionValidator)
        If MyBase.SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If MyBase.SecurityValidations.CheckDivisionRights(UserID, family.DivisionID, "Delete") Then
                If MyBase.SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, family.ID) Then
                    If familyDeleteionValidator.Validate(family) Then
                        Dim familyID As Integer = family.ID
                        ' Matches the social-worker row whose ID equals the family ID and removes
                        ' it in the same save as the family.
                        Dim familySocialWorker As FamilySocialWorker = Entities.FamilySocialWorkers.Where(Function(e) e.ID = family.ID).FirstOrDefault
                        If familySocialWorker IsNot Nothing Then
                            Entities.DeleteObject(familySocialWorker)
                        End If
                        Entities.DeleteObject(family)
                        SaveChanges()
                        Return True
                    Else
                        Throw New ModelValidationException(familyDeleteionValidator.Message)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to delete this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete families outside of your division.")
            End If

        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Checks only the form-level edit right; division and data-restriction checks happen in the
    ''' Update methods.
    ''' </summary>
    Public Overrides Function Edit(ByVal id As Integer) As Family
        If MyBase.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns an unsaved Family placed in the current user's division, or division 1 when that
    ''' user is not found.
    ''' </summary>
    Public Overrides Function [New]() As Family
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Dim currentUser As User = Entities.Users.Where(Function(e) e.ID = Me.UserID).FirstOrDefault
            Dim family As New Family
            family.DivisionID = If(currentUser IsNot Nothing, currentUser.DivisionID, 1)
            Return family
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Same check order as UpdateCaseInformation, but the division right is tested against the
    ''' family's current DivisionID.
    ''' </summary>
    Public Overrides Function Update(family As Family) As Family

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, family.DivisionID, "Edit") Then
                If MyBase.SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, family.ID) Then
                    'This is a manual call to validate custom properties.  Because Update ValidAtSave is set to False in the
                    'Custom Properties file, system does not automatically call validate when Save Changes is called.
                    If CustomPropertiesValidations.Validate(family) Then
                        If ParentInfoValidations.Validate(family) Then
                            ' Phones are normalized after validation, so the validators see the
                            ' numbers as entered.
                            family.PrimaryHomePhone = If(family.PrimaryHomePhone <> Nothing, Regex.Replace(family.PrimaryHomePhone, "[^0-9]", ""), Nothing)
                            family.SecondaryHomePhone = If(family.SecondaryHomePhone <> Nothing, Regex.Replace(family.SecondaryHomePhone, "[^0-9]", ""), Nothing)
                            SaveChanges()
                            Return family
                        Else
                            Throw New ModelValidationException("There was a problem trying to update the parent information.  Please review the errors below:")
                        End If
                    Else
                        Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to edit data for this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The form right comes from the CalWORKs sub-form, while the division and data-restriction
    ''' checks still use the main FamilyForm validator; no field normalization is done here.
    ''' </summary>
    Public Function UpdateCalWorksInformation(family As Family) As Family
        If CalWORKsSecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, family.DivisionID, "Edit") Then
                If MyBase.SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, family.ID) Then
                    'This is a manual call to validate custom properties.  Because Update ValidAtSave is set to False in the
                    'Custom Properties file, system does not automatically call validate when Save Changes is called.
                    If CustomPropertiesValidations.Validate(family) Then
                        If CalWorksValidations.Validate(family) Then
                            SaveChanges()
                            Return family
                        Else
                            Throw New ModelValidationException("There was a problem trying to update the case information.  Please review the errors below:")
                        End If
                    Else
                        Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to edit data for this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(CalWORKsSecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The division right is checked against originalDivisionID from the caller rather than
    ''' family.DivisionID, so a family moved to another division is authorized against the division
    ''' it came from.
    ''' </summary>
    Public Function UpdateCaseInformation(family As Family, originalDivisionID As Integer?) As Family
        If MyBase.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, originalDivisionID, "Edit") Then
                If MyBase.SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, family.ID) Then
                    'This is a manual call to validate custom properties.  Because Update ValidAtSave is set to False in the
                    'Custom Properties file, system does not automatically call validate when Save Changes is called.
                    If CustomPropertiesValidations.Validate(family) Then
                        If CaseInformationValidations.Validate(family) Then
                            ' Turns a PaymentPlanDate of Date.MinValue into Nothing so an unset
                            ' date is stored as no value.
                            If family.PaymentPlanDate = Date.MinValue Then family.PaymentPlanDate = Nothing
                            ' Strips non-digits from both zip codes, so "12345-6789" becomes
                            ' "123456789"; null zips are left alone.
                            If family.ZipCode IsNot Nothing Then family.ZipCode = Regex.Replace(family.ZipCode, "[^0-9]", "")
                            If family.MailZipCode IsNot Nothing Then family.MailZipCode = Regex.Replace(family.MailZipCode, "[^0-9]", "")
                            SaveChanges()
                            Return family
                        Else
                            Throw New ModelValidationException("There was a problem trying to update the case information.  Please review the errors below:")
                        End If
                    Else
                        Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to edit data for this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
