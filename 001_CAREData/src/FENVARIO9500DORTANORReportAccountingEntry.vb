' Holds one annual-report accounting entry as an Entity Framework EntityObject: three non-nullable
' key members for fiscal year, division and program group, then a long run of nullable Decimal
' amounts and String descriptions grouped by report section. An entry is created through the
' shared factory, which sets only the keys, or through New followed by property setters; the data
' contract serializer also writes through the setters because DataMember sits on the properties.
' Each setter wraps its field write between ReportPropertyChanging and ReportPropertyChanged under
' the property's own name, in that order, so change tracking and PropertyChanged listeners see
' every write. No member computes, validates or cross-checks amounts; totals and percentages are
' stored exactly as supplied.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' One accounting entry of the annual report, mapped by Entity Framework as the
''' CAREData.FENVARIO9500DORTANORReportAccountingEntry entity type. Its identity is the composite key
''' FiscalYear + DivisionID + ProgramGroupID, so two instances with the same three values are the
''' same entry to the context. All other members are nullable Prior/Current dollar pairs, plus
''' free-text descriptions for the "other" lines. The type name, namespace and every property name
''' must keep matching the model, because the attributes and the change-notification strings are
''' resolved by name. IsReference:=True makes the data contract serializer keep object identity, so
''' an entry reachable twice in a graph is written once and referenced after that.
''' </summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FENVARIO9500DORTANORReportAccountingEntry")> _
<DataContractAttribute(IsReference:=True)> _
Public Class FENVARIO9500DORTANORReportAccountingEntry
    Inherits EntityObject
    ''' <summary>
    ''' Builds a detached entry with only the three key members set, leaving every amount and
    ''' description Nothing. The object initializer runs the public setters after the constructor,
    ''' so each key passes through its inequality guard: passing 0 for divisionID or programGroupID,
    ''' or Date.MinValue for fiscalYear, matches the field default and skips the write and its
    ''' notifications, with the same end value. No argument is range-checked; negative IDs and any
    ''' Date are accepted.
    ''' </summary>
    Public Shared Function CreateFENVARIO9500DORTANORReportAccountingEntry(fiscalYear As Date, divisionID As Integer, programGroupID As Integer) As FENVARIO9500DORTANORReportAccountingEntry
        ' The new instance is not added to or attached to any context here, so the caller must do
        ' that before a save can include it.
        Return New FENVARIO9500DORTANORReportAccountingEntry With {.FiscalYear = fiscalYear, .DivisionID = divisionID, .ProgramGroupID = programGroupID}
    End Function

    ''' <summary>
    ''' EntityKeyProperty:=True makes FiscalYear one of the three members of the EntityKey, so the
    ''' context matches tracked entries on FiscalYear, DivisionID and ProgramGroupID together.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property FiscalYear() As Date
        Get
            Return _FiscalYear
        End Get
        Set
            ' Only a real change is reported. Writing back the current value does nothing, so key
            ' members reach the change tracker only when they actually move. VB's <> on Date
            ' compares the full tick count, so the same calendar day with a different time of day
            ' counts as a change and as a different key.
            If _FiscalYear <> Value Then
                ' Entity Framework does not let a key member of an attached, persisted entry
                ' change, so keys should be set before the entry is attached or added; the
                ' Changing call comes before the write so the old value can still be read.
                ReportPropertyChanging("FiscalYear")
                ' For a non-nullable value type, SetValidValue returns the value as given and
                ' applies no range check.
                _FiscalYear = StructuralObject.SetValidValue(Value)
                ' Raised only after the field holds the new value, so a PropertyChanged handler
                ' reading FiscalYear already sees the assigned year.
                ReportPropertyChanged("FiscalYear")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field; its default Date.MinValue stays in place until the factory or the setter
    ''' assigns a year, so an entry made with New and never keyed carries that value as part of its
    ''' identity.
    ''' </summary>
    Private _FiscalYear As Date

    ''' <summary>
    ''' Second key member, non-nullable to match Integer; together with FiscalYear and
    ''' ProgramGroupID it decides whether two instances are the same entry to the context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property DivisionID() As Integer
        Get
            Return _DivisionID
        End Get
        Set
            ' Same guard as FiscalYear: assigning 7 to an entry that already holds 7 raises
            ' neither PropertyChanging nor PropertyChanged and leaves change tracking untouched.
            If _DivisionID <> Value Then
                ReportPropertyChanging("DivisionID")
                ' The notification names must match this property exactly; a key name the tracker
                ' does not know surfaces only at run time.
                _DivisionID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0, so an entry built with New but never given a division shares identity with
    ''' any other entry keyed on division 0 for the same year and program group.
    ''' </summary>
    Private _DivisionID As Integer

    ''' <summary>
    ''' Section III - Prior
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIChildNutritionProgramsPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns the field as stored: an amount never entered reads as Nothing, not 0, so a
            ' blank line and a reported zero stay distinguishable for whoever reads the entry.
            Return _SectionIIIChildNutritionProgramsPrior
        End Get
        Set
            ' Non-key setters have no equality guard, so assigning the amount a property already
            ' holds still raises PropertyChanging and PropertyChanged and reports the member to
            ' the tracker again.
            ReportPropertyChanging("SectionIIIChildNutritionProgramsPrior")
            ' For Nullable(Of Decimal), SetValidValue accepts Nothing and any Decimal, negatives
            ' included, and applies no rounding or range check; 12.345 is kept as 12.345 in
            ' memory.
            _SectionIIIChildNutritionProgramsPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIChildNutritionProgramsPrior")
        End Set
    End Property
    ''' <summary>
    ''' Backing field, starting as Nothing. Because the class is marked Serializable, binary
    ''' serialization reads and writes it by this field name, so renaming the field changes that
    ''' serialized form.
    ''' </summary>
    Private _SectionIIIChildNutritionProgramsPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Current
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIChildNutritionProgramsCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Prior and Current are independent members: setting one never copies, shifts or
            ' checks the other. VB lifted arithmetic makes Prior + Current Nothing when either
            ' side is Nothing, so with Prior Nothing and Current 250 the sum is Nothing, not 250.
            Return _SectionIIIChildNutritionProgramsCurrent
        End Get
        Set
            ' Both calls must pass this property's exact name, the same string twice; a
            ' misspelling compiles and shows up only at run time, in the change tracker or in
            ' listeners that match on the name.
            ReportPropertyChanging("SectionIIIChildNutritionProgramsCurrent")
            _SectionIIIChildNutritionProgramsCurrent = StructuralObject.SetValidValue(Value)
            ' Raised after the assignment, so a handler that reads
            ' SectionIIIChildNutritionProgramsCurrent sees the new amount rather than the old one.
            ReportPropertyChanged("SectionIIIChildNutritionProgramsCurrent")
        End Set
    End Property
    Private _SectionIIIChildNutritionProgramsCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - County Maintenance of Effort - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIICountyMaintenanceOfEffortPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' The getter has no side effects: reading an amount raises no notification and does
            ' not touch change tracking, so code that totals many members can read them freely.
            Return _SectionIIICountyMaintenanceOfEffortPrior
        End Get
        Set
            ' The Changing call precedes the field write so the tracker can read the value being
            ' replaced before it is overwritten; moving the assignment above it would lose the
            ' prior value.
            ReportPropertyChanging("SectionIIICountyMaintenanceOfEffortPrior")
            _SectionIIICountyMaintenanceOfEffortPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIICountyMaintenanceOfEffortPrior")
        End Set
    End Property
    ''' <summary>
    ''' DataMember sits on the property, not this field, so the data contract serializer names this
    ''' amount by the property name; renaming the property changes the serialized contract.
    ''' </summary>
    Private _SectionIIICountyMaintenanceOfEffortPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - County Maintenance of Effort - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIICountyMaintenanceOfEffortCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' VB nullable comparisons yield Nothing when either side is Nothing, and If treats
            ' that as False: comparing Current 500 with a Prior of Nothing takes the Else branch
            ' of If Current > Prior.
            Return _SectionIIICountyMaintenanceOfEffortCurrent
        End Get
        Set
            ' Assigning Nothing is a real write: it clears the amount and still raises both
            ' notifications, so blanking a line is tracked like any other edit.
            ReportPropertyChanging("SectionIIICountyMaintenanceOfEffortCurrent")
            _SectionIIICountyMaintenanceOfEffortCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIICountyMaintenanceOfEffortCurrent")
        End Set
    End Property
    Private _SectionIIICountyMaintenanceOfEffortCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Restricted Income: Other_Description
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIRestrictedIncomeOtherDescription() As String
        Get
            ' Returns the text as stored; Nothing and an empty string are kept distinct, and
            ' neither is trimmed or defaulted.
            Return _SectionIIIRestrictedIncomeOtherDescription
        End Get
        Set
            ' Nothing links this description to the Restricted Income Other amounts below: a
            ' description can be set while both amounts are Nothing, and amounts can be set with
            ' no description.
            ReportPropertyChanging("SectionIIIRestrictedIncomeOtherDescription")
            ' The True argument marks the value as nullable, so SetValidValue stores Nothing as
            ' is; with False it would throw a ConstraintException for Nothing. No length check is
            ' made here.
            _SectionIIIRestrictedIncomeOtherDescription = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("SectionIIIRestrictedIncomeOtherDescription")
        End Set
    End Property
    ''' <summary>
    ''' Holds whatever text was last assigned, including an empty string; no default text is
    ''' supplied.
    ''' </summary>
    Private _SectionIIIRestrictedIncomeOtherDescription As String

    ''' <summary>
    ''' Section III - Restricted Income: Other - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIRestrictedIncomeOtherPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Paired with the description above only by naming; clearing that description leaves
            ' this amount in place.
            Return _SectionIIIRestrictedIncomeOtherPrior
        End Get
        Set
            ReportPropertyChanging("SectionIIIRestrictedIncomeOtherPrior")
            _SectionIIIRestrictedIncomeOtherPrior = StructuralObject.SetValidValue(Value)
            ' Listeners receive the property name as a string, so a bound form or grid refreshes
            ' only the column whose name matches this one.
            ReportPropertyChanged("SectionIIIRestrictedIncomeOtherPrior")
        End Set
    End Property
    Private _SectionIIIRestrictedIncomeOtherPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Restricted Income: Other - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIRestrictedIncomeOtherCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Stored apart from the Prior amount; nothing here checks that a Current value exists
            ' whenever Prior does.
            Return _SectionIIIRestrictedIncomeOtherCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIIIRestrictedIncomeOtherCurrent")
            _SectionIIIRestrictedIncomeOtherCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIRestrictedIncomeOtherCurrent")
        End Set
    End Property
    Private _SectionIIIRestrictedIncomeOtherCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Transfer From Reserve for Contingencies (for Child Development Programs Only) Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIITransferFromReservePrior() As Global.System.Nullable(Of Decimal)
        Get
            ' The child-development-only scope in the summary is not enforced: this member accepts
            ' a value on any entry, whatever its ProgramGroupID.
            Return _SectionIIITransferFromReservePrior
        End Get
        Set
            ReportPropertyChanging("SectionIIITransferFromReservePrior")
            _SectionIIITransferFromReservePrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIITransferFromReservePrior")
        End Set
    End Property
    Private _SectionIIITransferFromReservePrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Transfer From Reserve for Contingencies (for Child Development Programs Only) Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIITransferFromReserveCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Negative amounts are stored as given; a transfer of -300 is neither rejected nor
            ' sign-flipped.
            Return _SectionIIITransferFromReserveCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIIITransferFromReserveCurrent")
            _SectionIIITransferFromReserveCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIITransferFromReserveCurrent")
        End Set
    End Property
    Private _SectionIIITransferFromReserveCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Family Fees for Certified Children Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIFamilyFeesForCertifiedChildrenPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Certified and noncertified family fees are separate members and nothing here adds
            ' them: fees of 1200 certified and 300 noncertified give a combined 1500 only if a
            ' caller sums them.
            Return _SectionIIIFamilyFeesForCertifiedChildrenPrior
        End Get
        Set
            ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenPrior")
            ' Like every amount setter here, it runs even when the value is unchanged, so
            ' mass-assigning a whole entry from a form raises a pair of notifications per member.
            _SectionIIIFamilyFeesForCertifiedChildrenPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenPrior")
        End Set
    End Property
    Private _SectionIIIFamilyFeesForCertifiedChildrenPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Family Fees for Certified Children Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIFamilyFeesForCertifiedChildrenCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns Nothing until a value is assigned; Current.GetValueOrDefault() turns that
            ' into 0 when a numeric result is needed, so Nothing plus 75 becomes 75 instead of
            ' Nothing.
            Return _SectionIIIFamilyFeesForCertifiedChildrenCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenCurrent")
            _SectionIIIFamilyFeesForCertifiedChildrenCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenCurrent")
        End Set
    End Property
    Private _SectionIIIFamilyFeesForCertifiedChildrenCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Interest Earned on Child Development Fund Cash and Investments after December 31 (for Trailer Bill Programs Only) Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIInterestEarnedOnChildDevPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' The program restriction described in the summary is not checked: any entry, for any
            ' ProgramGroupID, can hold an interest amount.
            Return _SectionIIIInterestEarnedOnChildDevPrior
        End Get
        Set
            ReportPropertyChanging("SectionIIIInterestEarnedOnChildDevPrior")
            _SectionIIIInterestEarnedOnChildDevPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIInterestEarnedOnChildDevPrior")
        End Set
    End Property
    Private _SectionIIIInterestEarnedOnChildDevPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Interest Earned on Child Development Fund Cash and Investments after December 31 (for Trailer Bill Programs Only) Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIInterestEarnedOnChildDevCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Zero and Nothing differ here as everywhere else in the entry: 0 means an amount was
            ' entered as zero, Nothing means none was entered.
            Return _SectionIIIInterestEarnedOnChildDevCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIIIInterestEarnedOnChildDevCurrent")
            _SectionIIIInterestEarnedOnChildDevCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIInterestEarnedOnChildDevCurrent")
        End Set
    End Property
    Private _SectionIIIInterestEarnedOnChildDevCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Family Fees for Noncertified Children Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIFamilyFeesForNoncertifiedChildrenPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Kept separate from the certified fee pair above; nothing here moves amounts between
            ' them.
            Return _SectionIIIFamilyFeesForNoncertifiedChildrenPrior
        End Get
        Set
            ReportPropertyChanging("SectionIIIFamilyFeesForNoncertifiedChildrenPrior")
            _SectionIIIFamilyFeesForNoncertifiedChildrenPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIFamilyFeesForNoncertifiedChildrenPrior")
        End Set
    End Property
    Private _SectionIIIFamilyFeesForNoncertifiedChildrenPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Family Fees for Noncertified Children Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIFamilyFeesForNoncertifiedChildrenCurrent() As Global.System.Nullable(Of Decimal)
        Get
            Return _SectionIIIFamilyFeesForNoncertifiedChildrenCurrent
        End Get
        Set
            ' Uses the same unguarded Changing, write, Changed sequence as the other amounts;
            ' inserting logic between the calls should keep Changing first and Changed last.
            ReportPropertyChanging("SectionIIIFamilyFeesForNoncertifiedChildrenCurrent")
            _SectionIIIFamilyFeesForNoncertifiedChildrenCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIFamilyFeesForNoncertifiedChildrenCurrent")
        End Set
    End Property
    Private _SectionIIIFamilyFeesForNoncertifiedChildrenCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Head Start Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIHeadStartPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Like the other amount members, Head Start values carry no program check and accept
            ' any Decimal, negative or fractional.
            Return _SectionIIIHeadStartPrior
        End Get
        Set
            ReportPropertyChanging("SectionIIIHeadStartPrior")
            _SectionIIIHeadStartPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIHeadStartPrior")
        End Set
    End Property
    Private _SectionIIIHeadStartPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Head Start Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIHeadStartCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Reads straight from the field; no conversion or rounding is applied on the way out.
            Return _SectionIIIHeadStartCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIIIHeadStartCurrent")
            _SectionIIIHeadStartCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIHeadStartCurrent")
        End Set
    End Property
    Private _SectionIIIHeadStartCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Unrestricted Income: Other_Description
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIUnrestrictedIncomeOtherDescription() As String
        Get
            ' A second, separate free-text line: the unrestricted-income description is
            ' independent of the restricted-income one, and setting one never affects the other.
            Return _SectionIIIUnrestrictedIncomeOtherDescription
        End Get
        Set
            ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherDescription")
            ' Nothing is accepted because of the True argument; an empty string is stored as an
            ' empty string, not converted to Nothing.
            _SectionIIIUnrestrictedIncomeOtherDescription = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherDescription")
        End Set
    End Property
    Private _SectionIIIUnrestrictedIncomeOtherDescription As String

    ''' <summary>
    ''' Section III - Unrestricted Income: Other - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIUnrestrictedIncomeOtherPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Pairs with the unrestricted description by name only; the three members can be
            ' filled in any combination.
            Return _SectionIIIUnrestrictedIncomeOtherPrior
        End Get
        Set
            ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherPrior")
            _SectionIIIUnrestrictedIncomeOtherPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherPrior")
        End Set
    End Property
    Private _SectionIIIUnrestrictedIncomeOtherPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section III - Unrestricted Income: Other - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIIIUnrestrictedIncomeOtherCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns Nothing when unset; a sum of the Section III income lines that includes this
            ' member becomes Nothing unless unset values are first replaced, for example with
            ' GetValueOrDefault.
            Return _SectionIIIUnrestrictedIncomeOtherCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherCurrent")
            _SectionIIIUnrestrictedIncomeOtherCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherCurrent")
        End Set
    End Property
    Private _SectionIIIUnrestrictedIncomeOtherCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Direct Payments to Providers - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVDirectPaymentsToProvidersPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Section IV and Section VI share several line names (salaries, benefits, books,
            ' services, depreciation, indirect costs), but each section has its own fields, and
            ' writing one never changes the other.
            Return _SectionIVDirectPaymentsToProvidersPrior
        End Get
        Set
            ' The name passed here is the Section IV member's own; copying a setter for a new line
            ' requires changing both strings as well as the field.
            ReportPropertyChanging("SectionIVDirectPaymentsToProvidersPrior")
            _SectionIVDirectPaymentsToProvidersPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVDirectPaymentsToProvidersPrior")
        End Set
    End Property
    Private _SectionIVDirectPaymentsToProvidersPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Direct Payments to Providers - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVDirectPaymentsToProvidersCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' No relation to Prior is checked: a Current amount far above or below the prior one
            ' is stored without complaint.
            Return _SectionIVDirectPaymentsToProvidersCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVDirectPaymentsToProvidersCurrent")
            _SectionIVDirectPaymentsToProvidersCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVDirectPaymentsToProvidersCurrent")
        End Set
    End Property
    Private _SectionIVDirectPaymentsToProvidersCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Certificated Salaries - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVCertificatedSalariesPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Decimal keeps the amount exactly, so cents such as 1234.56 are not subject to binary
            ' floating-point drift while the entry is in memory.
            Return _SectionIVCertificatedSalariesPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVCertificatedSalariesPrior")
            _SectionIVCertificatedSalariesPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVCertificatedSalariesPrior")
        End Set
    End Property
    Private _SectionIVCertificatedSalariesPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Certificated Salaries - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVCertificatedSalariesCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Independent of SectionVICertificatedSalariesCurrent; the two may hold different
            ' amounts for the same entry.
            Return _SectionIVCertificatedSalariesCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVCertificatedSalariesCurrent")
            _SectionIVCertificatedSalariesCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVCertificatedSalariesCurrent")
        End Set
    End Property
    Private _SectionIVCertificatedSalariesCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Classified Salaries - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVClassifiedSalariesPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns the stored classified salary amount unchanged, or Nothing if none was given.
            Return _SectionIVClassifiedSalariesPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVClassifiedSalariesPrior")
            _SectionIVClassifiedSalariesPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVClassifiedSalariesPrior")
        End Set
    End Property
    Private _SectionIVClassifiedSalariesPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Classified Salaries - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVClassifiedSalariesCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Nothing here combines salary lines; certificated 1000 plus classified 800 yields
            ' 1800 only where a caller adds them.
            Return _SectionIVClassifiedSalariesCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVClassifiedSalariesCurrent")
            _SectionIVClassifiedSalariesCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVClassifiedSalariesCurrent")
        End Set
    End Property
    Private _SectionIVClassifiedSalariesCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Employee Benefits - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVEmployeeBenefitsPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Employee benefits are stored on their own, not derived from the salary members, so a
            ' benefits amount can exist while both salary amounts are Nothing.
            Return _SectionIVEmployeeBenefitsPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVEmployeeBenefitsPrior")
            _SectionIVEmployeeBenefitsPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVEmployeeBenefitsPrior")
        End Set
    End Property
    Private _SectionIVEmployeeBenefitsPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Employee Benefits - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVEmployeeBenefitsCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' The assignment, not just the notifications, runs on every call, so the last value
            ' written wins even if it equals the previous one.
            Return _SectionIVEmployeeBenefitsCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVEmployeeBenefitsCurrent")
            _SectionIVEmployeeBenefitsCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVEmployeeBenefitsCurrent")
        End Set
    End Property
    Private _SectionIVEmployeeBenefitsCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Books and Supplies - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVBooksAndSuppliesPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Stored as supplied; this member has no relation to the Section VI books and supplies
            ' pair.
            Return _SectionIVBooksAndSuppliesPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVBooksAndSuppliesPrior")
            _SectionIVBooksAndSuppliesPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVBooksAndSuppliesPrior")
        End Set
    End Property
    Private _SectionIVBooksAndSuppliesPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Books and Supplies - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVBooksAndSuppliesCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns the field as is; Nothing means no amount was entered.
            Return _SectionIVBooksAndSuppliesCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVBooksAndSuppliesCurrent")
            _SectionIVBooksAndSuppliesCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVBooksAndSuppliesCurrent")
        End Set
    End Property
    Private _SectionIVBooksAndSuppliesCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Services and Other Operating Expenses - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVServicesAndOtherOperatingExpensesPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' A plain nullable amount with no validation; any Decimal, including zero and
            ' negatives, is accepted.
            Return _SectionIVServicesAndOtherOperatingExpensesPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVServicesAndOtherOperatingExpensesPrior")
            _SectionIVServicesAndOtherOperatingExpensesPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVServicesAndOtherOperatingExpensesPrior")
        End Set
    End Property
    Private _SectionIVServicesAndOtherOperatingExpensesPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Services and Other Operating Expenses - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVServicesAndOtherOperatingExpensesCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Raises PropertyChanging and PropertyChanged under this name even when the same value
            ' is written again.
            Return _SectionIVServicesAndOtherOperatingExpensesCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVServicesAndOtherOperatingExpensesCurrent")
            _SectionIVServicesAndOtherOperatingExpensesCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVServicesAndOtherOperatingExpensesCurrent")
        End Set
    End Property
    Private _SectionIVServicesAndOtherOperatingExpensesCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Other Approved Capital Outlay - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVOtherApprovedCapitalOutlayPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Capital outlay is spread over several members (this one, new equipment, equipment
            ' replacement); nothing here requires them to agree or sums them.
            Return _SectionIVOtherApprovedCapitalOutlayPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVOtherApprovedCapitalOutlayPrior")
            _SectionIVOtherApprovedCapitalOutlayPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVOtherApprovedCapitalOutlayPrior")
        End Set
    End Property
    Private _SectionIVOtherApprovedCapitalOutlayPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Other Approved Capital Outlay - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVOtherApprovedCapitalOutlayCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns Nothing until set; no default from the Prior member is used.
            Return _SectionIVOtherApprovedCapitalOutlayCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVOtherApprovedCapitalOutlayCurrent")
            _SectionIVOtherApprovedCapitalOutlayCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVOtherApprovedCapitalOutlayCurrent")
        End Set
    End Property
    Private _SectionIVOtherApprovedCapitalOutlayCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - New Equipment - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVNewEquipmentPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Stored independently of the equipment replacement pair that follows; new and
            ' replacement equipment are never netted here.
            Return _SectionIVNewEquipmentPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVNewEquipmentPrior")
            _SectionIVNewEquipmentPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVNewEquipmentPrior")
        End Set
    End Property
    Private _SectionIVNewEquipmentPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - New Equipment - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVNewEquipmentCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Unguarded setter as elsewhere; repeated identical writes each reach the tracker.
            Return _SectionIVNewEquipmentCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVNewEquipmentCurrent")
            _SectionIVNewEquipmentCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVNewEquipmentCurrent")
        End Set
    End Property
    Private _SectionIVNewEquipmentCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Equipment Replacement - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVEquipmentReplacementPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns the stored replacement amount, or Nothing.
            Return _SectionIVEquipmentReplacementPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVEquipmentReplacementPrior")
            _SectionIVEquipmentReplacementPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVEquipmentReplacementPrior")
        End Set
    End Property
    Private _SectionIVEquipmentReplacementPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Equipment Replacement - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVEquipmentReplacementCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' No link to the new-equipment members; each is edited and tracked on its own.
            Return _SectionIVEquipmentReplacementCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVEquipmentReplacementCurrent")
            _SectionIVEquipmentReplacementCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVEquipmentReplacementCurrent")
        End Set
    End Property
    Private _SectionIVEquipmentReplacementCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Depreciation or Use Allowance - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVDepreciationOrUseAllowancePrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Depreciation is stored as an entered amount; nothing here derives it from the
            ' equipment members above.
            Return _SectionIVDepreciationOrUseAllowancePrior
        End Get
        Set
            ReportPropertyChanging("SectionIVDepreciationOrUseAllowancePrior")
            _SectionIVDepreciationOrUseAllowancePrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVDepreciationOrUseAllowancePrior")
        End Set
    End Property
    Private _SectionIVDepreciationOrUseAllowancePrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Depreciation or Use Allowance - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVDepreciationOrUseAllowanceCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Separate from SectionVIDepreciationOrUseAllowanceCurrent, which may hold a different
            ' value.
            Return _SectionIVDepreciationOrUseAllowanceCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVDepreciationOrUseAllowanceCurrent")
            _SectionIVDepreciationOrUseAllowanceCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVDepreciationOrUseAllowanceCurrent")
        End Set
    End Property
    Private _SectionIVDepreciationOrUseAllowanceCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Start-up Expenses - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVStartUpExpensesPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Start-up expenses are a plain stored amount with no program or date check.
            Return _SectionIVStartUpExpensesPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVStartUpExpensesPrior")
            _SectionIVStartUpExpensesPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVStartUpExpensesPrior")
        End Set
    End Property
    Private _SectionIVStartUpExpensesPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Start-up Expenses - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVStartUpExpensesCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns Nothing when not entered, which any totaling code must handle as in the
            ' other amounts.
            Return _SectionIVStartUpExpensesCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVStartUpExpensesCurrent")
            _SectionIVStartUpExpensesCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVStartUpExpensesCurrent")
        End Set
    End Property
    Private _SectionIVStartUpExpensesCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Budget Impasse Credit - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVBudgetImpasseCreditPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' A credit is stored with whatever sign it was given; nothing here decides whether it
            ' reduces a total or forces it to be negative.
            Return _SectionIVBudgetImpasseCreditPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVBudgetImpasseCreditPrior")
            _SectionIVBudgetImpasseCreditPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVBudgetImpasseCreditPrior")
        End Set
    End Property
    Private _SectionIVBudgetImpasseCreditPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Budget Impasse Credit - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVBudgetImpasseCreditCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Independent of the Prior credit; both may be Nothing, one may be set, or both.
            Return _SectionIVBudgetImpasseCreditCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVBudgetImpasseCreditCurrent")
            _SectionIVBudgetImpasseCreditCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVBudgetImpasseCreditCurrent")
        End Set
    End Property
    Private _SectionIVBudgetImpasseCreditCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Indirect Costs Percentage
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVIndirectCostsPercentage() As Global.System.Nullable(Of Decimal)
        Get
            ' A single value with no Prior/Current split, and no scale is enforced: 10 and 0.10
            ' are both accepted, so the meaning of the number rests on the code that reads it.
            Return _SectionIVIndirectCostsPercentage
        End Get
        Set
            ReportPropertyChanging("SectionIVIndirectCostsPercentage")
            ' Nothing is accepted and stored, leaving the percentage unset rather than zero.
            _SectionIVIndirectCostsPercentage = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVIndirectCostsPercentage")
        End Set
    End Property
    Private _SectionIVIndirectCostsPercentage As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Indirect Costs - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVIndirectCostsPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Not computed from SectionIVIndirectCostsPercentage: a percentage of 10 and an
            ' indirect cost of 5000 can coexist with any direct-cost amounts, since nothing here
            ' multiplies or checks them.
            Return _SectionIVIndirectCostsPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVIndirectCostsPrior")
            _SectionIVIndirectCostsPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVIndirectCostsPrior")
        End Set
    End Property
    Private _SectionIVIndirectCostsPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Indirect Costs - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVIndirectCostsCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Changing the percentage does not update this amount, and changing this amount does
            ' not update the percentage.
            Return _SectionIVIndirectCostsCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVIndirectCostsCurrent")
            _SectionIVIndirectCostsCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVIndirectCostsCurrent")
        End Set
    End Property
    Private _SectionIVIndirectCostsCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Total Administrative Cost - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVTotalAdministrativeCostPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' A stored total, not a computed one: if the Section IV lines add up to 10000, this
            ' member can still hold any value, and nothing here recomputes it when a line changes.
            Return _SectionIVTotalAdministrativeCostPrior
        End Get
        Set
            ReportPropertyChanging("SectionIVTotalAdministrativeCostPrior")
            _SectionIVTotalAdministrativeCostPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVTotalAdministrativeCostPrior")
        End Set
    End Property
    Private _SectionIVTotalAdministrativeCostPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Total Administrative Cost - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVTotalAdministrativeCostCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Edits to the individual Section IV amounts leave this total untouched; a caller
            ' keeping it in step must reassign it after changing a line.
            Return _SectionIVTotalAdministrativeCostCurrent
        End Get
        Set
            ReportPropertyChanging("SectionIVTotalAdministrativeCostCurrent")
            _SectionIVTotalAdministrativeCostCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVTotalAdministrativeCostCurrent")
        End Set
    End Property
    Private _SectionIVTotalAdministrativeCostCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section V - Enhancement Funding - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVEnhancementFundingPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Section V amounts are stored like the others, as nullable Decimals with no
            ' validation or cross-check.
            Return _SectionVEnhancementFundingPrior
        End Get
        Set
            ReportPropertyChanging("SectionVEnhancementFundingPrior")
            _SectionVEnhancementFundingPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVEnhancementFundingPrior")
        End Set
    End Property
    Private _SectionVEnhancementFundingPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section V - Enhancement Funding - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVEnhancementFundingCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns the stored enhancement amount, or Nothing when none was entered.
            Return _SectionVEnhancementFundingCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVEnhancementFundingCurrent")
            _SectionVEnhancementFundingCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVEnhancementFundingCurrent")
        End Set
    End Property
    Private _SectionVEnhancementFundingCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section V - Other_Description
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVOtherDescription() As String
        Get
            ' The Section V other-line description; independent of the Section III and Section VI
            ' descriptions, each of which has its own field.
            Return _SectionVOtherDescription
        End Get
        Set
            ReportPropertyChanging("SectionVOtherDescription")
            ' The True argument lets Nothing through; the text is stored without trimming or
            ' length check.
            _SectionVOtherDescription = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("SectionVOtherDescription")
        End Set
    End Property
    Private _SectionVOtherDescription As String

    ''' <summary>
    ''' Section V - Other - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVOtherPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Linked to SectionVOtherDescription only by naming; either can be set without the
            ' other.
            Return _SectionVOtherPrior
        End Get
        Set
            ReportPropertyChanging("SectionVOtherPrior")
            _SectionVOtherPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVOtherPrior")
        End Set
    End Property
    Private _SectionVOtherPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section V - Other - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVOtherCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' A Section V total, if needed, would have to treat a Nothing here explicitly; in VB,
            ' enhancement 400 plus a Nothing other amount gives Nothing.
            Return _SectionVOtherCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVOtherCurrent")
            _SectionVOtherCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVOtherCurrent")
        End Set
    End Property
    Private _SectionVOtherCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Certificated Salaries - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVICertificatedSalariesPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Section VI amounts start here; each is a separate field from its Section IV
            ' namesake.
            Return _SectionVICertificatedSalariesPrior
        End Get
        Set
            ReportPropertyChanging("SectionVICertificatedSalariesPrior")
            _SectionVICertificatedSalariesPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVICertificatedSalariesPrior")
        End Set
    End Property
    Private _SectionVICertificatedSalariesPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Certificated Salaries - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVICertificatedSalariesCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Stored as supplied; no check against the Section IV certificated salary.
            Return _SectionVICertificatedSalariesCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVICertificatedSalariesCurrent")
            _SectionVICertificatedSalariesCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVICertificatedSalariesCurrent")
        End Set
    End Property
    Private _SectionVICertificatedSalariesCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Classified Salaries - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIClassifiedSalariesPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns the stored Section VI classified salary, or Nothing.
            Return _SectionVIClassifiedSalariesPrior
        End Get
        Set
            ReportPropertyChanging("SectionVIClassifiedSalariesPrior")
            _SectionVIClassifiedSalariesPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIClassifiedSalariesPrior")
        End Set
    End Property
    Private _SectionVIClassifiedSalariesPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Classified Salaries - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIClassifiedSalariesCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Unguarded setter: each write, even of the same value, raises both notifications.
            Return _SectionVIClassifiedSalariesCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVIClassifiedSalariesCurrent")
            _SectionVIClassifiedSalariesCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIClassifiedSalariesCurrent")
        End Set
    End Property
    Private _SectionVIClassifiedSalariesCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Employee Benefits - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIEmployeeBenefitsPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Not derived from the Section VI salary members; benefits are entered on their own.
            Return _SectionVIEmployeeBenefitsPrior
        End Get
        Set
            ReportPropertyChanging("SectionVIEmployeeBenefitsPrior")
            _SectionVIEmployeeBenefitsPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIEmployeeBenefitsPrior")
        End Set
    End Property
    Private _SectionVIEmployeeBenefitsPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Employee Benefits - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIEmployeeBenefitsCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns Nothing until assigned.
            Return _SectionVIEmployeeBenefitsCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVIEmployeeBenefitsCurrent")
            _SectionVIEmployeeBenefitsCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIEmployeeBenefitsCurrent")
        End Set
    End Property
    Private _SectionVIEmployeeBenefitsCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Books and Supplies - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIBooksAndSuppliesPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Independent of SectionIVBooksAndSuppliesPrior; the two sections may report different
            ' amounts.
            Return _SectionVIBooksAndSuppliesPrior
        End Get
        Set
            ReportPropertyChanging("SectionVIBooksAndSuppliesPrior")
            _SectionVIBooksAndSuppliesPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIBooksAndSuppliesPrior")
        End Set
    End Property
    Private _SectionVIBooksAndSuppliesPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Books and Suppies - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIBooksAndSuppliesCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' The stored value is read back exactly; no rounding to whole dollars occurs here.
            Return _SectionVIBooksAndSuppliesCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVIBooksAndSuppliesCurrent")
            _SectionVIBooksAndSuppliesCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIBooksAndSuppliesCurrent")
        End Set
    End Property
    Private _SectionVIBooksAndSuppliesCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Services and Other Operating Expenses - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIServicesAndOtherOperatingExpensesPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Any Decimal is accepted, with no check against the matching Section IV line.
            Return _SectionVIServicesAndOtherOperatingExpensesPrior
        End Get
        Set
            ReportPropertyChanging("SectionVIServicesAndOtherOperatingExpensesPrior")
            _SectionVIServicesAndOtherOperatingExpensesPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIServicesAndOtherOperatingExpensesPrior")
        End Set
    End Property
    Private _SectionVIServicesAndOtherOperatingExpensesPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Services and Other Operating Expenses - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIServicesAndOtherOperatingExpensesCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Raises PropertyChanging and PropertyChanged under this exact name on every
            ' assignment.
            Return _SectionVIServicesAndOtherOperatingExpensesCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVIServicesAndOtherOperatingExpensesCurrent")
            _SectionVIServicesAndOtherOperatingExpensesCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIServicesAndOtherOperatingExpensesCurrent")
        End Set
    End Property
    Private _SectionVIServicesAndOtherOperatingExpensesCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Equipment and Capital Outlay - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIEquipmentCapitalOutlayPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Section VI holds equipment and capital outlay in this one pair, while Section IV
            ' splits it over several members; nothing maps one onto the other.
            Return _SectionVIEquipmentCapitalOutlayPrior
        End Get
        Set
            ReportPropertyChanging("SectionVIEquipmentCapitalOutlayPrior")
            _SectionVIEquipmentCapitalOutlayPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIEquipmentCapitalOutlayPrior")
        End Set
    End Property
    Private _SectionVIEquipmentCapitalOutlayPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Equipment and Capital Outlay - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIEquipmentCapitalOutlayCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns the stored amount, or Nothing when none was entered.
            Return _SectionVIEquipmentCapitalOutlayCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVIEquipmentCapitalOutlayCurrent")
            _SectionVIEquipmentCapitalOutlayCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIEquipmentCapitalOutlayCurrent")
        End Set
    End Property
    Private _SectionVIEquipmentCapitalOutlayCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Depreciation or Use Allowance -  Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIDepreciationOrUseAllowancePrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Stored independently of the Section IV depreciation pair.
            Return _SectionVIDepreciationOrUseAllowancePrior
        End Get
        Set
            ReportPropertyChanging("SectionVIDepreciationOrUseAllowancePrior")
            _SectionVIDepreciationOrUseAllowancePrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIDepreciationOrUseAllowancePrior")
        End Set
    End Property
    Private _SectionVIDepreciationOrUseAllowancePrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Depreciation or Use Allowance - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIDepreciationOrUseAllowanceCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Nothing is a valid stored value and is kept distinct from 0.
            Return _SectionVIDepreciationOrUseAllowanceCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVIDepreciationOrUseAllowanceCurrent")
            _SectionVIDepreciationOrUseAllowanceCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIDepreciationOrUseAllowanceCurrent")
        End Set
    End Property
    Private _SectionVIDepreciationOrUseAllowanceCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Indirect Costs - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIIndirectCostsPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Section VI has no percentage member; indirect costs here are entered only as amounts
            ' and are not derived from SectionIVIndirectCostsPercentage.
            Return _SectionVIIndirectCostsPrior
        End Get
        Set
            ReportPropertyChanging("SectionVIIndirectCostsPrior")
            _SectionVIIndirectCostsPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIIndirectCostsPrior")
        End Set
    End Property
    Private _SectionVIIndirectCostsPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Indirect Costs - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIIndirectCostsCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Changing this amount updates no total or percentage elsewhere in the entry.
            Return _SectionVIIndirectCostsCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVIIndirectCostsCurrent")
            _SectionVIIndirectCostsCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIIndirectCostsCurrent")
        End Set
    End Property
    Private _SectionVIIndirectCostsCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Nonreimbursable Capital Outlay - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVINonreimbursableCapitalOutlayPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Stored like the other amounts; nothing here excludes it from, or adds it to, any
            ' total.
            Return _SectionVINonreimbursableCapitalOutlayPrior
        End Get
        Set
            ReportPropertyChanging("SectionVINonreimbursableCapitalOutlayPrior")
            _SectionVINonreimbursableCapitalOutlayPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVINonreimbursableCapitalOutlayPrior")
        End Set
    End Property
    Private _SectionVINonreimbursableCapitalOutlayPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Nonreimbursable Capital Outlay - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVINonreimbursableCapitalOutlayCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns Nothing when not entered; totaling code must decide whether to skip it or
            ' count it as 0.
            Return _SectionVINonreimbursableCapitalOutlayCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVINonreimbursableCapitalOutlayCurrent")
            _SectionVINonreimbursableCapitalOutlayCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVINonreimbursableCapitalOutlayCurrent")
        End Set
    End Property
    Private _SectionVINonreimbursableCapitalOutlayCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Other Description
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIOtherDescription() As String
        Get
            ' The Section VI other-line description, with its own field apart from the Section III
            ' and Section V ones.
            Return _SectionVIOtherDescription
        End Get
        Set
            ReportPropertyChanging("SectionVIOtherDescription")
            ' Nothing is accepted because of the True argument; an empty string is stored as
            ' given.
            _SectionVIOtherDescription = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("SectionVIOtherDescription")
        End Set
    End Property
    Private _SectionVIOtherDescription As String

    ''' <summary>
    ''' Section VI - Other - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIOtherPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Tied to SectionVIOtherDescription only by naming; an amount here needs no
            ' description to be stored.
            Return _SectionVIOtherPrior
        End Get
        Set
            ReportPropertyChanging("SectionVIOtherPrior")
            _SectionVIOtherPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIOtherPrior")
        End Set
    End Property
    Private _SectionVIOtherPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section VI - Other - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionVIOtherCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Independent of the Prior amount; both, either or neither may be set.
            Return _SectionVIOtherCurrent
        End Get
        Set
            ReportPropertyChanging("SectionVIOtherCurrent")
            _SectionVIOtherCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionVIOtherCurrent")
        End Set
    End Property
    Private _SectionVIOtherCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Staff Training Total Cost - Current $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVTotalStaffTrainingCostCurrent() As Global.System.Nullable(Of Decimal)
        Get
            ' Declared before its Prior partner, which has no effect: mapping resolves members by
            ' name, and the data contract serializer orders members that have no explicit Order
            ' alphabetically, not by declaration.
            Return _SectionIVTotalStaffTrainingCostCurrent
        End Get
        Set
            ' Unlike the Section IV line amounts, this total is not grouped with them in code, and
            ' nothing here computes it from them.
            ReportPropertyChanging("SectionIVTotalStaffTrainingCostCurrent")
            _SectionIVTotalStaffTrainingCostCurrent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVTotalStaffTrainingCostCurrent")
        End Set
    End Property
    Private _SectionIVTotalStaffTrainingCostCurrent As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Section IV - Staff Training Total Cost - Prior $
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SectionIVTotalStaffTrainingCostPrior() As Global.System.Nullable(Of Decimal)
        Get
            ' Returns the stored prior staff-training total, or Nothing.
            Return _SectionIVTotalStaffTrainingCostPrior
        End Get
        Set
            ' Raises the same notification pair as the other amounts, even when the value is
            ' unchanged.
            ReportPropertyChanging("SectionIVTotalStaffTrainingCostPrior")
            _SectionIVTotalStaffTrainingCostPrior = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectionIVTotalStaffTrainingCostPrior")
        End Set
    End Property
    Private _SectionIVTotalStaffTrainingCostPrior As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' Third key member, declared last but as much part of the identity as the other two: entries
    ''' with the same FiscalYear and DivisionID but ProgramGroupID 3 and 4 are distinct to the
    ''' context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property ProgramGroupID() As Integer
        Get
            Return _ProgramGroupID
        End Get
        Set
            ' Same guard as the other keys: writing the value already held raises no notifications
            ' and leaves change tracking alone.
            If _ProgramGroupID <> Value Then
                ReportPropertyChanging("ProgramGroupID")
                ' SetValidValue returns the Integer unchanged; no range check is applied to the
                ' program group.
                _ProgramGroupID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ProgramGroupID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0 until assigned, and that 0 forms part of the entry's identity if no program
    ''' group is ever set.
    ''' </summary>
    Private _ProgramGroupID As Integer
End Class
