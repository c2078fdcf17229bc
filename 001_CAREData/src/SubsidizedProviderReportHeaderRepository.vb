''' <summary>
''' Stores division subsidized-provider report headers in the shared entity context. Like the other
''' header repositories, its constructor resolves rights for "SubsidizedProviderReport" and
''' registers the security, custom-property and header validators, but none of the methods here call
''' the security validator. Create and Update only run the header validator before saving and
''' re-reading through Find. SubsidizedProviderHeaderValidator adds no rules in its constructor, so
''' as built it passes every record.
''' </summary>
Public Class SubsidizedProviderReportHeaderRepository
    Inherits SecureRecordRepository(Of SubsidizedProviderReportHeader)

    Private SubsidizedProviderHeaderValidations As SubsidizedProviderHeaderValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SubsidizedProviderReport"
        CannotAddMessage = "You do not have permission to add report header information."
        CannotDeleteMessage = "You do not have permission to delete report header information."
        CannotEditMessage = "You do not have permission to edit report header information."
        CannotViewMessage = "You do not have permission to view report header information."
        ' Rights are still resolved and handed to the SecurityValidator. They reach the other
        ' validators only through the registered Validators list.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        SubsidizedProviderHeaderValidations = New SubsidizedProviderHeaderValidator(Me)
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
        Validators.Add(SubsidizedProviderHeaderValidations)
    End Sub

    Public Overrides Function Create([record] As SubsidizedProviderReportHeader) As SubsidizedProviderReportHeader
        ' As this validator is constructed its rule list is empty, so this check passes and Create
        ' goes straight to adding and saving.
        If SubsidizedProviderHeaderValidations.Validate([record]) Then
            Entities.SubsidizedProviderReportHeaders.AddObject([record])
            SaveChanges()
            ' The new row is read back by DivisionID; Find returns the first match or Nothing.
            Return Find([record].DivisionID)
        Else
            Throw New ModelValidation.ModelValidationException("There was a problem trying to add the family.  Please review the errors below:")
        End If
    End Function

    Public Overrides Function Delete([record] As SubsidizedProviderReportHeader) As Boolean
        ' The record must be attached to this context for DeleteObject; the method returns True
        ' once SaveChanges completes.
        Entities.DeleteObject([record])
        SaveChanges()
        Return True
    End Function

    Public Overrides Function Edit(id As Integer) As SubsidizedProviderReportHeader
        ' Here Edit is the same as Find: a lookup by DivisionID with no extra step.
        Return Find(id)
    End Function

    Public Overrides Function [New]() As SubsidizedProviderReportHeader
        Return New SubsidizedProviderReportHeader
    End Function


    Public Overloads Function [New](ByVal divisionID As Integer) As SubsidizedProviderReportHeader
        ' The header is returned unsaved with only DivisionID set; it is persisted through Create.
        Return New SubsidizedProviderReportHeader() With {
              .DivisionID = divisionID
          }
    End Function

    Public Overrides Function Update([record] As SubsidizedProviderReportHeader) As SubsidizedProviderReportHeader
        If SubsidizedProviderHeaderValidations.Validate([record]) Then
            ' The context's tracked changes are saved, so the record must be one loaded through
            ' this context for its edits to be written.
            SaveChanges()
            Return Find([record].DivisionID)
        Else
            Throw New ModelValidation.ModelValidationException("There was a problem trying to add the family.  Please review the errors below:")
        End If
    End Function

    Public Overrides Function Find(id As Integer) As SubsidizedProviderReportHeader
        ' Returns the first header whose DivisionID equals id, or Nothing if there is none.
        Return Entities.SubsidizedProviderReportHeaders.Where(Function(c) c.DivisionID = id).FirstOrDefault
    End Function

End Class

''' <summary>
''' Wraps a list of property validations for a subsidized-provider header and combines them into one
''' Boolean.
''' </summary>
Public Class SubsidizedProviderHeaderValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of SubsidizedProviderReportHeader)

    Private repository As SubsidizedProviderReportHeaderRepository
    Private entityRecord As SubsidizedProviderReportHeader

    Public Sub New(ByRef repository As SubsidizedProviderReportHeaderRepository)

        MyBase.New()
        IsValid = True
        ' No rule is added to this list, so unless rules are added elsewhere, Validate's loop runs
        ' zero times.
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

    End Sub

    Public Function Validate(ByRef eligibilityToValidate As SubsidizedProviderReportHeader) As Boolean Implements ModelValidation.ICustomEntityValidator(Of SubsidizedProviderReportHeader).Validate
        ' IsValid starts as True on each call, so with an empty list Validate returns True.
        IsValid = True
        entityRecord = eligibilityToValidate
        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class
