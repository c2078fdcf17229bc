' Collects reminder and warning messages for one family from system options and related
' repositories, reads two system options about certificate start and termination date ordering,
' and defines a validator for a family's CalWorks stage dates. Notifications fills any repository
' field it needs, then runs independent checks and appends their messages in a fixed order. The
' validator builds its rule list once in the constructor and reuses that list on every Validate
' call.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.Entity
Imports System.Xml.Serialization
Imports OfficeOpenXml
Imports System.Data.SqlClient
Imports System.Linq.Expressions
Imports System.Data.Entity.Core.Objects

Partial Public Class FamilyRepository
    Inherits SecureRecordRepository(Of Family)

    Public Function Notifications(ByVal familyId As Integer) As List(Of String)

        ' Each related repository is created only when its field is still Nothing, so an existing
        ' one is reused. The division history repository is the only one created with familyId.
        If FamilyReminderRepository Is Nothing Then FamilyReminderRepository = CAREDataRepository.FamilyReminderRepository(0)
        If FamilyContactRepository Is Nothing Then FamilyContactRepository = CAREDataRepository.FamilyContactRepository(0)
        If FamilyServiceNeedRepository Is Nothing Then FamilyServiceNeedRepository = CAREDataRepository.FamilyServiceNeedRepository(0)
        If FamilyDivisionHistoryRepository Is Nothing Then FamilyDivisionHistoryRepository = CAREDataRepository.FamilyDivisionHistoryRepository(familyId)

        Dim result As New List(Of String)
        ' familyRecord is Nothing when no family has this ID. The record-based checks below are
        ' then skipped, and the other checks still run.
        Dim familyRecord = Entities.Families.Where(Function(e) e.ID = familyId).FirstOrDefault

        ' A nonzero value is the day count shown in the open-invoice message. Zero adds no
        ' message.
        Dim reminderDays = displayOlderOpenInvoicesNotification(familyId)
        Dim emailSetting = EmailOption()
        Dim cellPhoneSetting = CellPhoneOption()
        Dim cellPhone = GetCellPhoneContact(familyId)

        Dim statusRequired = NeedStatusForPrimaryParentOption()
        Dim status = FamilyServiceNeedRepository.PrimaryParentNeedStatus(familyId)
        ' A nonzero option makes the status required, and the message is added only when the
        ' primary parent has no status.
        If statusRequired <> 0 AndAlso status Is Nothing Then
            result.Add("A need status is required for the primary parent.")
        End If

        ' Stays zero when there is no family record or no cert start date, so no reminder-date
        ' message is added in those cases.
        Dim reminderDateLowerThanCertStart As Integer
        If familyRecord IsNot Nothing Then
            If familyRecord.CertStartDate.HasValue AndAlso familyRecord.CertStartDate IsNot Nothing Then
                reminderDateLowerThanCertStart = _
                    FamilyReminderRepository.RequireReminder(familyId, familyRecord.CertStartDate.Value)
            End If

            ' The email reminder needs both a nonzero option and a blank address on the record.
            If emailSetting <> 0 AndAlso familyRecord.PrimaryEmailAddress = "" Then
                result.Add("Reminder: An email address has not been entered for this family.")
            End If
        End If

        If reminderDays <> 0 Then
            result.Add("This Family has one or more open invoices that are older than " & reminderDays.ToString & " days.")
        End If

        If cellPhoneSetting <> 0 AndAlso cellPhone Is Nothing Then
            result.Add("Reminder: A cell phone number has not been entered for this family.")
        End If

        If reminderDateLowerThanCertStart <> 0 Then
            result.Add("The Family Reminder date cannot occur before Family Certificate Start Date.")
        End If

        ' The option value goes through CBool, so a value CBool cannot convert throws here and
        ' ends the whole call.
        If CBool(CAREDataRepository.GetSystemOption("FamilyDivisionHistory")) Then
            Dim divisionHistoryRecords = FamilyDivisionHistoryRepository.List(familyId)
            If divisionHistoryRecords.Count > 0 Then
                result.Add("Division history records exist for this family.")
            End If
        End If

        ' When no message applies, callers get Nothing rather than an empty list, so they must
        ' test for Nothing before using the result.
        If result.Count = 0 Then result = Nothing

        Return result

    End Function

#Region "Cert Start/Term Date Validations"
    ''' <summary>
    ''' Reads the option through a new DatabaseUtilities on the entity connection, passing 0 to
    ''' DefaultIfEmpty as the fallback.
    ''' </summary>
    Public Function TermGreaterThanCertStop() As Integer
        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)

        Return DefaultIfEmpty(databaseUtilities.GetSystemOption("AllowFamilyTermGreaterThanCertStop"), 0)
    End Function

    ''' <summary>
    ''' Same lookup pattern as TermGreaterThanCertStop, for the opposite date ordering.
    ''' </summary>
    Public Function CertStartGreaterThanTerm() As Integer
        Dim databaseUtilities As New DatabaseUtilities(Entities.Connection)

        Return DefaultIfEmpty(databaseUtilities.GetSystemOption("AllowCertStartGreaterThanFamilyTerm"), 0)
    End Function
#End Region

End Class

''' <summary>
''' Checks a Family against a fixed set of date and date-range rules, and reports one pass or fail
''' result.
''' </summary>
Public Class CalWorksValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Family)

    Dim repository As FamilyRepository
    ''' <summary>
    ''' Holds the family from the most recent Validate call. The constructor never assigns it.
    ''' </summary>
    Dim Family As Family

    ''' <summary>
    ''' Builds the rule list in the order the rules later run. IsValid starts True even before any
    ''' validation.
    ''' </summary>
    Public Sub New(ByRef repository As FamilyRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository

        'Validations for stage 1
        Validations.Add(New ValidateDate("Stage1Date", "The stage 1 start date entered is invalid."))
        Validations.Add(New ValidateDate("Stage1Stop", "The stage 1 stop date entered is invalid."))
        Validations.Add(New ValidateDateRange("Stage1Date", "Stage1Stop", "The stage 1 start date cannot occur after the stop date."))

        'Validations for stage 2
        Validations.Add(New ValidateDate("Stage2Date", "The stage 2 start date entered is invalid."))
        Validations.Add(New ValidateDate("Stage2Stop", "The stage 2 stop date entered is invalid."))
        Validations.Add(New ValidateDateRange("Stage2Date", "Stage2Stop", "The stage 2 start date cannot occur after the stop date."))
        ' Cross-stage rules chain the stages: stage 2 must start on or after stage 1 stops, and
        ' stage 3 on or after both stage 1 and stage 2 stop.
        Validations.Add(New ValidateDateRange("Stage1Stop", "Stage2Date", "Stage 2 start date must be on or after Stage 1 stop date"))

        'Validations for stage 3
        Validations.Add(New ValidateDate("Stage3Date", "The stage 3 start date entered is invalid."))
        Validations.Add(New ValidateDate("Stage3Stop", "The stage 3 stop date entered is invalid."))
        Validations.Add(New ValidateDateRange("Stage3Date", "Stage3Stop", "The stage 3 start date cannot occur after the stop date."))
        Validations.Add(New ValidateDateRange("Stage2Stop", "Stage3Date", "Stage 3 start date must be on or after Stage 2 stop date"))
        Validations.Add(New ValidateDateRange("Stage1Stop", "Stage3Date", "Stage 3 start date must be on or after Stage 1 stop date"))

        Validations.Add(New ValidateDate("CashAidTermDate", "The cash aid termination date entered is invalid."))
        Validations.Add(New ValidateDate("IneligibilityDate", "The ineligibility date entered is invalid."))
        Validations.Add(New ValidateDate("DiversionDate", "The diversion date entered is invalid."))
    End Sub

    Public Function Validate(ByRef familyToValidate As Family) As Boolean Implements ICustomEntityValidator(Of Family).Validate
        Family = familyToValidate
        IsValid = True

        ' The loop does not stop at the first failure, so every rule is evaluated on each call.
        For Each validation As ValidationBase In Validations
            If validation.Validate(Family) = False Then
                ' IsValid is set to True at the start of each Validate call, so one failed call
                ' does not affect later calls on the same instance.
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

End Class
