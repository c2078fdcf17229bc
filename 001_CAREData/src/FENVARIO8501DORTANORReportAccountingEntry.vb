' Maps one accounting report row to Entity Framework as an EntityObject whose identity is a fiscal
' year, division and program group, and whose other columns are optional amounts, contract number
' strings and free-text labels, most amounts kept as a Prior and Current pair. Every setter takes
' the same path: report the change as starting, store the value through
' StructuralObject.SetValidValue, then report it as finished, so an attached context can record
' the original value and mark the row modified. Only the three key setters skip the work when the
' new value equals the old. No member computes, totals or cross-checks anything, so each value
' stays exactly as a caller assigned it. The shared factory fills only the key, and adding the row
' to a context is left to callers.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' One report row as an Entity Framework EntityObject. Its identity is the composite key of
''' FiscalYear, DivisionID and ProgramGroupID. A context tracks at most one instance per key, so
''' attaching a second instance with the same three values fails.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FENVARIO8501DORTANORReportAccountingEntry")>
<DataContractAttribute(IsReference:=True)>
Public Class FENVARIO8501DORTANORReportAccountingEntry
    Inherits EntityObject

    ''' <summary>
    ''' Key part. It holds Date.MinValue until set. Date equality compares the full value including
    ''' time of day, so two fiscal years that differ only in time are different keys here.
    ''' </summary>
    Private _FiscalYear As Date
    ''' <summary>
    ''' Key part. It holds 0 until set, and no range check is made on it anywhere in this class.
    ''' </summary>
    Private _DivisionID As Integer
    ''' <summary>
    ''' Amount fields are Nullable(Of Decimal), so Nothing means no amount was entered and stays
    ''' distinct from zero. VB arithmetic with Nothing yields Nothing: 100D + Nothing is Nothing,
    ''' not 100. Any sum over these fields must handle Nothing explicitly.
    ''' </summary>
    Private _SectionIIIChildNutritionProgramsPrior As Nullable(Of Decimal)
    ''' <summary>
    ''' Defaults to Nothing, so a row made by the factory reports HasValue False here until a caller
    ''' assigns an amount, and reading .Value before then throws InvalidOperationException rather
    ''' than returning zero.
    ''' </summary>
    Private _SectionIIIChildNutritionProgramsCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Reading this pair with GetValueOrDefault turns Nothing into 0D: Prior Nothing and Current
    ''' 250D then give a difference of 250D, while subtracting the two Nullable values directly
    ''' gives Nothing.
    ''' </summary>
    Private _SectionIIICountyMaintenanceOfEffortPrior As Nullable(Of Decimal)
    Private _SectionIIICountyMaintenanceOfEffortCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Free-text label for the restricted "other" income amounts below. It is Nothing until set and
    ''' no check here ties it to those amounts.
    ''' </summary>
    Private _SectionIIIRestrictedIncomeOtherDescription As String
    ''' <summary>
    ''' The restricted other amounts are two separate columns; setting Prior to 75D leaves Current
    ''' at whatever it held before, including Nothing, and no member copies one into the other.
    ''' </summary>
    Private _SectionIIIRestrictedIncomeOtherPrior As Nullable(Of Decimal)
    Private _SectionIIIRestrictedIncomeOtherCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Contract numbers are strings, so leading zeros and letters are kept as entered and no
    ''' numeric format is enforced.
    ''' </summary>
    Private _SectionIIITransferFromReserveContractNumber1 As String
    ''' <summary>
    ''' A contract slot can hold Nothing, an empty string or any text. VB's = operator treats
    ''' Nothing and "" as equal while String.Equals does not, so the two checks can disagree on an
    ''' unset slot.
    ''' </summary>
    Private _SectionIIITransferFromReserveContractNumber2 As String
    ''' <summary>
    ''' The reserve transfer is split into a general pair and a professional development pair, each
    ''' with its own Prior and Current column. No member adds them, so any combined transfer figure
    ''' has to be built by a caller that handles Nothing.
    ''' </summary>
    Private _SectionIIITransferFromReserveGeneralPrior As Nullable(Of Decimal)
    Private _SectionIIITransferFromReserveGeneralCurrent As Nullable(Of Decimal)
    Private _SectionIIITransferFromReserveProfessionalDevelopmentPrior As Nullable(Of Decimal)
    Private _SectionIIITransferFromReserveProfessionalDevelopmentCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Certified-children fees have their own two contract slots, stored apart from the reserve
    ''' transfer slots; a contract number entered for one line is not copied into the other line.
    ''' </summary>
    Private _SectionIIIFamilyFeesForCertifiedChildrenContractNumber1 As String
    Private _SectionIIIFamilyFeesForCertifiedChildrenContractNumber2 As String
    ''' <summary>
    ''' An entered fee of 0D is distinct from Nothing: If fee = 0 is True for 0D, but for an unset
    ''' field the comparison yields Nothing, which an If treats as False.
    ''' </summary>
    Private _SectionIIIFamilyFeesForCertifiedChildrenPrior As Nullable(Of Decimal)
    Private _SectionIIIFamilyFeesForCertifiedChildrenCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Interest earned has a single contract number slot, so only one contract can be recorded for
    ''' this line, unlike the two slots of the reserve transfer and certified-children fees.
    ''' </summary>
    Private _SectionIIIInterestEarnedOnChildDevContractNumber As String
    Private _SectionIIIInterestEarnedOnChildDevPrior As Nullable(Of Decimal)
    Private _SectionIIIInterestEarnedOnChildDevCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Apportionment payments also have one contract number string, stored as given with no format,
    ''' length or uniqueness rule in this class.
    ''' </summary>
    Private _SectionIIIApportionmentPaymentsContractNumber As String
    Private _SectionIIIApportionmentPaymentsPrior As Nullable(Of Decimal)
    Private _SectionIIIApportionmentPaymentsCurrent As Nullable(Of Decimal)
    Private _SectionIIIFamilyFeesForNoncertifiedChildrenPrior As Nullable(Of Decimal)
    Private _SectionIIIFamilyFeesForNoncertifiedChildrenCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Head Start amounts use the plain Prior and Current layout with no contract number and no
    ''' description field.
    ''' </summary>
    Private _SectionIIIHeadStartPrior As Nullable(Of Decimal)
    Private _SectionIIIHeadStartCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Label for the unrestricted other amounts, kept in its own column apart from the restricted
    ''' other label so the two lines can carry different text.
    ''' </summary>
    Private _SectionIIIUnrestrictedIncomeOtherDescription As String
    Private _SectionIIIUnrestrictedIncomeOtherPrior As Nullable(Of Decimal)
    Private _SectionIIIUnrestrictedIncomeOtherCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Section IV fields begin here. Each defaults to Nothing, and no setter fills any of them from
    ''' the Section III income fields.
    ''' </summary>
    Private _SectionIVDirectPaymentsToProvidersPrior As Nullable(Of Decimal)
    Private _SectionIVDirectPaymentsToProvidersCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Certificated and classified salaries are separate pairs. A caller combining them must handle
    ''' Nothing: 40000D + Nothing is Nothing, while GetValueOrDefault on both gives 40000D.
    ''' </summary>
    Private _SectionIVCertificatedSalariesPrior As Nullable(Of Decimal)
    Private _SectionIVCertificatedSalariesCurrent As Nullable(Of Decimal)
    Private _SectionIVClassifiedSalariesPrior As Nullable(Of Decimal)
    Private _SectionIVClassifiedSalariesCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Benefits are stored on their own; no rate or share of the salary amounts is applied to them
    ''' in this class.
    ''' </summary>
    Private _SectionIVEmployeeBenefitsPrior As Nullable(Of Decimal)
    Private _SectionIVEmployeeBenefitsCurrent As Nullable(Of Decimal)
    Private _SectionIVBooksAndSuppliesPrior As Nullable(Of Decimal)
    Private _SectionIVBooksAndSuppliesCurrent As Nullable(Of Decimal)
    Private _SectionIVServicesAndOtherOperatingExpensesPrior As Nullable(Of Decimal)
    Private _SectionIVServicesAndOtherOperatingExpensesCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Section IV capital outlay is spread over this pair and the new equipment and equipment
    ''' replacement pairs that follow, each set independently of the others.
    ''' </summary>
    Private _SectionIVOtherApprovedCapitalOutlayPrior As Nullable(Of Decimal)
    Private _SectionIVOtherApprovedCapitalOutlayCurrent As Nullable(Of Decimal)
    Private _SectionIVNewEquipmentPrior As Nullable(Of Decimal)
    Private _SectionIVNewEquipmentCurrent As Nullable(Of Decimal)
    Private _SectionIVEquipmentReplacementPrior As Nullable(Of Decimal)
    Private _SectionIVEquipmentReplacementCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' A plain stored amount; no schedule, useful life or rate in this class computes depreciation
    ''' or a use allowance.
    ''' </summary>
    Private _SectionIVDepreciationOrUseAllowancePrior As Nullable(Of Decimal)
    Private _SectionIVDepreciationOrUseAllowanceCurrent As Nullable(Of Decimal)
    Private _SectionIVStartUpExpensesPrior As Nullable(Of Decimal)
    Private _SectionIVStartUpExpensesCurrent As Nullable(Of Decimal)
    Private _SectionIVBudgetImpasseCreditPrior As Nullable(Of Decimal)
    Private _SectionIVBudgetImpasseCreditCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' A stored percentage. Nothing in this class derives the indirect cost amounts from it or
    ''' checks that they agree with it.
    ''' </summary>
    Private _SectionIVIndirectCostsPercentage As Nullable(Of Decimal)
    ''' <summary>
    ''' Stored beside the percentage, so a row can hold a percentage of 8D together with indirect
    ''' cost amounts of Nothing, and both stay as set.
    ''' </summary>
    Private _SectionIVIndirectCostsPrior As Nullable(Of Decimal)
    Private _SectionIVIndirectCostsCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Totals are stored columns, not computed here. Changing a line item leaves the matching total
    ''' unchanged until a caller sets it.
    ''' </summary>
    Private _SectionIVTotalAdministrativeCostPrior As Nullable(Of Decimal)
    Private _SectionIVTotalAdministrativeCostCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Section V starts here. Enhancement funding has a Prior and Current pair but no description
    ''' and no contract number.
    ''' </summary>
    Private _SectionVEnhancementFundingPrior As Nullable(Of Decimal)
    Private _SectionVEnhancementFundingCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Describes only the first Section V other line; the second other line has its own description
    ''' field further down.
    ''' </summary>
    Private _SectionVOtherDescription As String
    Private _SectionVOtherPrior As Nullable(Of Decimal)
    Private _SectionVOtherCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Section IV and Section VI each have their own salary, benefit, depreciation and indirect
    ''' cost columns. A value set in one section is not carried into the other.
    ''' </summary>
    Private _SectionVICertificatedSalariesPrior As Nullable(Of Decimal)
    Private _SectionVICertificatedSalariesCurrent As Nullable(Of Decimal)
    Private _SectionVIClassifiedSalariesPrior As Nullable(Of Decimal)
    Private _SectionVIClassifiedSalariesCurrent As Nullable(Of Decimal)
    Private _SectionVIEmployeeBenefitsPrior As Nullable(Of Decimal)
    Private _SectionVIEmployeeBenefitsCurrent As Nullable(Of Decimal)
    Private _SectionVIBooksAndSuppliesPrior As Nullable(Of Decimal)
    Private _SectionVIBooksAndSuppliesCurrent As Nullable(Of Decimal)
    Private _SectionVIServicesAndOtherOperatingExpensesPrior As Nullable(Of Decimal)
    Private _SectionVIServicesAndOtherOperatingExpensesCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Section VI has one equipment capital outlay pair, where Section IV splits equipment across
    ''' three pairs.
    ''' </summary>
    Private _SectionVIEquipmentCapitalOutlayPrior As Nullable(Of Decimal)
    Private _SectionVIEquipmentCapitalOutlayCurrent As Nullable(Of Decimal)
    Private _SectionVIDepreciationOrUseAllowancePrior As Nullable(Of Decimal)
    Private _SectionVIDepreciationOrUseAllowanceCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Section VI has no percentage field of its own; the only stored indirect cost percentage is
    ''' the Section IV one.
    ''' </summary>
    Private _SectionVIIndirectCostsPrior As Nullable(Of Decimal)
    Private _SectionVIIndirectCostsCurrent As Nullable(Of Decimal)
    Private _SectionVINonreimbursableCapitalOutlayPrior As Nullable(Of Decimal)
    Private _SectionVINonreimbursableCapitalOutlayCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Each section keeps its other description in a separate column, so the same text entered for
    ''' two sections is stored twice and editing one leaves the other unchanged.
    ''' </summary>
    Private _SectionVIOtherDescription As String
    Private _SectionVIOtherPrior As Nullable(Of Decimal)
    Private _SectionVIOtherCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Declared among the Section VI fields although named for Section IV. Declaration order has no
    ''' effect: the model maps columns by property name, and the data contract serializer orders
    ''' members without an explicit Order alphabetically.
    ''' </summary>
    Private _SectionIVTotalStaffTrainingCostPrior As Nullable(Of Decimal)
    Private _SectionIVTotalStaffTrainingCostCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' A second "other" line in Section V with its own description and amounts, independent of
    ''' SectionVOtherDescription and its amounts.
    ''' </summary>
    Private _SectionVOther2Description As String
    ''' <summary>
    ''' Second set of Section V other amounts. A Section V sum that should include this line has to
    ''' read Other2 as well as Other, since neither pair refers to the other.
    ''' </summary>
    Private _SectionVOther2Prior As Nullable(Of Decimal)
    Private _SectionVOther2Current As Nullable(Of Decimal)
    ''' <summary>
    ''' Third key part. It holds 0 until set.
    ''' </summary>
    Private _ProgramGroupID As Integer

    ''' <summary>
    ''' Builds a detached row with only its three key values set; every amount and text field stays
    ''' Nothing. Nothing here adds it to a context, so it is not saved until a caller does that.
    ''' </summary>
    Public Shared Function CreateFENVARIO8501DORTANORReportAccountingEntry(fiscalYear As Date, divisionID As Integer, programGroupID As Integer) As FENVARIO8501DORTANORReportAccountingEntry
        ' The initializer runs the property setters. Each key setter skips equal values, so
        ' passing 0 or Date.MinValue leaves the field at its default and raises no notification.
        ' On a detached object that changes nothing.
        Return New FENVARIO8501DORTANORReportAccountingEntry() With {.FiscalYear = fiscalYear, .DivisionID = divisionID, .ProgramGroupID = programGroupID}
    End Function

    ''' <summary>
    ''' IsNullable False matches the non-nullable Date. EntityKeyProperty True makes this property
    ''' part of the identity the context uses.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FiscalYear As Date
        Get
            ' Returns the whole Date, time part included. A caller that needs only the year reads
            ' FiscalYear.Year. Date equality compares ticks and ignores DateTimeKind, so a Local
            ' and a Utc value with the same ticks count as the same key here.
            Return _FiscalYear
        End Get
        Set(value As Date)
            ' The equality guard matters for keys. Entity Framework rejects a change to a key
            ' property of an entity that is attached and not in the Added state. With the guard,
            ' reassigning the same key value on such an entity succeeds without error.
            If _FiscalYear <> value Then
                ' Changing must run before the field is written so the tracker can record the
                ' original value. If a key change is rejected, the exception is thrown here and
                ' the field keeps its old value.
                ReportPropertyChanging("FiscalYear")
                ' SetValidValue returns a Date unchanged, so no truncation to a whole day happens
                ' here.
                _FiscalYear = StructuralObject.SetValidValue(value)
                ' Changed must follow a matching Changing call for the same property name. Calling
                ' it alone, or with a different name, makes the tracker throw.
                ReportPropertyChanged("FiscalYear")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second key part; the same key rules as FiscalYear apply.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DivisionID As Integer
        Get
            ' Returns 0 on a row that was never given a division, which reads the same as a real
            ' DivisionID of 0.
            Return _DivisionID
        End Get
        Set(value As Integer)
            ' Because equal values are skipped, no notification is raised, and setting the same
            ' DivisionID does not mark the row modified.
            If _DivisionID <> value Then
                ' On a detached row there is no tracker, so this call only raises PropertyChanging
                ' for any subscribers before the write.
                ReportPropertyChanging("DivisionID")
                ' SetValidValue returns an Integer as given, so 0 and negative IDs are accepted
                ' here.
                _DivisionID = StructuralObject.SetValidValue(value)
                ' Raises PropertyChanged only once the field holds the new value, so a handler
                ' that reads DivisionID sees the updated number.
                ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-key amounts have no equality guard. Every assignment is reported, so assigning the value
    ''' the property already holds still counts as a change to the tracker.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIChildNutritionProgramsPrior As Nullable(Of Decimal)
        Get
            ' Nullable(Of Decimal) is a value type, so the caller gets a copy; changing that copy
            ' never touches the field, and only the setter writes it.
            Return _SectionIIIChildNutritionProgramsPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ' This string must match the property name in the conceptual model. After a rename it
            ' must be updated too, or the tracker cannot find the member and throws.
            ReportPropertyChanging("SectionIIIChildNutritionProgramsPrior")
            ' No sign or range check happens here, so negative amounts and Nothing are stored as
            ' given.
            _SectionIIIChildNutritionProgramsPrior = StructuralObject.SetValidValue(value)
            ' On an attached row in the Unchanged state, this call moves the entry to Modified, so
            ' the new amount is written on the next save of that context.
            ReportPropertyChanged("SectionIIIChildNutritionProgramsPrior")
        End Set
    End Property

    ''' <summary>
    ''' Prior and Current are separate columns. Nothing here copies one into the other or compares
    ''' them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIChildNutritionProgramsCurrent As Nullable(Of Decimal)
        Get
            ' Can return Nothing even when the Prior amount holds a value, because the two fields
            ' are filled by separate assignments.
            Return _SectionIIIChildNutritionProgramsCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ' On an attached row the tracker records the original value here, before the field
            ' changes, so the entry can later report both the original and the current amount.
            ReportPropertyChanging("SectionIIIChildNutritionProgramsCurrent")
            ' Dim d As Decimal = Nothing gives 0D, so passing such a variable here stores 0D with
            ' HasValue True rather than no amount. Assigning Nothing directly to the property
            ' stores no amount.
            _SectionIIIChildNutritionProgramsCurrent = StructuralObject.SetValidValue(value)
            ' Listeners learn of the change only through this call; without it, neither the
            ' tracker nor bound controls would see the new value.
            ReportPropertyChanged("SectionIIIChildNutritionProgramsCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Only properties marked with EdmScalarPropertyAttribute take part in this attribute-based
    ''' mapping, so a column added to the model needs this attribute along with its field, getter
    ''' and setter.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIICountyMaintenanceOfEffortPrior As Nullable(Of Decimal)
        Get
            ' Test HasValue, or use GetValueOrDefault, before doing arithmetic; .Value on an unset
            ' field throws InvalidOperationException.
            Return _SectionIIICountyMaintenanceOfEffortPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ' If a PropertyChanging handler throws during this call, the write below never runs
            ' and the field keeps its old amount.
            ReportPropertyChanging("SectionIIICountyMaintenanceOfEffortPrior")
            ' Passes the amount through unchanged, so -125.75D and Nothing are both kept exactly
            ' as given.
            _SectionIIICountyMaintenanceOfEffortPrior = StructuralObject.SetValidValue(value)
            ' Raises PropertyChanged with this exact name, which a data-bound control uses to find
            ' and refresh the matching column.
            ReportPropertyChanged("SectionIIICountyMaintenanceOfEffortPrior")
        End Set
    End Property

    ''' <summary>
    ''' IsNullable True matches the Nullable(Of Decimal) type, so Nothing is a valid value for this
    ''' column in the model metadata.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIICountyMaintenanceOfEffortCurrent As Nullable(Of Decimal)
        Get
            ' With Prior 1000D and Current Nothing, Current - Prior is Nothing and If Current >
            ' Prior takes the Else branch, since a comparison involving Nothing counts as False.
            Return _SectionIIICountyMaintenanceOfEffortCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ' Each setter reports only its own property name, so a change here reports nothing for
            ' the Prior column of the same line.
            ReportPropertyChanging("SectionIIICountyMaintenanceOfEffortCurrent")
            _SectionIIICountyMaintenanceOfEffortCurrent = StructuralObject.SetValidValue(value)
            ' Runs whether or not the row is attached; on a detached row it reaches only
            ' PropertyChanged subscribers.
            ReportPropertyChanged("SectionIIICountyMaintenanceOfEffortCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Description fields accept Nothing, and no length check is made in this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIRestrictedIncomeOtherDescription As String
        Get
            ' Callers testing for a missing description can use String.IsNullOrEmpty, which covers
            ' both Nothing and "" in one check.
            Return _SectionIIIRestrictedIncomeOtherDescription
        End Get
        Set(value As String)
            ' Reported before the write like the amount setters, so on an attached row the tracker
            ' records the old text, possibly Nothing, as the original value.
            ReportPropertyChanging("SectionIIIRestrictedIncomeOtherDescription")
            ' The True argument allows Nothing. With False, SetValidValue would throw a
            ' ConstraintException on Nothing.
            _SectionIIIRestrictedIncomeOtherDescription = StructuralObject.SetValidValue(value, True)
            ' From this notification on, the getter returns the new reference; an empty string
            ' assigned here reads back as "", not as Nothing.
            ReportPropertyChanged("SectionIIIRestrictedIncomeOtherDescription")
        End Set
    End Property

    ''' <summary>
    ''' DataMemberAttribute with no Name serializes this member under the property name, so renaming
    ''' the property also renames the member in serialized data.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIRestrictedIncomeOtherPrior As Nullable(Of Decimal)
        Get
            ' Decimal keeps its scale: 100.50D and 100.5D compare equal but format as "100.50" and
            ' "100.5", so equal amounts can display differently.
            Return _SectionIIIRestrictedIncomeOtherPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIRestrictedIncomeOtherPrior")
            ' Writes only this field; no other property of the row changes when the restricted
            ' other Prior amount is set.
            _SectionIIIRestrictedIncomeOtherPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIRestrictedIncomeOtherPrior")
        End Set
    End Property

    ''' <summary>
    ''' Because DataMemberAttribute sits on the property, DataContractSerializer calls this setter
    ''' when deserializing, so change notifications fire on the new object as each member is read.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIRestrictedIncomeOtherCurrent As Nullable(Of Decimal)
        Get
            ' Returns Nothing when the Current amount was never set, even if the line has a
            ' description.
            Return _SectionIIIRestrictedIncomeOtherCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIRestrictedIncomeOtherCurrent")
            ' SetValidValue does no rounding, so an amount with more decimal places than a report
            ' shows keeps all of them in the field.
            _SectionIIIRestrictedIncomeOtherCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIRestrictedIncomeOtherCurrent")
        End Set
    End Property

    ''' <summary>
    ''' There are two contract number slots. Either can be set without the other, and no ordering
    ''' between them is enforced.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIITransferFromReserveContractNumber1 As String
        Get
            ' String.IsNullOrWhiteSpace treats Nothing, "" and "   " alike, but the setter does
            ' not: all three are stored as distinct values.
            Return _SectionIIITransferFromReserveContractNumber1
        End Get
        Set(value As String)
            ReportPropertyChanging("SectionIIITransferFromReserveContractNumber1")
            ' An empty string is stored as given and stays distinct from Nothing.
            _SectionIIITransferFromReserveContractNumber1 = StructuralObject.SetValidValue(value, True)
            ' The notification carries only the property name, not the old or new contract number;
            ' handlers read the new value through the getter.
            ReportPropertyChanged("SectionIIITransferFromReserveContractNumber1")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIITransferFromReserveContractNumber2 As String
        Get
            ' Strings are immutable, so the returned reference cannot be used to alter the stored
            ' contract number.
            Return _SectionIIITransferFromReserveContractNumber2
        End Get
        Set(value As String)
            ReportPropertyChanging("SectionIIITransferFromReserveContractNumber2")
            ' With True, SetValidValue accepts Nothing and returns the string unchanged, so
            ' leading and trailing spaces are kept.
            _SectionIIITransferFromReserveContractNumber2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionIIITransferFromReserveContractNumber2")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIITransferFromReserveGeneralPrior As Nullable(Of Decimal)
        Get
            ' An unset general transfer reads as Nothing; adding it to a professional development
            ' amount of 500D gives Nothing unless GetValueOrDefault is used on both.
            Return _SectionIIITransferFromReserveGeneralPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIITransferFromReserveGeneralPrior")
            _SectionIIITransferFromReserveGeneralPrior = StructuralObject.SetValidValue(value)
            ' Notifications go out even for a detached row, so bindings work before the row is
            ' added to a context.
            ReportPropertyChanged("SectionIIITransferFromReserveGeneralPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIITransferFromReserveGeneralCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIIITransferFromReserveGeneralCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIITransferFromReserveGeneralCurrent")
            _SectionIIITransferFromReserveGeneralCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIITransferFromReserveGeneralCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIITransferFromReserveProfessionalDevelopmentPrior As Nullable(Of Decimal)
        Get
            ' Read independently of the general Prior amount; neither getter looks at the other
            ' field.
            Return _SectionIIITransferFromReserveProfessionalDevelopmentPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIITransferFromReserveProfessionalDevelopmentPrior")
            _SectionIIITransferFromReserveProfessionalDevelopmentPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIITransferFromReserveProfessionalDevelopmentPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIITransferFromReserveProfessionalDevelopmentCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIIITransferFromReserveProfessionalDevelopmentCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIITransferFromReserveProfessionalDevelopmentCurrent")
            ' Assigning Nothing clears an earlier amount; on an attached row the next save then
            ' sends a null for this column.
            _SectionIIITransferFromReserveProfessionalDevelopmentCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIITransferFromReserveProfessionalDevelopmentCurrent")
        End Set
    End Property

    ''' <summary>
    ''' As with the reserve transfer, the two certified-children contract slots are independent of
    ''' each other and of the fee amounts.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIFamilyFeesForCertifiedChildrenContractNumber1 As String
        Get
            ' Reads back exactly what was assigned, including case and spacing, since the setter
            ' applies no normalization.
            Return _SectionIIIFamilyFeesForCertifiedChildrenContractNumber1
        End Get
        Set(value As String)
            ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenContractNumber1")
            _SectionIIIFamilyFeesForCertifiedChildrenContractNumber1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenContractNumber1")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIFamilyFeesForCertifiedChildrenContractNumber2 As String
        Get
            Return _SectionIIIFamilyFeesForCertifiedChildrenContractNumber2
        End Get
        Set(value As String)
            ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenContractNumber2")
            _SectionIIIFamilyFeesForCertifiedChildrenContractNumber2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenContractNumber2")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIFamilyFeesForCertifiedChildrenPrior As Nullable(Of Decimal)
        Get
            Return _SectionIIIFamilyFeesForCertifiedChildrenPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenPrior")
            _SectionIIIFamilyFeesForCertifiedChildrenPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIFamilyFeesForCertifiedChildrenCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIIIFamilyFeesForCertifiedChildrenCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenCurrent")
            _SectionIIIFamilyFeesForCertifiedChildrenCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenCurrent")
        End Set
    End Property

    ''' <summary>
    ''' A single contract number for interest earned. It is not compared with any of the two-slot
    ''' contract fields above.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIInterestEarnedOnChildDevContractNumber As String
        Get
            Return _SectionIIIInterestEarnedOnChildDevContractNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("SectionIIIInterestEarnedOnChildDevContractNumber")
            _SectionIIIInterestEarnedOnChildDevContractNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionIIIInterestEarnedOnChildDevContractNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIInterestEarnedOnChildDevPrior As Nullable(Of Decimal)
        Get
            Return _SectionIIIInterestEarnedOnChildDevPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIInterestEarnedOnChildDevPrior")
            ' SetValidValue rejects no Nullable(Of Decimal) value, so interest amounts of any sign
            ' or size within the Decimal range are accepted.
            _SectionIIIInterestEarnedOnChildDevPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIInterestEarnedOnChildDevPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIInterestEarnedOnChildDevCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIIIInterestEarnedOnChildDevCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIInterestEarnedOnChildDevCurrent")
            _SectionIIIInterestEarnedOnChildDevCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIInterestEarnedOnChildDevCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIApportionmentPaymentsContractNumber As String
        Get
            Return _SectionIIIApportionmentPaymentsContractNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("SectionIIIApportionmentPaymentsContractNumber")
            _SectionIIIApportionmentPaymentsContractNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionIIIApportionmentPaymentsContractNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIApportionmentPaymentsPrior As Nullable(Of Decimal)
        Get
            ' If(Prior, 0D) + If(Current, 0D) gives 800D for Prior 800D and Current Nothing, where
            ' Prior + Current would give Nothing.
            Return _SectionIIIApportionmentPaymentsPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIApportionmentPaymentsPrior")
            _SectionIIIApportionmentPaymentsPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIApportionmentPaymentsPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIApportionmentPaymentsCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIIIApportionmentPaymentsCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIApportionmentPaymentsCurrent")
            ' A current apportionment payment of 0D is stored with HasValue True and is reported
            ' to the tracker like any other amount.
            _SectionIIIApportionmentPaymentsCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIApportionmentPaymentsCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Fees for noncertified children have no contract number field, unlike the fees for certified
    ''' children.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIFamilyFeesForNoncertifiedChildrenPrior As Nullable(Of Decimal)
        Get
            ' No contract number exists for this line, so a report needing one for noncertified
            ' fees has no field to read it from.
            Return _SectionIIIFamilyFeesForNoncertifiedChildrenPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIFamilyFeesForNoncertifiedChildrenPrior")
            _SectionIIIFamilyFeesForNoncertifiedChildrenPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIFamilyFeesForNoncertifiedChildrenPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIFamilyFeesForNoncertifiedChildrenCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIIIFamilyFeesForNoncertifiedChildrenCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIFamilyFeesForNoncertifiedChildrenCurrent")
            _SectionIIIFamilyFeesForNoncertifiedChildrenCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIFamilyFeesForNoncertifiedChildrenCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIHeadStartPrior As Nullable(Of Decimal)
        Get
            Return _SectionIIIHeadStartPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIHeadStartPrior")
            ' Head Start Prior is written without reading Current, so the pair can hold values
            ' from different sources with no consistency check.
            _SectionIIIHeadStartPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIHeadStartPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIHeadStartCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIIIHeadStartCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIHeadStartCurrent")
            _SectionIIIHeadStartCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIHeadStartCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIUnrestrictedIncomeOtherDescription As String
        Get
            ' Returns the unrestricted other label as stored; it is not trimmed or checked against
            ' the unrestricted other amounts.
            Return _SectionIIIUnrestrictedIncomeOtherDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherDescription")
            _SectionIIIUnrestrictedIncomeOtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherDescription")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIUnrestrictedIncomeOtherPrior As Nullable(Of Decimal)
        Get
            Return _SectionIIIUnrestrictedIncomeOtherPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherPrior")
            ' Accepts any sign, so an unrestricted other income entered as -50D is stored as -50D
            ' and any later sum reduces by 50.
            _SectionIIIUnrestrictedIncomeOtherPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIUnrestrictedIncomeOtherCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIIIUnrestrictedIncomeOtherCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherCurrent")
            _SectionIIIUnrestrictedIncomeOtherCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVDirectPaymentsToProvidersPrior As Nullable(Of Decimal)
        Get
            ' Direct payments are the first Section IV amount; nothing here marks which Section IV
            ' lines belong in TotalAdministrativeCost, so that choice is left to callers.
            Return _SectionIVDirectPaymentsToProvidersPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVDirectPaymentsToProvidersPrior")
            _SectionIVDirectPaymentsToProvidersPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVDirectPaymentsToProvidersPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVDirectPaymentsToProvidersCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVDirectPaymentsToProvidersCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVDirectPaymentsToProvidersCurrent")
            ' Stored with no link to any Section III income amount, so direct payments can exceed
            ' total income without any error here.
            _SectionIVDirectPaymentsToProvidersCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVDirectPaymentsToProvidersCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVCertificatedSalariesPrior As Nullable(Of Decimal)
        Get
            ' Section IV certificated salaries are read independently of the Section VI salary
            ' fields of the same name.
            Return _SectionIVCertificatedSalariesPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVCertificatedSalariesPrior")
            _SectionIVCertificatedSalariesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVCertificatedSalariesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVCertificatedSalariesCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVCertificatedSalariesCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVCertificatedSalariesCurrent")
            ' A value assigned here does not change SectionIVTotalAdministrativeCostCurrent; the
            ' stored total keeps its old amount until a caller sets it.
            _SectionIVCertificatedSalariesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVCertificatedSalariesCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVClassifiedSalariesPrior As Nullable(Of Decimal)
        Get
            ' Returns Nothing until set; with certificated salaries of 30000D and classified
            ' Nothing, a direct sum of the two is Nothing.
            Return _SectionIVClassifiedSalariesPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVClassifiedSalariesPrior")
            _SectionIVClassifiedSalariesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVClassifiedSalariesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVClassifiedSalariesCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVClassifiedSalariesCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVClassifiedSalariesCurrent")
            ' The change is reported under this property's name only, so listeners bound to a
            ' total see no notification from it.
            _SectionIVClassifiedSalariesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVClassifiedSalariesCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVEmployeeBenefitsPrior As Nullable(Of Decimal)
        Get
            ' Benefits Prior is returned as stored, with no link to the salary amounts of the same
            ' year.
            Return _SectionIVEmployeeBenefitsPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVEmployeeBenefitsPrior")
            _SectionIVEmployeeBenefitsPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVEmployeeBenefitsPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVEmployeeBenefitsCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVEmployeeBenefitsCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVEmployeeBenefitsCurrent")
            ' No rate is applied, so entering 12000D here stores 12000D whatever the salary
            ' amounts are.
            _SectionIVEmployeeBenefitsCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVEmployeeBenefitsCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVBooksAndSuppliesPrior As Nullable(Of Decimal)
        Get
            ' Books and supplies are a single pair in each of Section IV and Section VI; this
            ' getter reads only the Section IV field.
            Return _SectionIVBooksAndSuppliesPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVBooksAndSuppliesPrior")
            _SectionIVBooksAndSuppliesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVBooksAndSuppliesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVBooksAndSuppliesCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVBooksAndSuppliesCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVBooksAndSuppliesCurrent")
            ' Each call passes through Changing, the write and Changed in that order; reordering
            ' them would let listeners see the old value after a Changed event.
            _SectionIVBooksAndSuppliesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVBooksAndSuppliesCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVServicesAndOtherOperatingExpensesPrior As Nullable(Of Decimal)
        Get
            ' Services and other operating expenses have no description field, unlike the other
            ' lines of Sections III, V and VI.
            Return _SectionIVServicesAndOtherOperatingExpensesPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVServicesAndOtherOperatingExpensesPrior")
            _SectionIVServicesAndOtherOperatingExpensesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVServicesAndOtherOperatingExpensesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVServicesAndOtherOperatingExpensesCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVServicesAndOtherOperatingExpensesCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVServicesAndOtherOperatingExpensesCurrent")
            ' Passes any value, including Nothing, to the field unchanged.
            _SectionIVServicesAndOtherOperatingExpensesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVServicesAndOtherOperatingExpensesCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVOtherApprovedCapitalOutlayPrior As Nullable(Of Decimal)
        Get
            ' Other approved capital outlay is returned on its own; nothing here adds it to the
            ' new equipment or replacement amounts.
            Return _SectionIVOtherApprovedCapitalOutlayPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVOtherApprovedCapitalOutlayPrior")
            _SectionIVOtherApprovedCapitalOutlayPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVOtherApprovedCapitalOutlayPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVOtherApprovedCapitalOutlayCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVOtherApprovedCapitalOutlayCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVOtherApprovedCapitalOutlayCurrent")
            ' Setting this pair has no effect on the Section VI equipment capital outlay fields.
            _SectionIVOtherApprovedCapitalOutlayCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVOtherApprovedCapitalOutlayCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVNewEquipmentPrior As Nullable(Of Decimal)
        Get
            ' New equipment Prior reads as Nothing until assigned, which is different from an
            ' entered 0D.
            Return _SectionIVNewEquipmentPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVNewEquipmentPrior")
            _SectionIVNewEquipmentPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVNewEquipmentPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVNewEquipmentCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVNewEquipmentCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVNewEquipmentCurrent")
            ' With no equality check, assigning 5000D over 5000D still raises both notifications.
            _SectionIVNewEquipmentCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVNewEquipmentCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVEquipmentReplacementPrior As Nullable(Of Decimal)
        Get
            ' Replacement equipment is held apart from new equipment, so a combined equipment
            ' figure is left to callers.
            Return _SectionIVEquipmentReplacementPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVEquipmentReplacementPrior")
            _SectionIVEquipmentReplacementPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVEquipmentReplacementPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVEquipmentReplacementCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVEquipmentReplacementCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVEquipmentReplacementCurrent")
            ' No check compares replacement against new equipment, so any combination of amounts
            ' is accepted.
            _SectionIVEquipmentReplacementCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVEquipmentReplacementCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVDepreciationOrUseAllowancePrior As Nullable(Of Decimal)
        Get
            ' Section IV depreciation is read independently of the Section VI depreciation fields.
            Return _SectionIVDepreciationOrUseAllowancePrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVDepreciationOrUseAllowancePrior")
            _SectionIVDepreciationOrUseAllowancePrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVDepreciationOrUseAllowancePrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVDepreciationOrUseAllowanceCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVDepreciationOrUseAllowanceCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVDepreciationOrUseAllowanceCurrent")
            ' Storing a value here leaves SectionVIDepreciationOrUseAllowanceCurrent unchanged.
            _SectionIVDepreciationOrUseAllowanceCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVDepreciationOrUseAllowanceCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVStartUpExpensesPrior As Nullable(Of Decimal)
        Get
            ' Start-up expenses have a Prior and Current pair like the other Section IV costs and
            ' no description.
            Return _SectionIVStartUpExpensesPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVStartUpExpensesPrior")
            _SectionIVStartUpExpensesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVStartUpExpensesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVStartUpExpensesCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVStartUpExpensesCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVStartUpExpensesCurrent")
            ' Any value, including a negative one, is stored as given.
            _SectionIVStartUpExpensesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVStartUpExpensesCurrent")
        End Set
    End Property

    ''' <summary>
    ''' A credit is stored like the cost amounts and no sign is imposed. Whether it is entered as a
    ''' positive or negative value is up to the caller.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVBudgetImpasseCreditPrior As Nullable(Of Decimal)
        Get
            ' Because no sign is imposed, subtracting this credit from a cost gives different
            ' results for 300D and -300D; callers must agree on one convention.
            Return _SectionIVBudgetImpasseCreditPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVBudgetImpasseCreditPrior")
            _SectionIVBudgetImpasseCreditPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVBudgetImpasseCreditPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVBudgetImpasseCreditCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVBudgetImpasseCreditCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVBudgetImpasseCreditCurrent")
            ' Stored like the Prior credit, with no link between the two columns.
            _SectionIVBudgetImpasseCreditCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVBudgetImpasseCreditCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other Section IV amounts, this value has no Prior and Current pair; each row
    ''' stores a single value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVIndirectCostsPercentage As Nullable(Of Decimal)
        Get
            ' This class does not fix whether 8 or 0.08 stands for eight percent; both are stored
            ' as given, and a caller deriving an amount must apply the same reading everywhere.
            Return _SectionIVIndirectCostsPercentage
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVIndirectCostsPercentage")
            ' For example, applying 8.5 as a percent to 1234D gives 1234D * 8.5D / 100D = 104.89D;
            ' nothing here performs that step or writes the result to the indirect cost amounts.
            _SectionIVIndirectCostsPercentage = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVIndirectCostsPercentage")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVIndirectCostsPrior As Nullable(Of Decimal)
        Get
            ' Returns the stored indirect cost amount, which may disagree with the percentage,
            ' since neither is computed from the other.
            Return _SectionIVIndirectCostsPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVIndirectCostsPrior")
            _SectionIVIndirectCostsPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVIndirectCostsPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVIndirectCostsCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVIndirectCostsCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVIndirectCostsCurrent")
            ' Dividing this amount by a total of 0D throws DivideByZeroException, while dividing
            ' by a total of Nothing gives Nothing; this class does neither.
            _SectionIVIndirectCostsCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVIndirectCostsCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Like any amount, this total can be Nothing while some of its line items hold values, and the
    ''' reverse is also possible.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVTotalAdministrativeCostPrior As Nullable(Of Decimal)
        Get
            ' Returns the stored total, which may no longer equal the sum of its line items after
            ' any of them is changed.
            Return _SectionIVTotalAdministrativeCostPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVTotalAdministrativeCostPrior")
            ' On an attached row this column is marked modified only when this setter runs;
            ' changing a line item never marks it.
            _SectionIVTotalAdministrativeCostPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVTotalAdministrativeCostPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVTotalAdministrativeCostCurrent As Nullable(Of Decimal)
        Get
            ' Returns Nothing on a new row even when its line items already hold amounts.
            Return _SectionIVTotalAdministrativeCostCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVTotalAdministrativeCostCurrent")
            ' A caller that recomputes the total must write it through this setter so the tracker
            ' sees the change.
            _SectionIVTotalAdministrativeCostCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVTotalAdministrativeCostCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVEnhancementFundingPrior As Nullable(Of Decimal)
        Get
            ' Enhancement funding is read on its own; nothing here adds it to the other Section V
            ' amounts.
            Return _SectionVEnhancementFundingPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVEnhancementFundingPrior")
            _SectionVEnhancementFundingPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVEnhancementFundingPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVEnhancementFundingCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVEnhancementFundingCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVEnhancementFundingCurrent")
            ' Stored with no sign or range check, like every amount column in this class.
            _SectionVEnhancementFundingCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVEnhancementFundingCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVOtherDescription As String
        Get
            ' Returns Nothing until set; the second Section V description is read by a separate
            ' property.
            Return _SectionVOtherDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("SectionVOtherDescription")
            ' The True argument lets this description be cleared to Nothing; with no label, the
            ' Section V other amounts still keep their values.
            _SectionVOtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionVOtherDescription")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVOtherPrior As Nullable(Of Decimal)
        Get
            ' Returns the first Section V other Prior amount only; the Other2 Prior amount is a
            ' separate property.
            Return _SectionVOtherPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVOtherPrior")
            _SectionVOtherPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVOtherPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVOtherCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVOtherCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVOtherCurrent")
            ' Writes only the first other line; the Other2 amounts are not touched.
            _SectionVOtherCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVOtherCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVICertificatedSalariesPrior As Nullable(Of Decimal)
        Get
            ' Section VI certificated salaries start the Section VI cost columns; they have no
            ' link to the Section IV salaries.
            Return _SectionVICertificatedSalariesPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVICertificatedSalariesPrior")
            _SectionVICertificatedSalariesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVICertificatedSalariesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVICertificatedSalariesCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVICertificatedSalariesCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVICertificatedSalariesCurrent")
            ' Setting a Section VI salary leaves the Section IV salary of the same name at its old
            ' value.
            _SectionVICertificatedSalariesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVICertificatedSalariesCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIClassifiedSalariesPrior As Nullable(Of Decimal)
        Get
            ' Returns Nothing until assigned, like every Section VI amount.
            Return _SectionVIClassifiedSalariesPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIClassifiedSalariesPrior")
            _SectionVIClassifiedSalariesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIClassifiedSalariesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIClassifiedSalariesCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVIClassifiedSalariesCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIClassifiedSalariesCurrent")
            ' Any value is stored as given, with no comparison against the Section IV classified
            ' salaries.
            _SectionVIClassifiedSalariesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIClassifiedSalariesCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIEmployeeBenefitsPrior As Nullable(Of Decimal)
        Get
            ' Section VI benefits are stored apart from the Section IV benefits.
            Return _SectionVIEmployeeBenefitsPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIEmployeeBenefitsPrior")
            _SectionVIEmployeeBenefitsPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIEmployeeBenefitsPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIEmployeeBenefitsCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVIEmployeeBenefitsCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIEmployeeBenefitsCurrent")
            ' Reports the change under the Section VI property name only.
            _SectionVIEmployeeBenefitsCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIEmployeeBenefitsCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIBooksAndSuppliesPrior As Nullable(Of Decimal)
        Get
            ' Returns the Section VI books and supplies amount, independent of the Section IV one.
            Return _SectionVIBooksAndSuppliesPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIBooksAndSuppliesPrior")
            _SectionVIBooksAndSuppliesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIBooksAndSuppliesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIBooksAndSuppliesCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVIBooksAndSuppliesCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIBooksAndSuppliesCurrent")
            ' Nothing clears the amount; 0D stores an entered zero.
            _SectionVIBooksAndSuppliesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIBooksAndSuppliesCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIServicesAndOtherOperatingExpensesPrior As Nullable(Of Decimal)
        Get
            ' Section VI services and other operating expenses have no description field.
            Return _SectionVIServicesAndOtherOperatingExpensesPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIServicesAndOtherOperatingExpensesPrior")
            _SectionVIServicesAndOtherOperatingExpensesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIServicesAndOtherOperatingExpensesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIServicesAndOtherOperatingExpensesCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVIServicesAndOtherOperatingExpensesCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIServicesAndOtherOperatingExpensesCurrent")
            ' Stored with no range check.
            _SectionVIServicesAndOtherOperatingExpensesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIServicesAndOtherOperatingExpensesCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIEquipmentCapitalOutlayPrior As Nullable(Of Decimal)
        Get
            ' The single Section VI equipment pair; whether it corresponds to one or more Section
            ' IV equipment pairs is not recorded here.
            Return _SectionVIEquipmentCapitalOutlayPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIEquipmentCapitalOutlayPrior")
            _SectionVIEquipmentCapitalOutlayPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIEquipmentCapitalOutlayPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIEquipmentCapitalOutlayCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVIEquipmentCapitalOutlayCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIEquipmentCapitalOutlayCurrent")
            ' Stored apart from every Section IV equipment field.
            _SectionVIEquipmentCapitalOutlayCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIEquipmentCapitalOutlayCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIDepreciationOrUseAllowancePrior As Nullable(Of Decimal)
        Get
            ' Section VI depreciation is returned on its own, with no schedule behind it.
            Return _SectionVIDepreciationOrUseAllowancePrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIDepreciationOrUseAllowancePrior")
            _SectionVIDepreciationOrUseAllowancePrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIDepreciationOrUseAllowancePrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIDepreciationOrUseAllowanceCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVIDepreciationOrUseAllowanceCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIDepreciationOrUseAllowanceCurrent")
            ' Leaves the Section IV depreciation fields unchanged.
            _SectionVIDepreciationOrUseAllowanceCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIDepreciationOrUseAllowanceCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIIndirectCostsPrior As Nullable(Of Decimal)
        Get
            ' Section VI indirect costs have no percentage field, so any rate behind this amount
            ' is not stored in this row.
            Return _SectionVIIndirectCostsPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIIndirectCostsPrior")
            _SectionVIIndirectCostsPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIIndirectCostsPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIIndirectCostsCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVIIndirectCostsCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIIndirectCostsCurrent")
            ' Stored as given; the Section IV percentage is not applied here.
            _SectionVIIndirectCostsCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIIndirectCostsCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Nonreimbursable capital outlay is stored like any other amount. Nothing here includes it in
    ''' a total or excludes it from one.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVINonreimbursableCapitalOutlayPrior As Nullable(Of Decimal)
        Get
            ' Returned as stored; no flag on the row marks it as excluded from any sum.
            Return _SectionVINonreimbursableCapitalOutlayPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVINonreimbursableCapitalOutlayPrior")
            _SectionVINonreimbursableCapitalOutlayPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVINonreimbursableCapitalOutlayPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVINonreimbursableCapitalOutlayCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVINonreimbursableCapitalOutlayCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVINonreimbursableCapitalOutlayCurrent")
            ' Any sign and size within the Decimal range is accepted.
            _SectionVINonreimbursableCapitalOutlayCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVINonreimbursableCapitalOutlayCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIOtherDescription As String
        Get
            ' Returns the Section VI other label, independent of the Section III and Section V
            ' labels.
            Return _SectionVIOtherDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("SectionVIOtherDescription")
            ' The True argument allows Nothing, so clearing the label does not affect the Section
            ' VI other amounts.
            _SectionVIOtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionVIOtherDescription")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIOtherPrior As Nullable(Of Decimal)
        Get
            ' Returns the Section VI other Prior amount, which has no link to the label above it.
            Return _SectionVIOtherPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIOtherPrior")
            _SectionVIOtherPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIOtherPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIOtherCurrent As Nullable(Of Decimal)
        Get
            Return _SectionVIOtherCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIOtherCurrent")
            ' Writes only this column; no total in this class is updated.
            _SectionVIOtherCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIOtherCurrent")
        End Set
    End Property

    ''' <summary>
    ''' The name refers to Section IV, but no Section IV line item in this class feeds this value.
    ''' It is set only through this property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVTotalStaffTrainingCostPrior As Nullable(Of Decimal)
        Get
            ' Returns Nothing on a new row; no Section IV or Section VI amount is added into it.
            Return _SectionIVTotalStaffTrainingCostPrior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVTotalStaffTrainingCostPrior")
            _SectionIVTotalStaffTrainingCostPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVTotalStaffTrainingCostPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVTotalStaffTrainingCostCurrent As Nullable(Of Decimal)
        Get
            Return _SectionIVTotalStaffTrainingCostCurrent
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVTotalStaffTrainingCostCurrent")
            ' A caller that derives a staff training total must store it here, since no member
            ' writes it.
            _SectionIVTotalStaffTrainingCostCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVTotalStaffTrainingCostCurrent")
        End Set
    End Property

    ''' <summary>
    ''' The True argument lets this second description be cleared to Nothing without affecting
    ''' SectionVOtherDescription.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVOther2Description As String
        Get
            ' Returns the second Section V label, which may be set while the first is Nothing, or
            ' the reverse.
            Return _SectionVOther2Description
        End Get
        Set(value As String)
            ReportPropertyChanging("SectionVOther2Description")
            _SectionVOther2Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionVOther2Description")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVOther2Prior As Nullable(Of Decimal)
        Get
            ' The second other Prior amount is read independently of SectionVOtherPrior.
            Return _SectionVOther2Prior
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVOther2Prior")
            _SectionVOther2Prior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVOther2Prior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVOther2Current As Nullable(Of Decimal)
        Get
            Return _SectionVOther2Current
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVOther2Current")
            ' Stored as given; writing it leaves the first Section V other amounts unchanged.
            _SectionVOther2Current = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVOther2Current")
        End Set
    End Property

    ''' <summary>
    ''' Third key part. It follows the same guard and key rules as FiscalYear and DivisionID.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProgramGroupID As Integer
        Get
            ' Returns 0 until set, so a row made with New but not through the factory has a
            ' ProgramGroupID of 0.
            Return _ProgramGroupID
        End Get
        Set(value As Integer)
            ' Without this guard, assigning the same program group to a tracked, unchanged row
            ' would raise a key-change notification, which Entity Framework rejects.
            If _ProgramGroupID <> value Then
                ' Reached only for a differing value, so the tracker is asked about a key change
                ' only when the key actually changes.
                ReportPropertyChanging("ProgramGroupID")
                ' Integers pass through SetValidValue unchanged, so negative program group IDs are
                ' accepted here.
                _ProgramGroupID = StructuralObject.SetValidValue(value)
                ' Completes the Changing and Changed pair for the third key part, after the field
                ' already holds the new value.
                ReportPropertyChanged("ProgramGroupID")
            End If
        End Set
    End Property

End Class
