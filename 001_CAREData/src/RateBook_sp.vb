' Holds four kinds of rate-book rows as Entity Framework complex types: detail summaries with
' combined full-time-or-full-fee rates per period, per-date details with separate full-time,
' part-time and full-fee rates, age-band validation rows, and effective-date rows. No property in
' any of them is marked as an entity key, so these are value holders carried by an owning object
' or a query result, not rows tracked by identity. Each type has a shared Create factory that sets
' only its non-nullable properties through the public setters and leaves every nullable property
' at Nothing. Every setter uses the same pattern: a change notification on each side of a
' validated assignment, so values set through properties reach whatever tracks the owning object.
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' Serializable allows formatter-based serialization of the backing fields. The DataContract with
''' IsReference True makes DataContractSerializer write each object instance once and refer back to
''' it, so a graph that shares an instance keeps that sharing after a round trip. Only members
''' marked DataMember take part in that path.
''' </summary>
<Serializable()> _
<Runtime.Serialization.DataContract(IsReference:=True)> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="RateBook_subRateBookDetailItem")> _
Public Class RateBook_subRateBookDetailItem
    Inherits ComplexObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new RateBook_subRateBookDetailItem object.
    '''</summary>
    '''<param name="rateBookDetailID">Initial value of the RateBookDetailID property.</param>
    '''<param name="rateBookID">Initial value of the RateBookID property.</param>
    '''<param name="sortID">Initial value of the SortID property.</param>
    Public Shared Function CreateRateBook_subRateBookDetailItem(rateBookDetailID As Integer, rateBookID As Integer, sortID As Integer) As RateBook_subRateBookDetailItem
        ' The assignments go through the property setters rather than the backing fields, so each
        ' one raises the same change notifications as a later edit would. The description, the
        ' three dates, the two ages and all eight rates are not parameters and stay Nothing. For
        ' example, CreateRateBook_subRateBookDetailItem(7, 3, 1) gives RateBookDetailID 7,
        ' RateBookID 3, SortID 1 and a Nothing PartTimeRateDaily.
        Dim RateBook_subRateBookDetailItem As New RateBook_subRateBookDetailItem()
        RateBook_subRateBookDetailItem.RateBookDetailID = rateBookDetailID
        RateBook_subRateBookDetailItem.RateBookID = rateBookID
        RateBook_subRateBookDetailItem.SortID = sortID
        Return RateBook_subRateBookDetailItem
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' IsNullable False in the EDM attribute matches the non-nullable Integer type; an item made
    ''' with New instead of the factory reads 0 here until it is set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property RateBookDetailID As Integer
        Get
            Return _RateBookDetailID
        End Get
        Set(value As Integer)
            ' The Changing report comes before the field is written and the Changed report after
            ' it, so the ComplexObject base can notify its owner while the old value is still in
            ' place and again once the new one is stored. The string must be the property's exact
            ' name, because the notifications are keyed by it.
            ReportPropertyChanging("RateBookDetailID")
            ' For a value type, SetValidValue returns the value unchanged; the call keeps every
            ' setter in the same form as the string ones, where nullability is actually checked.
            _RateBookDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateBookDetailID")
        End Set
    End Property
    Private _RateBookDetailID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property RateBookID As Integer
        Get
            Return _RateBookID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("RateBookID")
            _RateBookID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateBookID")
        End Set
    End Property
    Private _RateBookID As Integer

    ''' <summary>
    ''' Unlike the two integers above, this column is declared nullable, so the factory leaves it
    ''' out and it starts as Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property RateBookDetailDescription As String
        Get
            Return _RateBookDetailDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("RateBookDetailDescription")
            ' The second argument True tells SetValidValue that Nothing is allowed, so clearing
            ' the description is accepted; with False, a Nothing value would be rejected with an
            ' exception.
            _RateBookDetailDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RateBookDetailDescription")
        End Set
    End Property
    Private _RateBookDetailDescription As String

    ''' <summary>
    ''' The three date properties are independent Nullable(Of Date) values and no setter compares
    ''' them, so any ordering among FirstEffectiveDate, LastEffectiveDate and InactiveDate has to be
    ''' kept by the code that fills them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FirstEffectiveDate As Nullable(Of Date)
        Get
            Return _FirstEffectiveDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("FirstEffectiveDate")
            _FirstEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FirstEffectiveDate")
        End Set
    End Property
    Private _FirstEffectiveDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property LastEffectiveDate As Nullable(Of Date)
        Get
            Return _LastEffectiveDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("LastEffectiveDate")
            _LastEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastEffectiveDate")
        End Set
    End Property
    Private _LastEffectiveDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property InactiveDate As Nullable(Of Date)
        Get
            Return _InactiveDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("InactiveDate")
            _InactiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InactiveDate")
        End Set
    End Property
    Private _InactiveDate As Nullable(Of Date)

    ''' <summary>
    ''' StartAge and StopAge are Decimal rather than Integer, so fractional ages such as 2.5 can be
    ''' stored. Both are nullable here and, like the dates, they are not checked against each other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property StartAge As Nullable(Of Decimal)
        Get
            Return _StartAge
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("StartAge")
            _StartAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartAge")
        End Set
    End Property
    Private _StartAge As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property StopAge As Nullable(Of Decimal)
        Get
            Return _StopAge
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("StopAge")
            _StopAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopAge")
        End Set
    End Property
    Private _StopAge As Nullable(Of Decimal)

    ''' <summary>
    ''' Each of the four periods (hourly, daily, weekly, monthly) has a pair of rates in this type:
    ''' one combined full-time-or-full-fee value and one part-time value, eight nullable Decimals in
    ''' all. RateBookDetail_subDetailItem below splits the combined value into separate full-time
    ''' and full-fee columns.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullTimeOrFullFeeRateHourly As Nullable(Of Decimal)
        Get
            Return _FullTimeOrFullFeeRateHourly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeOrFullFeeRateHourly")
            _FullTimeOrFullFeeRateHourly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeOrFullFeeRateHourly")
        End Set
    End Property
    Private _FullTimeOrFullFeeRateHourly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property PartTimeRateHourly As Nullable(Of Decimal)
        Get
            Return _PartTimeRateHourly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRateHourly")
            _PartTimeRateHourly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRateHourly")
        End Set
    End Property
    Private _PartTimeRateHourly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullTimeOrFullFeeRateDaily As Nullable(Of Decimal)
        Get
            Return _FullTimeOrFullFeeRateDaily
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeOrFullFeeRateDaily")
            _FullTimeOrFullFeeRateDaily = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeOrFullFeeRateDaily")
        End Set
    End Property
    Private _FullTimeOrFullFeeRateDaily As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property PartTimeRateDaily As Nullable(Of Decimal)
        Get
            Return _PartTimeRateDaily
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRateDaily")
            _PartTimeRateDaily = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRateDaily")
        End Set
    End Property
    Private _PartTimeRateDaily As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullTimeOrFullFeeRateWeekly As Nullable(Of Decimal)
        Get
            Return _FullTimeOrFullFeeRateWeekly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeOrFullFeeRateWeekly")
            _FullTimeOrFullFeeRateWeekly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeOrFullFeeRateWeekly")
        End Set
    End Property
    Private _FullTimeOrFullFeeRateWeekly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property PartTimeRateWeekly As Nullable(Of Decimal)
        Get
            Return _PartTimeRateWeekly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRateWeekly")
            _PartTimeRateWeekly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRateWeekly")
        End Set
    End Property
    Private _PartTimeRateWeekly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullTimeOrFullFeeRateMonthly As Nullable(Of Decimal)
        Get
            Return _FullTimeOrFullFeeRateMonthly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeOrFullFeeRateMonthly")
            _FullTimeOrFullFeeRateMonthly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeOrFullFeeRateMonthly")
        End Set
    End Property
    Private _FullTimeOrFullFeeRateMonthly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property PartTimeRateMonthly As Nullable(Of Decimal)
        Get
            Return _PartTimeRateMonthly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRateMonthly")
            _PartTimeRateMonthly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRateMonthly")
        End Set
    End Property
    Private _PartTimeRateMonthly As Nullable(Of Decimal)

    ''' <summary>
    ''' SortID is non-nullable and set by the factory. Nothing in this class orders items by it, so
    ''' any sorting is done by the code that reads a collection of these items.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property SortID As Integer
        Get
            Return _SortID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("SortID")
            _SortID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SortID")
        End Set
    End Property
    Private _SortID As Integer

    #End Region
End Class

''' <summary>
''' Per-date detail row. The factory requires RateBookDetailID and an EffectiveDate. For each of the
''' four periods the row carries three separate nullable rates (full-time, part-time, full-fee),
''' twelve in all, plus an age band and a string ID.
''' </summary>
<Serializable()> _
<Runtime.Serialization.DataContract(IsReference:=True)> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="RateBookDetail_subDetailItem")> _
Public Class RateBookDetail_subDetailItem
    Inherits ComplexObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new RateBookDetail_subDetailItem object.
    '''</summary>
    '''<param name="rateBookDetailID">Initial value of the RateBookDetailID property.</param>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    Public Shared Function CreateRateBookDetail_subDetailItem(rateBookDetailID As Integer, effectiveDate As Date) As RateBookDetail_subDetailItem
        ' Only RateBookDetailID and EffectiveDate are required. For example,
        ' CreateRateBookDetail_subDetailItem(12, d) leaves StartAge, StopAge, all twelve rates and
        ' ID as Nothing, and every assignment still passes through the notifying setters.
        Dim RateBookDetail_subDetailItem As New RateBookDetail_subDetailItem()
        RateBookDetail_subDetailItem.RateBookDetailID = rateBookDetailID
        RateBookDetail_subDetailItem.EffectiveDate = effectiveDate
        Return RateBookDetail_subDetailItem
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' RateBookDetailID appears under this exact name in three of the four types; the fourth spells
    ''' it ratebookdetailID.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property RateBookDetailID As Integer
        Get
            Return _RateBookDetailID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("RateBookDetailID")
            _RateBookDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateBookDetailID")
        End Set
    End Property
    Private _RateBookDetailID As Integer

    ''' <summary>
    ''' EffectiveDate is a non-nullable Date, so an instance built with New and never given a date
    ''' holds the default Date value rather than Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property EffectiveDate As Date
        Get
            Return _EffectiveDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    ''' <summary>
    ''' The age band here is nullable, unlike RateBookDetail_ValidateAge_Item, where both bounds are
    ''' required Decimals.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property StartAge As Nullable(Of Decimal)
        Get
            Return _StartAge
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("StartAge")
            _StartAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartAge")
        End Set
    End Property
    Private _StartAge As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property StopAge As Nullable(Of Decimal)
        Get
            Return _StopAge
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("StopAge")
            _StopAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopAge")
        End Set
    End Property
    Private _StopAge As Nullable(Of Decimal)

    ''' <summary>
    ''' Within each period the three rates are independent nullable values. A detail may carry a
    ''' full-time rate and leave the part-time or full-fee rate as Nothing, and no setter fills one
    ''' rate from another.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullTimeRateHourly As Nullable(Of Decimal)
        Get
            Return _FullTimeRateHourly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeRateHourly")
            _FullTimeRateHourly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRateHourly")
        End Set
    End Property
    Private _FullTimeRateHourly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property PartTimeRateHourly As Nullable(Of Decimal)
        Get
            Return _PartTimeRateHourly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRateHourly")
            _PartTimeRateHourly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRateHourly")
        End Set
    End Property
    Private _PartTimeRateHourly As Nullable(Of Decimal)

    ''' <summary>
    ''' Among the two detail types, only this one has FullFee columns of their own; in
    ''' RateBook_subRateBookDetailItem the full-fee value shares a column with full-time.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullFeeRateHourly As Nullable(Of Decimal)
        Get
            Return _FullFeeRateHourly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullFeeRateHourly")
            _FullFeeRateHourly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRateHourly")
        End Set
    End Property
    Private _FullFeeRateHourly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullTimeRateDaily As Nullable(Of Decimal)
        Get
            Return _FullTimeRateDaily
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeRateDaily")
            _FullTimeRateDaily = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRateDaily")
        End Set
    End Property
    Private _FullTimeRateDaily As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property PartTimeRateDaily As Nullable(Of Decimal)
        Get
            Return _PartTimeRateDaily
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRateDaily")
            _PartTimeRateDaily = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRateDaily")
        End Set
    End Property
    Private _PartTimeRateDaily As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullFeeRateDaily As Nullable(Of Decimal)
        Get
            Return _FullFeeRateDaily
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullFeeRateDaily")
            _FullFeeRateDaily = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRateDaily")
        End Set
    End Property
    Private _FullFeeRateDaily As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullTimeRateWeekly As Nullable(Of Decimal)
        Get
            Return _FullTimeRateWeekly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeRateWeekly")
            _FullTimeRateWeekly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRateWeekly")
        End Set
    End Property
    Private _FullTimeRateWeekly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property PartTimeRateWeekly As Nullable(Of Decimal)
        Get
            Return _PartTimeRateWeekly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRateWeekly")
            _PartTimeRateWeekly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRateWeekly")
        End Set
    End Property
    Private _PartTimeRateWeekly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullFeeRateWeekly As Nullable(Of Decimal)
        Get
            Return _FullFeeRateWeekly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullFeeRateWeekly")
            _FullFeeRateWeekly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRateWeekly")
        End Set
    End Property
    Private _FullFeeRateWeekly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullTimeRateMonthly As Nullable(Of Decimal)
        Get
            Return _FullTimeRateMonthly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeRateMonthly")
            _FullTimeRateMonthly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRateMonthly")
        End Set
    End Property
    Private _FullTimeRateMonthly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property PartTimeRateMonthly As Nullable(Of Decimal)
        Get
            Return _PartTimeRateMonthly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRateMonthly")
            _PartTimeRateMonthly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRateMonthly")
        End Set
    End Property
    Private _PartTimeRateMonthly As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullFeeRateMonthly As Nullable(Of Decimal)
        Get
            Return _FullFeeRateMonthly
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullFeeRateMonthly")
            _FullFeeRateMonthly = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRateMonthly")
        End Set
    End Property
    Private _FullFeeRateMonthly As Nullable(Of Decimal)

    ''' <summary>
    ''' ID is a nullable String, while the other identifiers in these types are Integers. It is not
    ''' a factory parameter and is not marked as an entity key.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID As String
        Get
            Return _ID
        End Get
        Set(value As String)
            ReportPropertyChanging("ID")
            ' Passing True lets ID be cleared to Nothing. The nullable Decimal and Date properties
            ' need no such flag, because Nullable(Of T) already carries the missing state.
            _ID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ID")
        End Set
    End Property
    Private _ID As String

    #End Region
End Class

''' <summary>
''' Age-validation row. Every value the factory takes (rate ID, detail ID, effective date, start
''' age, stop age) is non-nullable, while the rate type and the three rates are optional. Unlike the
''' two detail types, it holds one rate per category with no period in the name. RateTypeID is the
''' only nullable Integer among the four types.
''' </summary>
<Serializable()> _
<Runtime.Serialization.DataContract(IsReference:=True)> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="RateBookDetail_ValidateAge_Item")> _
Public Class RateBookDetail_ValidateAge_Item
    Inherits ComplexObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new RateBookDetail_ValidateAge_Item object.
    '''</summary>
    '''<param name="rateBookDetailRateID">Initial value of the RateBookDetailRateID property.</param>
    '''<param name="rateBookDetailID">Initial value of the RateBookDetailID property.</param>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    '''<param name="startAge">Initial value of the StartAge property.</param>
    '''<param name="stopAge">Initial value of the StopAge property.</param>
    Public Shared Function CreateRateBookDetail_ValidateAge_Item(rateBookDetailRateID As Integer, rateBookDetailID As Integer, effectiveDate As Date, startAge As Decimal, stopAge As Decimal) As RateBookDetail_ValidateAge_Item
        ' The five parameters cover all five non-nullable properties. For example, (40, 12, d, 0D,
        ' 2.5D) gives StartAge 0 and StopAge 2.5, with RateTypeID and all three rates left as
        ' Nothing. The factory does not compare the bounds, so a StartAge above StopAge is stored
        ' as given.
        Dim RateBookDetail_ValidateAge_Item As New RateBookDetail_ValidateAge_Item()
        RateBookDetail_ValidateAge_Item.RateBookDetailRateID = rateBookDetailRateID
        RateBookDetail_ValidateAge_Item.RateBookDetailID = rateBookDetailID
        RateBookDetail_ValidateAge_Item.EffectiveDate = effectiveDate
        RateBookDetail_ValidateAge_Item.StartAge = startAge
        RateBookDetail_ValidateAge_Item.StopAge = stopAge
        Return RateBookDetail_ValidateAge_Item
    End Function

    #End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property RateBookDetailRateID As Integer
        Get
            Return _RateBookDetailRateID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("RateBookDetailRateID")
            _RateBookDetailRateID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateBookDetailRateID")
        End Set
    End Property
    Private _RateBookDetailRateID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property RateBookDetailID As Integer
        Get
            Return _RateBookDetailID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("RateBookDetailID")
            _RateBookDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateBookDetailID")
        End Set
    End Property
    Private _RateBookDetailID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property EffectiveDate As Date
        Get
            Return _EffectiveDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    ''' <summary>
    ''' Here StartAge and StopAge are plain Decimals, so a band always has both bounds. An unset
    ''' bound reads as 0 rather than Nothing, so a 0 cannot be told apart from a value that was
    ''' never assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property StartAge As Decimal
        Get
            Return _StartAge
        End Get
        Set(value As Decimal)
            ' The setter does not compare the old and new values, so assigning the same value
            ' still raises both the changing and changed reports.
            ReportPropertyChanging("StartAge")
            _StartAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartAge")
        End Set
    End Property
    Private _StartAge As Decimal

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property StopAge As Decimal
        Get
            Return _StopAge
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("StopAge")
            _StopAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopAge")
        End Set
    End Property
    Private _StopAge As Decimal

    ''' <summary>
    ''' Nullable(Of Integer) lets a row carry no rate type; SetValidValue passes Nothing through
    ''' unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property RateTypeID As Nullable(Of Integer)
        Get
            Return _RateTypeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Nullable(Of Integer)

    ''' <summary>
    ''' FullTimeRate, PartTimeRate and FullFeeRate have no period in their names, unlike the rates
    ''' in the detail types, and the period they belong to is not stored in these three properties.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullTimeRate As Nullable(Of Decimal)
        Get
            Return _FullTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeRate")
            _FullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRate")
        End Set
    End Property
    Private _FullTimeRate As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property PartTimeRate As Nullable(Of Decimal)
        Get
            Return _PartTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeRate")
            _PartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRate")
        End Set
    End Property
    Private _PartTimeRate As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property FullFeeRate As Nullable(Of Decimal)
        Get
            Return _FullFeeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FullFeeRate")
            _FullFeeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRate")
        End Set
    End Property
    Private _FullFeeRate As Nullable(Of Decimal)

    #End Region
End Class

''' <summary>
''' Effective-date row. It pairs a required EffectiveDate with a required detail ID and an optional
''' InactiveDate, and it is the smallest of the four types, with no rates or ages.
''' </summary>
<Serializable()> _
<Runtime.Serialization.DataContract(IsReference:=True)> _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="RateBookEffectiveDate_Item")> _
Public Class RateBookEffectiveDate_Item
    Inherits ComplexObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new RateBookEffectiveDate_Item object.
    '''</summary>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    '''<param name="ratebookdetailID">Initial value of the ratebookdetailID property.</param>
    Public Shared Function CreateRateBookEffectiveDate_Item(effectiveDate As Date, ratebookdetailID As Integer) As RateBookEffectiveDate_Item
        ' Both required values are set here. InactiveDate stays Nothing until it is assigned, so a
        ' new item has an effective date but no inactive date.
        Dim RateBookEffectiveDate_Item As New RateBookEffectiveDate_Item()
        RateBookEffectiveDate_Item.EffectiveDate = effectiveDate
        RateBookEffectiveDate_Item.ratebookdetailID = ratebookdetailID
        Return RateBookEffectiveDate_Item
    End Function

    #End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property EffectiveDate As Date
        Get
            Return _EffectiveDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    ''' <summary>
    ''' The property is spelled ratebookdetailID, with a lowercase start, unlike RateBookDetailID in
    ''' the other types. DataMember uses the member name as the serialized name, which is
    ''' case-sensitive, and the notification strings below use this spelling, so a rename must
    ''' change them together.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property ratebookdetailID As Integer
        Get
            Return _ratebookdetailID
        End Get
        Set(value As Integer)
            ' The name passed here must stay identical to the property name, including its
            ' lowercase start.
            ReportPropertyChanging("ratebookdetailID")
            _ratebookdetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ratebookdetailID")
        End Set
    End Property
    Private _ratebookdetailID As Integer

    ''' <summary>
    ''' InactiveDate is optional and the setter does not compare it with EffectiveDate, so an item
    ''' can hold an inactive date that is earlier than its effective date.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Runtime.Serialization.DataMemberAttribute()> _
    Public Property InactiveDate As Nullable(Of Date)
        Get
            Return _InactiveDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("InactiveDate")
            _InactiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InactiveDate")
        End Set
    End Property
    Private _InactiveDate As Nullable(Of Date)

    #End Region
End Class
