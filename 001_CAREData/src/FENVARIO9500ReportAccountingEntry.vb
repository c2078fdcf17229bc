' Defines an Entity Framework entity that holds one accounting record for a report. It is keyed by
' division, fiscal year and program group, and carries paired prior and current decimal amounts
' grouped under sections III to VI, plus free-text labels for the "other" lines. Each value sits
' in a private backing field behind a mapped property. Each setter wraps its assignment in change
' notifications to the EntityObject base, so the context's change tracker sees every edit. The
' three key setters notify only when the value really changes, while every other setter notifies
' on each assignment. The shared factory returns an instance with the three key values already
' filled.
Imports System
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Marks the type for runtime binary serialization, which copies fields. The data-contract path set
''' up two lines below is separate and includes only the properties marked DataMember.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FENVARIO9500ReportAccountingEntry")>
<DataContractAttribute(IsReference:=True)>
Public Class FENVARIO9500ReportAccountingEntry
    Inherits EntityObject

    ''' <summary>
    ''' First part of the three-part key. Together with _FiscalYear and _ProgramGroupID it
    ''' identifies one record, so many records can share a division as long as the year or program
    ''' group differs.
    ''' </summary>
    Private _DivisionID As Integer
    ''' <summary>
    ''' Amount fields are Nullable(Of Decimal), so Nothing means no value was entered, which is not
    ''' the same as zero. Code that totals these values must decide how to treat Nothing, because
    ''' Visual Basic lifted arithmetic gives Nothing when any operand is Nothing: 100D plus an empty
    ''' amount yields Nothing, not 100.
    ''' </summary>
    Private _SectionIIIChildNutritionProgramsPrior As Nullable(Of Decimal)
    Private _SectionIIIChildNutritionProgramsCurrent As Nullable(Of Decimal)
    Private _SectionIIICountyMaintenanceOfEffortPrior As Nullable(Of Decimal)
    Private _SectionIIICountyMaintenanceOfEffortCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Label for the restricted "other" income line. This class applies no length or content check,
    ''' and Nothing is an accepted value.
    ''' </summary>
    Private _SectionIIIRestrictedIncomeOtherDescription As String
    Private _SectionIIIRestrictedIncomeOtherPrior As Nullable(Of Decimal)
    Private _SectionIIIRestrictedIncomeOtherCurrent As Nullable(Of Decimal)
    Private _SectionIIIFamilyFeesForCertifiedChildrenPrior As Nullable(Of Decimal)
    Private _SectionIIIFamilyFeesForCertifiedChildrenCurrent As Nullable(Of Decimal)
    Private _SectionIIIInterestEarnedOnChildDevPrior As Nullable(Of Decimal)
    Private _SectionIIIInterestEarnedOnChildDevCurrent As Nullable(Of Decimal)
    Private _SectionIIIFamilyFeesForNoncertifiedChildrenPrior As Nullable(Of Decimal)
    Private _SectionIIIFamilyFeesForNoncertifiedChildrenCurrent As Nullable(Of Decimal)
    Private _SectionIIIHeadStartPrior As Nullable(Of Decimal)
    Private _SectionIIIHeadStartCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' The unrestricted "other" line has its own label, separate from the restricted one declared
    ''' above, so each pair of amounts can carry its own text.
    ''' </summary>
    Private _SectionIIIUnrestrictedIncomeOtherDescription As String
    Private _SectionIIIUnrestrictedIncomeOtherPrior As Nullable(Of Decimal)
    Private _SectionIIIUnrestrictedIncomeOtherCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Section IV fields start here. Like sections III, V and VI they come in Prior and Current
    ''' pairs, one field for each period column. The two fields of a pair are stored and reported
    ''' independently of each other.
    ''' </summary>
    Private _SectionIVDirectPaymentsToProvidersPrior As Nullable(Of Decimal)
    Private _SectionIVDirectPaymentsToProvidersCurrent As Nullable(Of Decimal)
    Private _SectionIVCertificatedSalariesPrior As Nullable(Of Decimal)
    Private _SectionIVCertificatedSalariesCurrent As Nullable(Of Decimal)
    Private _SectionIVClassifiedSalariesPrior As Nullable(Of Decimal)
    Private _SectionIVClassifiedSalariesCurrent As Nullable(Of Decimal)
    Private _SectionIVEmployeeBenefitsPrior As Nullable(Of Decimal)
    Private _SectionIVEmployeeBenefitsCurrent As Nullable(Of Decimal)
    Private _SectionIVBooksAndSuppliesPrior As Nullable(Of Decimal)
    Private _SectionIVBooksAndSuppliesCurrent As Nullable(Of Decimal)
    Private _SectionIVServicesAndOtherOperatingExpensesPrior As Nullable(Of Decimal)
    Private _SectionIVServicesAndOtherOperatingExpensesCurrent As Nullable(Of Decimal)
    Private _SectionIVOtherApprovedCapitalOutlayPrior As Nullable(Of Decimal)
    Private _SectionIVOtherApprovedCapitalOutlayCurrent As Nullable(Of Decimal)
    Private _SectionIVNewEquipmentPrior As Nullable(Of Decimal)
    Private _SectionIVNewEquipmentCurrent As Nullable(Of Decimal)
    Private _SectionIVEquipmentReplacementPrior As Nullable(Of Decimal)
    Private _SectionIVEquipmentReplacementCurrent As Nullable(Of Decimal)
    Private _SectionIVDepreciationOrUseAllowancePrior As Nullable(Of Decimal)
    Private _SectionIVDepreciationOrUseAllowanceCurrent As Nullable(Of Decimal)
    Private _SectionIVStartUpExpensesPrior As Nullable(Of Decimal)
    Private _SectionIVStartUpExpensesCurrent As Nullable(Of Decimal)
    Private _SectionIVBudgetImpasseCreditPrior As Nullable(Of Decimal)
    Private _SectionIVBudgetImpasseCreditCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' The only amount field in the class without a Prior or Current twin. Nothing in this class
    ''' derives the indirect cost amounts from this percentage; each of those fields is written on
    ''' its own.
    ''' </summary>
    Private _SectionIVIndirectCostsPercentage As Nullable(Of Decimal)
    Private _SectionIVIndirectCostsPrior As Nullable(Of Decimal)
    Private _SectionIVIndirectCostsCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Totals are stored rather than computed. Changing a line item leaves these two values as they
    ''' were until some caller writes them again.
    ''' </summary>
    Private _SectionIVTotalAdministrativeCostPrior As Nullable(Of Decimal)
    Private _SectionIVTotalAdministrativeCostCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Section V fields hold only enhancement funding and an "other" line with its own label.
    ''' </summary>
    Private _SectionVEnhancementFundingPrior As Nullable(Of Decimal)
    Private _SectionVEnhancementFundingCurrent As Nullable(Of Decimal)
    Private _SectionVOtherDescription As String
    Private _SectionVOtherPrior As Nullable(Of Decimal)
    Private _SectionVOtherCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Section VI repeats several Section IV line names, such as salaries, benefits and supplies,
    ''' but in separate fields, so writing one section never changes the other.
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
    Private _SectionVIEquipmentCapitalOutlayPrior As Nullable(Of Decimal)
    Private _SectionVIEquipmentCapitalOutlayCurrent As Nullable(Of Decimal)
    Private _SectionVIDepreciationOrUseAllowancePrior As Nullable(Of Decimal)
    Private _SectionVIDepreciationOrUseAllowanceCurrent As Nullable(Of Decimal)
    Private _SectionVIIndirectCostsPrior As Nullable(Of Decimal)
    Private _SectionVIIndirectCostsCurrent As Nullable(Of Decimal)
    Private _SectionVINonreimbursableCapitalOutlayPrior As Nullable(Of Decimal)
    Private _SectionVINonreimbursableCapitalOutlayCurrent As Nullable(Of Decimal)
    Private _SectionVIOtherDescription As String
    Private _SectionVIOtherPrior As Nullable(Of Decimal)
    Private _SectionVIOtherCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' These Section III fields appear after Section VI in the declaration order, as do the
    ''' training cost fields and the last key field. Declaration order has no effect on behaviour,
    ''' because each property reports its own name explicitly.
    ''' </summary>
    Private _SectionIIITransferFromReservePrior As Nullable(Of Decimal)
    Private _SectionIIITransferFromReserveCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Second key part. It is a full Date rather than a year number, so the day and time-of-day
    ''' parts take part in key equality: two dates inside the same year but on different days give
    ''' different keys.
    ''' </summary>
    Private _FiscalYear As Date
    Private _SectionIVTotalStaffTrainingCostPrior As Nullable(Of Decimal)
    Private _SectionIVTotalStaffTrainingCostCurrent As Nullable(Of Decimal)
    ''' <summary>
    ''' Third key part. Like DivisionID it is a non-nullable Integer, so an instance that was never
    ''' assigned holds 0 here.
    ''' </summary>
    Private _ProgramGroupID As Integer

	#Region "Factory Method"

    ''' <summary>
    ''' Builds a new entity with the three non-nullable key values set, leaving every amount and
    ''' description at Nothing. For example, a call with 12, a fiscal-year date and 3 returns an
    ''' object whose key is (12, that date, 3) and whose other properties are all Nothing. The
    ''' object is not attached to any context by this call.
    ''' </summary>
    Public Shared Function CreateFENVARIO9500ReportAccountingEntry(ByVal divisionID As Integer, ByVal fiscalYear As Date, ByVal programGroupID As Integer) As FENVARIO9500ReportAccountingEntry
        ' The With initializer goes through the property setters rather than the raw fields, so
        ' the key setters' guard and notifications apply. Passing 0 or the default Date matches
        ' the new field's initial value, so that setter takes its no-change branch and raises
        ' nothing, with the same resulting state.
        Return New FENVARIO9500ReportAccountingEntry() With {.DivisionID = divisionID, .FiscalYear = fiscalYear, .ProgramGroupID = programGroupID}
    End Function

	#End Region

	#Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty True makes DivisionID part of the entity key, and IsNullable False forbids
    ''' Nothing. Because an Integer cannot be Nothing, an unset key simply holds 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DivisionID() As Integer
        Get
            ' Reads return the backing field directly and raise no notification, so a getter can
            ' be called any number of times without affecting tracking.
            Return _DivisionID
        End Get
        Set(ByVal value As Integer)
            ' The equality guard keeps a same-value assignment silent. This matters for key
            ' members: once an entity is tracked, Entity Framework rejects a reported change to a
            ' key property. Re-assigning the existing key must therefore not reach
            ' ReportPropertyChanging.
            If (_DivisionID <> value) Then
                ' Raised before the field changes, so the tracker can record the original value
                ' before it is overwritten.
                ReportPropertyChanging("DivisionID")
                ' For a plain Integer, SetValidValue returns the value unchanged. Routing through
                ' it keeps this setter the same shape as the nullable and string ones.
                _DivisionID = StructuralObject.SetValidValue(value)
                ' Raised after the write, so anything notified reads the new value.
                ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A non-key, nullable mapping: the column may hold Nothing, and this member plays no part in
    ''' identity. The remaining amount properties follow this same attribute pattern.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIChildNutritionProgramsPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIIIChildNutritionProgramsPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Non-key setters have no equality check. Assigning the value a property already holds
            ' still reports a change, so a tracked entity can end up marked modified after a write
            ' that altered nothing.
            ReportPropertyChanging("SectionIIIChildNutritionProgramsPrior")
            ' SetValidValue passes Nothing through for a Nullable(Of Decimal), so clearing an
            ' amount by assigning Nothing is a valid write.
            _SectionIIIChildNutritionProgramsPrior = StructuralObject.SetValidValue(value)
            ' Pairs with the ReportPropertyChanging call two lines up for the same member name.
            ' The tracker expects the two calls in this order, so a write must never report
            ' Changed without a preceding Changing.
            ReportPropertyChanged("SectionIIIChildNutritionProgramsPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIChildNutritionProgramsCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIIIChildNutritionProgramsCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' The string passed to each notification must match the property name exactly, since
            ' the tracker looks the member up by that name. Renaming a property means updating all
            ' three occurrences in its setter.
            ReportPropertyChanging("SectionIIIChildNutritionProgramsCurrent")
            _SectionIIIChildNutritionProgramsCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIChildNutritionProgramsCurrent")
        End Set
    End Property

    ''' <summary>
    ''' The county maintenance pair follows the same Prior and Current layout. Neither value
    ''' constrains the other, so a Current figure may be set while Prior stays Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIICountyMaintenanceOfEffortPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIIICountyMaintenanceOfEffortPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIICountyMaintenanceOfEffortPrior")
            _SectionIIICountyMaintenanceOfEffortPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIICountyMaintenanceOfEffortPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIICountyMaintenanceOfEffortCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIIICountyMaintenanceOfEffortCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIICountyMaintenanceOfEffortCurrent")
            _SectionIIICountyMaintenanceOfEffortCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIICountyMaintenanceOfEffortCurrent")
        End Set
    End Property

    ''' <summary>
    ''' String members carry the same attribute pair as the amounts. IsNullable True here agrees
    ''' with the True argument passed to SetValidValue in the setter below.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIRestrictedIncomeOtherDescription() As String
        Get
            Return _SectionIIIRestrictedIncomeOtherDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SectionIIIRestrictedIncomeOtherDescription")
            ' The True argument tells SetValidValue that Nothing is acceptable. Had it been False,
            ' assigning Nothing would raise an exception instead of storing it.
            _SectionIIIRestrictedIncomeOtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionIIIRestrictedIncomeOtherDescription")
        End Set
    End Property

    ''' <summary>
    ''' The restricted "other" amounts and the label declared with them are set independently, so an
    ''' amount can exist with no label and a label with no amount.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIRestrictedIncomeOtherPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIIIRestrictedIncomeOtherPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIRestrictedIncomeOtherPrior")
            _SectionIIIRestrictedIncomeOtherPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIRestrictedIncomeOtherPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIRestrictedIncomeOtherCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIIIRestrictedIncomeOtherCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIRestrictedIncomeOtherCurrent")
            _SectionIIIRestrictedIncomeOtherCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIRestrictedIncomeOtherCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Fees for certified and for noncertified children are kept in separate pairs. No combined fee
    ''' figure exists in this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIFamilyFeesForCertifiedChildrenPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIIIFamilyFeesForCertifiedChildrenPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenPrior")
            _SectionIIIFamilyFeesForCertifiedChildrenPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIFamilyFeesForCertifiedChildrenCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIIIFamilyFeesForCertifiedChildrenCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenCurrent")
            _SectionIIIFamilyFeesForCertifiedChildrenCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Interest earned is stored as entered. No rate or balance in this entity feeds into it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIInterestEarnedOnChildDevPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIIIInterestEarnedOnChildDevPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIInterestEarnedOnChildDevPrior")
            _SectionIIIInterestEarnedOnChildDevPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIInterestEarnedOnChildDevPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIInterestEarnedOnChildDevCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIIIInterestEarnedOnChildDevCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIInterestEarnedOnChildDevCurrent")
            _SectionIIIInterestEarnedOnChildDevCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIInterestEarnedOnChildDevCurrent")
        End Set
    End Property

    ''' <summary>
    ''' The noncertified fee pair mirrors the certified one above. The two are not summed anywhere
    ''' in this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIFamilyFeesForNoncertifiedChildrenPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIIIFamilyFeesForNoncertifiedChildrenPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIFamilyFeesForNoncertifiedChildrenPrior")
            _SectionIIIFamilyFeesForNoncertifiedChildrenPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIFamilyFeesForNoncertifiedChildrenPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIFamilyFeesForNoncertifiedChildrenCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIIIFamilyFeesForNoncertifiedChildrenCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIFamilyFeesForNoncertifiedChildrenCurrent")
            _SectionIIIFamilyFeesForNoncertifiedChildrenCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIFamilyFeesForNoncertifiedChildrenCurrent")
        End Set
    End Property

    ''' <summary>
    ''' The Head Start income pair is another independent Section III line with no relation enforced
    ''' to the other income fields.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIHeadStartPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIIIHeadStartPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIHeadStartPrior")
            _SectionIIIHeadStartPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIHeadStartPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIHeadStartCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIIIHeadStartCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIHeadStartCurrent")
            _SectionIIIHeadStartCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIHeadStartCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Label for the unrestricted "other" line. It is set through the nullable string path, so
    ''' Nothing clears it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIUnrestrictedIncomeOtherDescription() As String
        Get
            Return _SectionIIIUnrestrictedIncomeOtherDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherDescription")
            _SectionIIIUnrestrictedIncomeOtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherDescription")
        End Set
    End Property

    ''' <summary>
    ''' Unrestricted "other" amounts are independent of their label in the same way as the
    ''' restricted ones.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIUnrestrictedIncomeOtherPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIIIUnrestrictedIncomeOtherPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherPrior")
            _SectionIIIUnrestrictedIncomeOtherPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIIUnrestrictedIncomeOtherCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIIIUnrestrictedIncomeOtherCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherCurrent")
            _SectionIIIUnrestrictedIncomeOtherCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherCurrent")
        End Set
    End Property

    ''' <summary>
    ''' First Section IV line. Its Prior and Current values, like all others, accept any Decimal,
    ''' including negative numbers, because no sign or range rule is applied here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVDirectPaymentsToProvidersPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVDirectPaymentsToProvidersPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVDirectPaymentsToProvidersPrior")
            _SectionIVDirectPaymentsToProvidersPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVDirectPaymentsToProvidersPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVDirectPaymentsToProvidersCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVDirectPaymentsToProvidersCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVDirectPaymentsToProvidersCurrent")
            _SectionIVDirectPaymentsToProvidersCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVDirectPaymentsToProvidersCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Section IV certificated salaries is distinct from the Section VI field with the same line
    ''' name. Each is read and written only through its own property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVCertificatedSalariesPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVCertificatedSalariesPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVCertificatedSalariesPrior")
            _SectionIVCertificatedSalariesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVCertificatedSalariesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVCertificatedSalariesCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVCertificatedSalariesCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVCertificatedSalariesCurrent")
            _SectionIVCertificatedSalariesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVCertificatedSalariesCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Classified salaries in Section IV, again separate from its Section VI namesake.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVClassifiedSalariesPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVClassifiedSalariesPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVClassifiedSalariesPrior")
            _SectionIVClassifiedSalariesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVClassifiedSalariesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVClassifiedSalariesCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVClassifiedSalariesCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVClassifiedSalariesCurrent")
            _SectionIVClassifiedSalariesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVClassifiedSalariesCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Employee benefits are stored as an amount, not as a rate applied to the salary fields, so
    ''' changing salaries does not move this value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVEmployeeBenefitsPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVEmployeeBenefitsPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVEmployeeBenefitsPrior")
            _SectionIVEmployeeBenefitsPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVEmployeeBenefitsPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVEmployeeBenefitsCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVEmployeeBenefitsCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVEmployeeBenefitsCurrent")
            _SectionIVEmployeeBenefitsCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVEmployeeBenefitsCurrent")
        End Set
    End Property

    ''' <summary>
    ''' The books and supplies pair has the same independent Prior and Current layout as the other
    ''' Section IV lines.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVBooksAndSuppliesPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVBooksAndSuppliesPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVBooksAndSuppliesPrior")
            _SectionIVBooksAndSuppliesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVBooksAndSuppliesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVBooksAndSuppliesCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVBooksAndSuppliesCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVBooksAndSuppliesCurrent")
            _SectionIVBooksAndSuppliesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVBooksAndSuppliesCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Services and other operating expenses, a separate field from the Section VI line of the same
    ''' name.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVServicesAndOtherOperatingExpensesPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVServicesAndOtherOperatingExpensesPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVServicesAndOtherOperatingExpensesPrior")
            _SectionIVServicesAndOtherOperatingExpensesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVServicesAndOtherOperatingExpensesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVServicesAndOtherOperatingExpensesCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVServicesAndOtherOperatingExpensesCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVServicesAndOtherOperatingExpensesCurrent")
            _SectionIVServicesAndOtherOperatingExpensesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVServicesAndOtherOperatingExpensesCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Section IV keeps capital spending in three pairs: other approved capital outlay, new
    ''' equipment and equipment replacement. This class does not add them together.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVOtherApprovedCapitalOutlayPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVOtherApprovedCapitalOutlayPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVOtherApprovedCapitalOutlayPrior")
            _SectionIVOtherApprovedCapitalOutlayPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVOtherApprovedCapitalOutlayPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVOtherApprovedCapitalOutlayCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVOtherApprovedCapitalOutlayCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVOtherApprovedCapitalOutlayCurrent")
            _SectionIVOtherApprovedCapitalOutlayCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVOtherApprovedCapitalOutlayCurrent")
        End Set
    End Property

    ''' <summary>
    ''' The new equipment pair is one of the three Section IV capital lines. Section VI instead
    ''' holds a single equipment capital outlay pair.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVNewEquipmentPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVNewEquipmentPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVNewEquipmentPrior")
            _SectionIVNewEquipmentPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVNewEquipmentPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVNewEquipmentCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVNewEquipmentCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVNewEquipmentCurrent")
            _SectionIVNewEquipmentCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVNewEquipmentCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Equipment replacement is stored apart from new equipment, so a caller wanting total
    ''' equipment spending must add both pairs itself.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVEquipmentReplacementPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVEquipmentReplacementPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVEquipmentReplacementPrior")
            _SectionIVEquipmentReplacementPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVEquipmentReplacementPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVEquipmentReplacementCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVEquipmentReplacementCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVEquipmentReplacementCurrent")
            _SectionIVEquipmentReplacementCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVEquipmentReplacementCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Section IV depreciation or use allowance, not linked to the Section VI field of the same
    ''' name.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVDepreciationOrUseAllowancePrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVDepreciationOrUseAllowancePrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVDepreciationOrUseAllowancePrior")
            _SectionIVDepreciationOrUseAllowancePrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVDepreciationOrUseAllowancePrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVDepreciationOrUseAllowanceCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVDepreciationOrUseAllowanceCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVDepreciationOrUseAllowanceCurrent")
            _SectionIVDepreciationOrUseAllowanceCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVDepreciationOrUseAllowanceCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Start-up expenses are stored as entered, with no link to any other line.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVStartUpExpensesPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVStartUpExpensesPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVStartUpExpensesPrior")
            _SectionIVStartUpExpensesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVStartUpExpensesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVStartUpExpensesCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVStartUpExpensesCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVStartUpExpensesCurrent")
            _SectionIVStartUpExpensesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVStartUpExpensesCurrent")
        End Set
    End Property

    ''' <summary>
    ''' The budget impasse credit pair accepts any Decimal. Whether a credit is entered as a
    ''' positive or negative number is not decided in this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVBudgetImpasseCreditPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVBudgetImpasseCreditPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVBudgetImpasseCreditPrior")
            _SectionIVBudgetImpasseCreditPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVBudgetImpasseCreditPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVBudgetImpasseCreditCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVBudgetImpasseCreditCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVBudgetImpasseCreditCurrent")
            _SectionIVBudgetImpasseCreditCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVBudgetImpasseCreditCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Stored as whatever Decimal the caller supplies. This class fixes neither the scale, for
    ''' example whether ten percent is written 10 or 0.10, nor any upper or lower bound.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVIndirectCostsPercentage() As Nullable(Of Decimal)
        Get
            Return _SectionIVIndirectCostsPercentage
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVIndirectCostsPercentage")
            _SectionIVIndirectCostsPercentage = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVIndirectCostsPercentage")
        End Set
    End Property

    ''' <summary>
    ''' Indirect cost amounts are written directly. They are not computed from the percentage above,
    ''' so the two can disagree if only one is updated.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVIndirectCostsPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVIndirectCostsPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVIndirectCostsPrior")
            _SectionIVIndirectCostsPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVIndirectCostsPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVIndirectCostsCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVIndirectCostsCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVIndirectCostsCurrent")
            _SectionIVIndirectCostsCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVIndirectCostsCurrent")
        End Set
    End Property

    ''' <summary>
    ''' A stored total for Section IV administrative cost. It is whatever value was last assigned,
    ''' not a sum kept in step with the line items.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVTotalAdministrativeCostPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVTotalAdministrativeCostPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVTotalAdministrativeCostPrior")
            _SectionIVTotalAdministrativeCostPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVTotalAdministrativeCostPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVTotalAdministrativeCostCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVTotalAdministrativeCostCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVTotalAdministrativeCostCurrent")
            _SectionIVTotalAdministrativeCostCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVTotalAdministrativeCostCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Section V enhancement funding pair. It is stored independently of Section III income.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVEnhancementFundingPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVEnhancementFundingPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVEnhancementFundingPrior")
            _SectionVEnhancementFundingPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVEnhancementFundingPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVEnhancementFundingCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVEnhancementFundingCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVEnhancementFundingCurrent")
            _SectionVEnhancementFundingCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVEnhancementFundingCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Label for the Section V "other" line, following the same nullable string handling as the
    ''' Section III labels.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVOtherDescription() As String
        Get
            Return _SectionVOtherDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SectionVOtherDescription")
            _SectionVOtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionVOtherDescription")
        End Set
    End Property

    ''' <summary>
    ''' The Section V "other" amounts have no required tie to their label.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVOtherPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVOtherPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVOtherPrior")
            _SectionVOtherPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVOtherPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVOtherCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVOtherCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVOtherCurrent")
            _SectionVOtherCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVOtherCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Section VI starts here with certificated salaries. These fields mirror several Section IV
    ''' names but are wholly separate storage.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVICertificatedSalariesPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVICertificatedSalariesPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVICertificatedSalariesPrior")
            _SectionVICertificatedSalariesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVICertificatedSalariesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVICertificatedSalariesCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVICertificatedSalariesCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVICertificatedSalariesCurrent")
            _SectionVICertificatedSalariesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVICertificatedSalariesCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIClassifiedSalariesPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVIClassifiedSalariesPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIClassifiedSalariesPrior")
            _SectionVIClassifiedSalariesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIClassifiedSalariesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIClassifiedSalariesCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVIClassifiedSalariesCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIClassifiedSalariesCurrent")
            _SectionVIClassifiedSalariesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIClassifiedSalariesCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Section VI employee benefits, an amount rather than a rate, independent of the Section VI
    ''' salary fields.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIEmployeeBenefitsPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVIEmployeeBenefitsPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIEmployeeBenefitsPrior")
            _SectionVIEmployeeBenefitsPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIEmployeeBenefitsPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIEmployeeBenefitsCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVIEmployeeBenefitsCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIEmployeeBenefitsCurrent")
            _SectionVIEmployeeBenefitsCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIEmployeeBenefitsCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIBooksAndSuppliesPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVIBooksAndSuppliesPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIBooksAndSuppliesPrior")
            _SectionVIBooksAndSuppliesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIBooksAndSuppliesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIBooksAndSuppliesCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVIBooksAndSuppliesCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIBooksAndSuppliesCurrent")
            _SectionVIBooksAndSuppliesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIBooksAndSuppliesCurrent")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIServicesAndOtherOperatingExpensesPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVIServicesAndOtherOperatingExpensesPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIServicesAndOtherOperatingExpensesPrior")
            _SectionVIServicesAndOtherOperatingExpensesPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIServicesAndOtherOperatingExpensesPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIServicesAndOtherOperatingExpensesCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVIServicesAndOtherOperatingExpensesCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIServicesAndOtherOperatingExpensesCurrent")
            _SectionVIServicesAndOtherOperatingExpensesCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIServicesAndOtherOperatingExpensesCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Section VI keeps equipment capital outlay as a single pair, unlike the three capital pairs
    ''' in Section IV.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIEquipmentCapitalOutlayPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVIEquipmentCapitalOutlayPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIEquipmentCapitalOutlayPrior")
            _SectionVIEquipmentCapitalOutlayPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIEquipmentCapitalOutlayPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIEquipmentCapitalOutlayCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVIEquipmentCapitalOutlayCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIEquipmentCapitalOutlayCurrent")
            _SectionVIEquipmentCapitalOutlayCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIEquipmentCapitalOutlayCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Section VI depreciation or use allowance, a separate field from Section IV's.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIDepreciationOrUseAllowancePrior() As Nullable(Of Decimal)
        Get
            Return _SectionVIDepreciationOrUseAllowancePrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIDepreciationOrUseAllowancePrior")
            _SectionVIDepreciationOrUseAllowancePrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIDepreciationOrUseAllowancePrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIDepreciationOrUseAllowanceCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVIDepreciationOrUseAllowanceCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIDepreciationOrUseAllowanceCurrent")
            _SectionVIDepreciationOrUseAllowanceCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIDepreciationOrUseAllowanceCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Section VI indirect costs have no matching percentage field, so only amounts are held for
    ''' this section.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIIndirectCostsPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVIIndirectCostsPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIIndirectCostsPrior")
            _SectionVIIndirectCostsPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIIndirectCostsPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIIndirectCostsCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVIIndirectCostsCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIIndirectCostsCurrent")
            _SectionVIIndirectCostsCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIIndirectCostsCurrent")
        End Set
    End Property

    ''' <summary>
    ''' The nonreimbursable capital outlay pair exists only in Section VI. Nothing here subtracts it
    ''' from, or adds it to, other lines.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVINonreimbursableCapitalOutlayPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVINonreimbursableCapitalOutlayPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVINonreimbursableCapitalOutlayPrior")
            _SectionVINonreimbursableCapitalOutlayPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVINonreimbursableCapitalOutlayPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVINonreimbursableCapitalOutlayCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVINonreimbursableCapitalOutlayCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVINonreimbursableCapitalOutlayCurrent")
            _SectionVINonreimbursableCapitalOutlayCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVINonreimbursableCapitalOutlayCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Label for the Section VI "other" line. It is set through the nullable string path like the
    ''' other three labels.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIOtherDescription() As String
        Get
            Return _SectionVIOtherDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SectionVIOtherDescription")
            _SectionVIOtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SectionVIOtherDescription")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIOtherPrior() As Nullable(Of Decimal)
        Get
            Return _SectionVIOtherPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIOtherPrior")
            _SectionVIOtherPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIOtherPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionVIOtherCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionVIOtherCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionVIOtherCurrent")
            _SectionVIOtherCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionVIOtherCurrent")
        End Set
    End Property

    ''' <summary>
    ''' A Section III transfer-from-reserve pair declared late in the class. It behaves the same as
    ''' the earlier Section III amounts.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIITransferFromReservePrior() As Nullable(Of Decimal)
        Get
            Return _SectionIIITransferFromReservePrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIITransferFromReservePrior")
            _SectionIIITransferFromReservePrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIITransferFromReservePrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIIITransferFromReserveCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIIITransferFromReserveCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIIITransferFromReserveCurrent")
            _SectionIIITransferFromReserveCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIIITransferFromReserveCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Second key member. Marked non-nullable, and as a Date value it always holds some date,
    ''' DateTime.MinValue when never assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FiscalYear() As Date
        Get
            Return _FiscalYear
        End Get
        Set(ByVal value As Date)
            ' The Date inequality compares full date and time values, so assigning the same
            ' calendar day with a different time still counts as a change and, on a tracked
            ' entity, attempts a key modification.
            If (_FiscalYear <> value) Then
                ReportPropertyChanging("FiscalYear")
                _FiscalYear = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FiscalYear")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Section IV staff training cost totals are stored values, kept apart from the
    ''' administrative cost totals.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVTotalStaffTrainingCostPrior() As Nullable(Of Decimal)
        Get
            Return _SectionIVTotalStaffTrainingCostPrior
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVTotalStaffTrainingCostPrior")
            _SectionIVTotalStaffTrainingCostPrior = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVTotalStaffTrainingCostPrior")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SectionIVTotalStaffTrainingCostCurrent() As Nullable(Of Decimal)
        Get
            Return _SectionIVTotalStaffTrainingCostCurrent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("SectionIVTotalStaffTrainingCostCurrent")
            _SectionIVTotalStaffTrainingCostCurrent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SectionIVTotalStaffTrainingCostCurrent")
        End Set
    End Property

    ''' <summary>
    ''' Third key member. It shares the key rules of DivisionID: it is non-nullable, it is 0 when
    ''' unset, and its setter is guarded against same-value writes.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProgramGroupID() As Integer
        Get
            Return _ProgramGroupID
        End Get
        Set(ByVal value As Integer)
            ' Same guard as the other key setters. Leaving it out would let a harmless
            ' re-assignment of the current value on a tracked entity be reported as a key change.
            If (_ProgramGroupID <> value) Then
                ReportPropertyChanging("ProgramGroupID")
                _ProgramGroupID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ProgramGroupID")
            End If
        End Set
    End Property

	#End Region
End Class
