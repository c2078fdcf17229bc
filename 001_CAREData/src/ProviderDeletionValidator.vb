''' <summary>
''' Decides whether a provider may be deleted by asking the repository whether dependent data still
''' refers to it. The constructor registers one server-scope rule, ValidateLinkedRecords. That rule
''' walks a fixed sequence of repository checks and stops at the first one that finds linked data,
''' setting a user-facing message for that case. Validate runs the rule list, copies a failing
''' rule's message into the public Message field and returns false. Message stays empty while
''' deletion is allowed.
''' </summary>
Public Class ProviderDeletionValidator

  Inherits ModelValidation.ValidatorBase
  Implements ModelValidation.ICustomEntityValidator(Of Provider)

  ''' <summary>
  ''' Cleared only in the constructor, so after a failed call it keeps that text until another
  ''' failure replaces it; read it only when Validate returned False. If several rules failed, the
  ''' last one's text wins.
  ''' </summary>
  Public Message As String

  Private repository As ProviderRepository
  Private recordToValidate As Provider

  Public Sub New(ByRef repository As ProviderRepository)

    IsValid = True
    Message = ""

    Validations = New List(Of ModelValidation.ValidationBase)

    Me.repository = repository

    ' The rule finds linked data through the record's ID property, not by reading the named field.
    Validations.Add(New ValidateLinkedRecords("ProviderID", Me.repository))

  End Sub

  Public Function Validate(ByRef recordToValidate As Provider) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Provider).Validate
    IsValid = True

    Me.recordToValidate = recordToValidate

    For Each v In Validations
      If Not CType(v, ModelValidation.ValidationBase).Validate(Me.recordToValidate) Then
        Message = v.Message
        IsValid = False
      End If
    Next

    Return IsValid

  End Function

  ''' <summary>
  ''' A server-scope rule that holds the repository. Each Check method returns True when the
  ''' repository reports rows tied to the provider's ID, meaning deletion must be blocked.
  ''' </summary>
  Public Class ValidateLinkedRecords
    Inherits ModelValidation.ValidationBase

    Private repository As ProviderRepository

    Public Sub New(_field As String, ByRef repository As ProviderRepository)

      ' The error message is left empty because Validate picks a specific message for each
      ' blocking case.
      MyBase.New(_field, "", ModelValidation.ValidationScope.Server)

      Me.repository = repository

    End Sub

    ''' <summary>
    ''' dataObject must be a Provider; it is converted implicitly when passed to the Check methods,
    ''' so another type fails at run time. Checks run in this order: attendance, enrolled schedules,
    ''' payments, archived payments, family fees, archived family fees, active schedules. For
    ''' example, a provider with no attendance but an assigned schedule gets the schedule message,
    ''' and the payment and fee queries are never made.
    ''' </summary>
    Public Overrides Function Validate(ByRef Optional dataObject As Object = Nothing) As Boolean

      Dim result As Boolean

      If CheckAttendanceHistoryItems(dataObject) Then
        Message = "This provider has attendance records in the system. The provider cannot be deleted."
        result = False
      Else
        If CheckChildrenEnrolled(dataObject) Then
          Message = "One or more schedules are assigned to this provider. The provider cannot be deleted."
          result = False
        Else
          If CheckProviderPaymentHistoryItems(dataObject) Then
            Message = "This provider has payments in the system. The provider cannot be deleted."
            result = False
          Else
            If CheckProviderPaymentHistoryArchiveItems(dataObject) Then
              Message = "This provider has archived payments in the system. The provider cannot be deleted."
              result = False
            Else
              If CheckFamilyFeeHistoryItems(dataObject) Then
                Message = "This provider has family fees in the system. The provider cannot be deleted."
                result = False
              Else
                If CheckFamilyFeeHistoryArchivedItems(dataObject) Then
                  Message = "This provider has archived family fees in the system. The provider cannot be deleted."
                  result = False
                Else
                  ' The schedules and family fees are dependent on each other.
                  ' When they are removed, the schedules rely on finding family fees with no EndDate or an EndDate of >= today.
                  ' If those checks erroneously succeed, then the entire child enrollment in the provider's schedule
                  ' is removed. For this reason, a check for active schedules is necessary.
                  ' See #1295 for details.
                  If CheckActiveSchedules(dataObject) Then
                    Message = "This provider cannot be deleted because there are one or more children currently enrolled."
                    result = False
                  Else
                    ' Reached only when all seven repository checks found nothing.
                    result = True
                  End If
                End If
              End If
            End If
          End If
        End If
      End If

      Return result

    End Function

    Public Function CheckActiveSchedules(ByRef Provider As Provider) As Boolean

      ' Only the ID is passed on, so a Provider of Nothing throws here rather than in the
      ' repository.
      Return Me.repository.HasChildrenWithActiveSchedules(Provider.ID)

    End Function

    Public Function CheckAttendanceHistoryItems(ByRef Provider As Provider) As Boolean
      Return Me.repository.HasAttendanceHistoryItems(Provider.ID)
    End Function

    Public Function CheckChildrenEnrolled(ByRef Provider As Provider) As Boolean
      Return Me.repository.HasChildrenEnrolled(Provider.ID)
    End Function

    Public Function CheckFamilyFeeHistoryItems(ByRef Provider As Provider) As Boolean
      Return Me.repository.HasFamilyFeeHistoryItems(Provider.ID)
    End Function

    Public Function CheckFamilyFeeHistoryArchivedItems(ByRef Provider As Provider) As Boolean
      Return Me.repository.HasFamilyFeeHistoryArchivedItems(Provider.ID)
    End Function

    Public Function CheckProviderPaymentHistoryItems(ByRef Provider As Provider) As Boolean
      Return Me.repository.HasProviderPaymentHistoryItems(Provider.ID)
    End Function

    Public Function CheckProviderPaymentHistoryArchiveItems(ByRef Provider As Provider) As Boolean
      Return Me.repository.HasProviderPaymentHistoryArchiveItems(Provider.ID)
    End Function
  End Class

End Class
