' Data access for provider compliance task records, each linking a provider compliance entry to a
' compliance task and holding a completion date. The repository allows reads only with view rights
' from the shared security validator, and loads each task with its ProviderCompliance and
' ComplianceTask navigation data. MarkComplete stamps today's date, saves, then re-reads the
' record. The constructor creates the validator and sets it as the primary validator; it checks
' that CompletionDate holds a valid date.
Imports log4net
Imports System.Web.Configuration
Imports System.Web.Security
Imports System.Linq.Expressions
Imports CAREData.ModelValidation


Public Class ProviderComplianceTaskRepository
    Inherits EntityListRepository(Of ProviderComplianceTask)

    ''' <summary>
    ''' Public so callers can reach the same validator instance the repository uses as
    ''' PrimaryValidator.
    ''' </summary>
    Public ProviderComplianceTaskValidator As ProviderComplianceTaskValidator
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ' Uses the same security object name as ProviderReminderRepository, so both repositories
        ' share one set of form rights.
        ObjectName = "ProviderComplianceForm"
        CannotAddMessage = "You do not have permission to add a new provider compliance task record."
        CannotDeleteMessage = "You do not have permission to delete provider compliance task records."
        CannotEditMessage = "You do not have permission to edit provider compliance task records."
        CannotViewMessage = "You do not have permission to view provider compliance task records."

        ProviderComplianceTaskValidator = New ProviderComplianceTaskValidator(Me)


        PrimaryValidator = ProviderComplianceTaskValidator
        Initialize()
    End Sub
    ''' <summary>
    ''' FirstOrDefault yields Nothing for an unknown ID, so callers such as MarkComplete must cope
    ''' with a missing record.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ProviderComplianceTask
        If (SecurityValidations.HasViewRights(CannotViewMessage, 0)) Then
            Return Entities.ProviderComplianceTasks.Include("ProviderCompliance").Include("ComplianceTask").Where(Function(e) e.ID = id).Select(Function(e) e).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' The argument is a provider compliance ID. The default 0 returns only tasks whose
    ''' ProviderComplianceID is 0, and results come newest CompletionDate first.
    ''' </summary>
    Public Overrides Function List(Optional providerComplianceID As Integer = 0) As List(Of ProviderComplianceTask)
        If (SecurityValidations.HasViewRights(CannotViewMessage, 0)) Then
            Return Entities.ProviderComplianceTasks.Include("ProviderCompliance").Include("ComplianceTask").Where(Function(e) e.ProviderComplianceID = providerComplianceID).OrderByDescending(Function(e) e.CompletionDate).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Every failure is caught and returned as Nothing, so callers cannot tell the causes apart:
    ''' missing view rights, an ID with no task (Find returns Nothing, so setting the date throws),
    ''' a null ID or a failed save.
    ''' </summary>
    Public Function MarkComplete(providerComplianceTaskID As Integer?) As Date?
        Try
            ' Date.Today has no time part, so completing a task twice on one day stores the same
            ' value.
            Me.Find(providerComplianceTaskID).CompletionDate = Date.Today
            Me.SaveChanges()

            ' Re-read after the save so the returned date is the value the context holds after
            ' SaveChanges.
            Return Me.Find(providerComplianceTaskID).CompletionDate

        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Class


Public Class ProviderComplianceTaskValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderComplianceTask)

    Private repository As ProviderComplianceTaskRepository
    Private ProviderStatusEntry As ProviderComplianceTask


    Public Sub New(ByRef repository As ProviderComplianceTaskRepository)
        MyBase.new()
        IsValid = True

        'Set up default validations
        Validations = New List(Of ValidationBase)

        Me.repository = repository

        Validations.Add(New ModelValidation.Validations.ValidateDate("CompletionDate", "A valid effective CompletionDate is invalid."))

    End Sub

    ''' <summary>
    ''' Every validation runs even after one fails, so any single failing check makes the result
    ''' False. IsValid is reset first so an earlier failure does not carry over to this record.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ProviderComplianceTask) As Boolean Implements ICustomEntityValidator(Of ProviderComplianceTask).Validate
        IsValid = True
        ProviderStatusEntry = recordToValidate

        For Each Validation In Validations
            If Not Validation.Validate(ProviderStatusEntry) Then
                IsValid = False
            End If
        Next

        Return IsValid

    End Function

End Class
