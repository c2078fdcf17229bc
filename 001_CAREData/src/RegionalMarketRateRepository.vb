' Gives a data-access layer for regional market rates. Each read checks view rights first and
' throws a ModelValidationException built from the security error summary when they are missing.
' Reads eager-load the description, provider type, age bracket, care time and rate type for each
' rate. The schedule methods treat all rates that share an effective date, and optionally a
' description, as one schedule to list, delete or copy. RegionalMarketRateValidator is created by
' the repository constructor and applies field-level checks to a single rate.
Imports CAREData.SecurityRepository
Imports CAREData.ModelValidation

Public Class RegionalMarketRateRepository
    Inherits EntityListRepository(Of RegionalMarketRate)

    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupRegionalMarketRateForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ' The validator is built and set as PrimaryValidator before Initialize runs, so the base
        ' class already has it when Initialize is called.
        RegionalMarketRateValidator = New RegionalMarketRateValidator(Me)
        PrimaryValidator = RegionalMarketRateValidator
        EntityGroup = "RegionalMarketRates"
        Initialize()
    End Sub

    Public RegionalMarketRateValidator As RegionalMarketRateValidator

    Public Overrides Function Find(id As Integer) As RegionalMarketRate
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        ' FirstOrDefault returns Nothing when no rate has this ID, so callers must handle a
        ' missing record.
        Return Entities.RegionalMarketRates.Include(
                         "RMRDescription").Include(
                         "ProviderType").Include(
                         "AgeBracket").Include(
                         "CareTime").Include(
                         "RateType").FirstOrDefault(
                      Function(i) i.ID = id)
    End Function

    Public Function ListByEffectiveDate(
      ProviderTypeID As Integer?,
      AgeBracketID As Integer?,
      CareTimeID As Integer?,
      RateTypeID As Integer?,
      Optional id As Integer = 0,
      Optional DescriptionID As Integer = 0,
      Optional EffectiveDate As Date = Nothing) As List(Of RegionalMarketRate)


        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If


        ' The effective-date filter is always applied. When EffectiveDate is omitted it stays at
        ' the default Date value, so only rates stored with that date match.
        Dim RegionalMarketRates = Entities.RegionalMarketRates.Include(
                           "RMRDescription").Include(
                           "ProviderType").Include(
                           "AgeBracket").Include(
                           "CareTime").Include(
                           "RateType").Where(Function(e) e.EffectiveDate = EffectiveDate)

        If DescriptionID > 0 Then
            RegionalMarketRates = RegionalMarketRates.Where(Function(e) e.RMRDescriptionID = DescriptionID)
        End If

        ' ProviderTypeID is skipped only when it is missing or zero, so a negative value still
        ' filters. The other three IDs are skipped when they are missing or not positive.
        If ProviderTypeID.HasValue AndAlso ProviderTypeID <> 0 Then
            RegionalMarketRates = RegionalMarketRates.Where(Function(e) e.ProviderTypeID = ProviderTypeID)
        End If

        If AgeBracketID.HasValue AndAlso AgeBracketID > 0 Then
            RegionalMarketRates = RegionalMarketRates.Where(Function(e) e.AgeBracketID = AgeBracketID)
        End If

        If CareTimeID.HasValue AndAlso CareTimeID > 0 Then
            RegionalMarketRates = RegionalMarketRates.Where(Function(e) e.CareTimeID = CareTimeID)
        End If

        If RateTypeID.HasValue AndAlso RateTypeID > 0 Then
            RegionalMarketRates = RegionalMarketRates.Where(Function(e) e.RateTypeID = RateTypeID)
        End If

        ' Sorting runs in memory after ToList, using the included RMRDescription and ProviderType
        ' names. Every row here has the same effective date, so in practice it orders by
        ' description, provider type name, then the three IDs.
        Return RegionalMarketRates.ToList.OrderBy(Function(n) n.RMRDescription.Name).ThenByDescending(Function(d) d.EffectiveDate).ThenBy(Function(pt) pt.ProviderType.Name).ThenBy(Function(a) a.AgeBracketID).ThenBy(Function(c) c.CareTimeID).ThenBy(Function(r) r.RateTypeID).ToList()

    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of RegionalMarketRate)
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        ' The same six-key order as ListByEffectiveDate is applied inside the query before the
        ' results are materialised.
        Return Entities.RegionalMarketRates.Include(
                   "RMRDescription").Include(
                   "ProviderType").Include(
                   "AgeBracket").Include(
                   "CareTime").Include(
                   "RateType").OrderBy(
                      Function(n) n.RMRDescription.Name).ThenByDescending(
                      Function(d) d.EffectiveDate).ThenBy(
                      Function(pt) pt.ProviderType.Name).ThenBy(
                      Function(a) a.AgeBracketID).ThenBy(
                      Function(c) c.CareTimeID).ThenBy(
                      Function(r) r.RateTypeID).ToList()
    End Function

    Public Function DeleteRMRSchedule(EffectiveDate As Nullable(Of Date), DescriptionID As Nullable(Of Integer)) As Boolean
        ' Rates on the given date are selected. If DescriptionID has no value, every description's
        ' rates for that date are deleted.
        Dim RegionalMarketRates = Entities.RegionalMarketRates.Where(Function(e) e.EffectiveDate = EffectiveDate)
        If DescriptionID.HasValue Then
            ' The value is copied into a plain Integer so the lambda compares against a
            ' non-nullable captured variable.
            Dim SelectedDescriptionID = DescriptionID.Value
            RegionalMarketRates = RegionalMarketRates.Where(Function(e) e.RMRDescriptionID = SelectedDescriptionID)
        End If
        Dim ToBeDeleted = RegionalMarketRates.ToList()
        If ToBeDeleted.Count > 0 Then
            ' SaveChanges runs after each DeleteObject, so every deletion is committed separately.
            ' True is returned even when nothing matched.
            For Each record In ToBeDeleted
                Entities.DeleteObject(record)
                SaveChanges()
            Next
        End If
        Return True
    End Function
    'If user chooses to create a new description, call function to add description record

    Public Function CreateDescription(record As RMRDescription) As RMRDescription

        ' The record is added and saved right away, and the same instance is handed back to the
        ' caller.
        Entities.AddToRMRDescriptions(record)
        SaveChanges()

        Return record
    End Function

    Public Function DescriptionList() As List(Of RMRDescription)

        Return Entities.RMRDescriptions.ToList()

    End Function
    'Call stored procedure to copy all rates for a selected effective date


    Public Function CopyRMRSchedule(SourceDescriptionID As Integer, SourceDate As Date, DestinationDate As Date, DestinationDescriptionID As Integer) As Boolean
        ' The stored function takes both dates first and then both description IDs, which differs
        ' from this method's parameter order. Any nonzero result maps to True, for example 0
        ' returns False.
        Dim RegionalMarketRate = Entities.CopyRegionalMarketRateData(SourceDate, DestinationDate, SourceDescriptionID, DestinationDescriptionID)
        Return RegionalMarketRate <> 0
    End Function


    Public Function GetEffectiveDate(DescriptionID As Integer) As Dictionary(Of String, String)
        ' Dates are listed newest first, and each one becomes both the key and the value as its
        ' CStr text. Dictionary.Add throws if two dates produce the same text.
        Dim RegionalMarketRates = Entities.RMREffectiveDate(DescriptionID).OrderByDescending(Function(e) e.EffectiveDate).ToList()
        Dim newD = New Dictionary(Of String, String)
        For Each record In RegionalMarketRates
            newD.Add(CStr(record.EffectiveDate), CStr(record.EffectiveDate))
        Next
        Return newD
    End Function


End Class

Public Class RegionalMarketRateValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of RegionalMarketRate)

    Private repository As RegionalMarketRateRepository
    Private entityRecord As RegionalMarketRate

    Public Sub New(ByRef repository As RegionalMarketRateRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' Only one rule is registered: the EffectiveDate property must pass ValidateDate.
        Validations.Add(New ModelValidation.Validations.ValidateDate("EffectiveDate", "The effective date entered is invalid."))
    End Sub

    Public Function Validate(ByRef recordToValidate As RegionalMarketRate) As Boolean Implements ICustomEntityValidator(Of RegionalMarketRate).Validate
        ' IsValid is reset on every call. Every rule still runs after a failure, and the method
        ' returns False if any rule failed.
        IsValid = True
        entityRecord = recordToValidate
        For Each valObj In Validations
            If Not valObj.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class
