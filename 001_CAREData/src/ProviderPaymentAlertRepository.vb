' Provides data access and validation for provider payment alerts. The repository installs its
' validator as PrimaryValidator and reads alerts for one provider, sorted so open-ended alerts
' come first. The date-range query keeps the alerts whose active period overlaps the requested
' window. The validator checks both dates and their order on each entity passed to it.
Imports CAREData.ModelValidation

Public Class ProviderPaymentAlertRepository
    Inherits EntityListRepository(Of ProviderPaymentAlert)
    Public ProviderPaymentAlertValidations As ProviderPaymentAlertValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "ProviderPaymentAlertsForm"
        CannotAddMessage = "You do not have permission to add a new alert record."
        CannotDeleteMessage = "You do not have permission to delete alert records."
        CannotEditMessage = "You do not have permission to edit alert records."
        CannotViewMessage = "You do not have permission to view alert records."


        ProviderPaymentAlertValidations = New ProviderPaymentAlertValidator(Me)
        Me.PrimaryValidator = ProviderPaymentAlertValidations

        EntityGroup = "ProviderPaymentAlerts"
        ' Stores the provider given at construction before Initialize runs.
        Me.UserProviderID = providerID
        Call Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProviderPaymentAlert
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.ProviderPaymentAlerts.Where(Function(e) e.ID = id).Select(Function(e) e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ProviderPaymentAlert)
        ' Sorting on HasValue puts False before True, so alerts with no stop date come first, then
        ' those with no start date. Within each group the latest stop date and then the latest
        ' start date lead: an open-ended alert sorts ahead of one stopping on the 15th, which
        ' sorts ahead of one stopping on the 1st.
        Return Entities.ProviderPaymentAlerts.Where(Function(e) e.ProviderID = id).Select(Function(e) e).OrderBy(Function(e) e.StopDate.HasValue).ThenBy(Function(stav) stav.StartDate.HasValue).ThenByDescending(Function(sto) sto.StopDate).ThenByDescending(Function(e) e.StartDate).ToList()
    End Function

    Public Function ListBydateRange(id As Integer?, startDate As Date?, stopDate As Date?, ShowInactive As Integer?) As List(Of ProviderPaymentAlert)
        ' Keeps an alert when it stops on or after startDate and starts on or before stopDate,
        ' which is an overlap test. A null date on the alert or a null bound acts as unbounded, so
        ' passing two Nothing bounds returns all of the provider's alerts. Results use the same
        ' order as List.
        Return Entities.ProviderPaymentAlerts.Where(Function(e) e.ProviderID = id And (e.StopDate >= startDate Or e.StopDate Is Nothing Or startDate Is Nothing) And (e.StartDate <= stopDate Or e.StartDate Is Nothing Or stopDate Is Nothing)).Select(Function(e) e).OrderBy(Function(e) e.StopDate.HasValue).ThenBy(Function(stav) stav.StartDate.HasValue).ThenByDescending(Function(sto) sto.StopDate).ThenByDescending(Function(e) e.StartDate).ToList()
    End Function


End Class



''' <summary>
''' Holds the date rules for an alert and reports whether an entity passes all of them.
''' </summary>
Public Class ProviderPaymentAlertValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of ProviderPaymentAlert)

    Private repository As ProviderPaymentAlertRepository
    ''' <summary>
    ''' Holds the entity from the most recent Validate call.
    ''' </summary>
    Private ProviderPaymentAlert As ProviderPaymentAlert

    Public Sub New(ByRef repository As ProviderPaymentAlertRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository


        Me.Validations.Add(New Validations.ValidateDate("StartDate", "The start date you entered is invalid."))
        Me.Validations.Add(New Validations.ValidateDate("StopDate", "The stop date you entered is invalid."))
        ' Comparing StopDate against StartDate lets a stop date on the same day as the start date
        ' pass.
        Me.Validations.Add(New Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
    End Sub

    Public Function Validate(ByRef needstatusToValidate As ProviderPaymentAlert) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ProviderPaymentAlert).Validate
        ' IsValid is reset on each call, so a failure from an earlier entity does not carry over.
        IsValid = True
        Me.ProviderPaymentAlert = needstatusToValidate


        ' Every validation runs even after one fails, and the result is False if any of them
        ' fails.
        For Each currentValidation In Me.Validations
            If (currentValidation.Validate(Me.ProviderPaymentAlert) = False) Then
                Me.IsValid = False
            End If

        Next
        Return Me.IsValid
    End Function

End Class
