' Stores and retrieves provider GAIN records with the same rights-checked pattern as the other
' repositories. Find and List each check view rights and throw a ModelValidationException with the
' security error summary when refused. Writes go through the base repository, with
' ProviderGainValidator installed as the primary validator.
Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation

Public Class ProviderGainRepository
    Inherits EntityListRepository(Of ProviderGAIN)

    Public ProviderGainValidator As ProviderGainValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        ' Unlike the document repository, this constructor also builds a CAREDataRepository on the
        ' same context and user.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "Provider_GAINEditForm"
        Me.CannotAddMessage = "You do not have permission to add a new provider status entry record."
        Me.CannotDeleteMessage = "You do not have permission to delete provider status entry records."
        Me.CannotEditMessage = "You do not have permission to edit provider status entry records."
        Me.CannotViewMessage = "You do not have permission to view provider status entry records."
        ProviderGainValidator = New ProviderGainValidator(Me)
        Me.PrimaryValidator = Me.ProviderGainValidator
        Me.EntityGroup = "ProviderGAINs"
        Me.UserProviderID = providerID

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProviderGAIN
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' No related entities are loaded here, and the method returns Nothing when no record
            ' has the ID.
            Return (From e In Entities.ProviderGAINs
                    Where e.ID = id Select e).FirstOrDefault()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    ''' <summary>
    ''' The parameter is matched against the provider ID, so the default of 0 returns only records
    ''' whose provider ID is 0.
    ''' </summary>
    Public Overrides Function List(Optional familyID As Integer = 0) As List(Of ProviderGAIN)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From e In Entities.ProviderGAINs Where e.Provider.ID = familyID Select e).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class

Public Class ProviderGainValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderGAIN)

    Private repository As ProviderGainRepository
    Private entityRecord As ProviderGAIN
    Public Sub New(ByRef repository As ProviderGainRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)

        Me.repository = repository

        ' This is the only check, so a record passes whenever its GAIN number is not empty.
        Me.Validations.Add(New Validations.ValidateNotEmpty("GAINNumber", "You must enter a GAIN number."))
    End Sub

    ''' <summary>
    ''' Runs every check.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ProviderGAIN) As Boolean Implements ICustomEntityValidator(Of ProviderGAIN).Validate
        ' IsValid is reset on each call and every check runs, so the result reflects only this
        ' record.
        IsValid = True
        entityRecord = recordToValidate
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then IsValid = False
        Next
        Return IsValid
    End Function


End Class
