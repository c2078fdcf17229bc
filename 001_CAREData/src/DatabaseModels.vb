' Defines Entity Framework complex types that carry the rows returned by stored-procedure or
' function imports. There is one class per result shape, and each is registered under the CAREData
' namespace through EdmComplexType. Every class derives from ComplexObject and follows the same
' pattern: a shared Create factory fills only the properties marked IsNullable:=False, and each
' property setter passes the incoming value through StructuralObject.SetValidValue between a
' ReportPropertyChanging and a ReportPropertyChanged call. The attribute names and nullability
' flags must match the conceptual model entries they map to. The classes share no state, and the
' only ordering needed is to construct an instance before setting it.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Holds one result row of the evening/weekend percent calculation, with schedule, child, provider,
''' date and flag columns side by side. Serializable permits runtime serialization, and
''' DataContract(IsReference:=True) makes the data contract serializer keep object identity, so an
''' instance reached twice in a graph is written once and referenced afterwards.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="sfrmTimeSheetEdit_CalculateEveningWeekendPercent_Result"), DataContract(IsReference:=True)> _
Public Class sfrmTimeSheetEdit_CalculateEveningWeekendPercent_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Sets exactly the thirteen properties declared IsNullable:=False. Every nullable property
    ''' (BirthDate, ChildAge, the optional dates, both weekly hour totals and EveningWeekendPercent)
    ''' stays Nothing. Assignment runs through the property setters, so a paymentTypeCodeValue of
    ''' Nothing throws from SetValidValue(value, False) instead of returning a partly filled object.
    ''' Example: passing scheduleIDValue 7 and rMRMultiplierValue 1.5 gives ScheduleID = 7,
    ''' RMRMultiplier = 1.5 and EveningWeekendPercent.HasValue = False.
    ''' </summary>
    Public Shared Function CreatesfrmTimeSheetEdit_CalculateEveningWeekendPercent_Result(ByVal scheduleIDValue As Integer, ByVal childIDValue As Integer, ByVal providerIDValue As Integer, ByVal scheduleEffectiveDateValue As Date, ByVal paymentTypeCodeValue As String, ByVal specialNeedsValue As Boolean, ByVal weekendValue As Boolean, ByVal eveningValue As Boolean, ByVal exceptionalNeedsValue As Boolean, ByVal severelyHandicappedValue As Boolean, ByVal eveningWeekend25To50Value As Boolean, ByVal eveningWeekendMoreThan50Value As Boolean, ByVal rMRMultiplierValue As Decimal) As sfrmTimeSheetEdit_CalculateEveningWeekendPercent_Result
        Return New sfrmTimeSheetEdit_CalculateEveningWeekendPercent_Result() With {.ScheduleID = scheduleIDValue, .ChildID = childIDValue, .ProviderID = providerIDValue, .ScheduleEffectiveDate = scheduleEffectiveDateValue, .PaymentTypeCode = paymentTypeCodeValue, .SpecialNeeds = specialNeedsValue, .Weekend = weekendValue, .Evening = eveningValue, .ExceptionalNeeds = exceptionalNeedsValue, .SeverelyHandicapped = severelyHandicappedValue, .EveningWeekend25To50 = eveningWeekend25To50Value, .EveningWeekendMoreThan50 = eveningWeekendMoreThan50Value, .RMRMultiplier = rMRMultiplierValue}
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty:=False because a complex type has no key of its own. IsNullable:=False
    ''' pairs with the plain Integer type, so a NULL from the source cannot be represented here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ScheduleID As Integer
        Get
            Return _ScheduleID
        End Get
        Set(ByVal value As Integer)
            ' ReportPropertyChanging must run while the field still holds the old value, so that
            ' any parent change tracker can capture it. ReportPropertyChanged follows the store so
            ' the new value is recorded. Swapping the two calls, or writing the backing field
            ' directly, would bypass that notification. Every setter in this document repeats this
            ' order.
            ReportPropertyChanging("ScheduleID")
            ' For value types SetValidValue hands the value back unchanged; only the String
            ' overload used further down enforces nullability.
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ChildID As Integer
        Get
            Return _ChildID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer

    ''' <summary>
    ''' Nullable(Of Date) together with IsNullable:=True lets a NULL column arrive as Nothing.
    ''' Callers must test HasValue before reading Value, or an InvalidOperationException follows.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property BirthDate As Nullable(Of Date)
        Get
            Return _BirthDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("BirthDate")
            _BirthDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BirthDate")
        End Set
    End Property
    Private _BirthDate As Nullable(Of Date)

    ''' <summary>
    ''' Decimal rather than Integer, so a fractional value from the source is kept as returned
    ''' instead of being truncated.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ChildAge As Nullable(Of Decimal)
        Get
            Return _ChildAge
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ChildAge")
            _ChildAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildAge")
        End Set
    End Property
    Private _ChildAge As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ProviderID As Integer
        Get
            Return _ProviderID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    ''' <summary>
    ''' StartDate and StopDate are independent nullable values. This class checks no ordering
    ''' between them, so a consumer comparing them must allow for either being Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property StartDate As Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property StopDate As Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)

    ''' <summary>
    ''' Regular and vacation hours are stored separately and never summed here. Either may be
    ''' Nothing, and adding a Nothing operand yields Nothing, not the other total.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property WeeklyHoursRegular As Nullable(Of Decimal)
        Get
            Return _WeeklyHoursRegular
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("WeeklyHoursRegular")
            _WeeklyHoursRegular = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHoursRegular")
        End Set
    End Property
    Private _WeeklyHoursRegular As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property WeeklyHoursVacation As Nullable(Of Decimal)
        Get
            Return _WeeklyHoursVacation
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("WeeklyHoursVacation")
            _WeeklyHoursVacation = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHoursVacation")
        End Set
    End Property
    Private _WeeklyHoursVacation As Nullable(Of Decimal)

    ''' <summary>
    ''' Unlike the other dates, this one is a plain Date. An instance built with New and never
    ''' assigned holds Date.MinValue rather than Nothing, so the factory is the way to guarantee a
    ''' real value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ScheduleEffectiveDate As Date
        Get
            Return _ScheduleEffectiveDate
        End Get
        Set(ByVal value As Date)
            ReportPropertyChanging("ScheduleEffectiveDate")
            _ScheduleEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleEffectiveDate")
        End Set
    End Property
    Private _ScheduleEffectiveDate As Date

    ''' <summary>
    ''' Nullable like the other optional dates; Nothing means the row carried no value for this
    ''' column.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CalendarDate As Nullable(Of Date)
        Get
            Return _CalendarDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("CalendarDate")
            _CalendarDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalendarDate")
        End Set
    End Property
    Private _CalendarDate As Nullable(Of Date)

    ''' <summary>
    ''' Paired with MultiplierEffectiveDate below; each may be Nothing independently of the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RMREffectiveDate As Nullable(Of Date)
        Get
            Return _RMREffectiveDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("RMREffectiveDate")
            _RMREffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RMREffectiveDate")
        End Set
    End Property
    Private _RMREffectiveDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property MultiplierEffectiveDate As Nullable(Of Date)
        Get
            Return _MultiplierEffectiveDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("MultiplierEffectiveDate")
            _MultiplierEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MultiplierEffectiveDate")
        End Set
    End Property
    Private _MultiplierEffectiveDate As Nullable(Of Date)

    ''' <summary>
    ''' The only String in this class marked non-nullable. An empty string is accepted; only Nothing
    ''' is rejected.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property PaymentTypeCode As String
        Get
            Return _PaymentTypeCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PaymentTypeCode")
            ' The False argument tells SetValidValue that null is not allowed, so assigning
            ' Nothing raises a ConstraintException before ReportPropertyChanged runs, and the old
            ' value stays in place.
            _PaymentTypeCode = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("PaymentTypeCode")
        End Set
    End Property
    Private _PaymentTypeCode As String

    ''' <summary>
    ''' The one nullable Decimal among the evening/weekend columns. A missing percent reads as
    ''' Nothing rather than 0, so arithmetic on it must handle the Nothing case explicitly.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property EveningWeekendPercent As Nullable(Of Decimal)
        Get
            Return _EveningWeekendPercent
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("EveningWeekendPercent")
            _EveningWeekendPercent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EveningWeekendPercent")
        End Set
    End Property
    Private _EveningWeekendPercent As Nullable(Of Decimal)

    ''' <summary>
    ''' The Boolean flags default to False on a fresh instance until set, either by the factory or
    ''' by materialization.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property SpecialNeeds As Boolean
        Get
            Return _SpecialNeeds
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("SpecialNeeds")
            _SpecialNeeds = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SpecialNeeds")
        End Set
    End Property
    Private _SpecialNeeds As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property Weekend As Boolean
        Get
            Return _Weekend
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Weekend")
            _Weekend = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Weekend")
        End Set
    End Property
    Private _Weekend As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property Evening As Boolean
        Get
            Return _Evening
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Evening")
            _Evening = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Evening")
        End Set
    End Property
    Private _Evening As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ExceptionalNeeds As Boolean
        Get
            Return _ExceptionalNeeds
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("ExceptionalNeeds")
            _ExceptionalNeeds = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ExceptionalNeeds")
        End Set
    End Property
    Private _ExceptionalNeeds As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property SeverelyHandicapped As Boolean
        Get
            Return _SeverelyHandicapped
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("SeverelyHandicapped")
            _SeverelyHandicapped = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SeverelyHandicapped")
        End Set
    End Property
    Private _SeverelyHandicapped As Boolean

    ''' <summary>
    ''' EveningWeekend25To50 and EveningWeekendMoreThan50 are separate columns. Nothing in this
    ''' class ties one to the other, so consumers should read each flag on its own.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property EveningWeekend25To50 As Boolean
        Get
            Return _EveningWeekend25To50
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("EveningWeekend25To50")
            _EveningWeekend25To50 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EveningWeekend25To50")
        End Set
    End Property
    Private _EveningWeekend25To50 As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property EveningWeekendMoreThan50 As Boolean
        Get
            Return _EveningWeekendMoreThan50
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("EveningWeekendMoreThan50")
            _EveningWeekendMoreThan50 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EveningWeekendMoreThan50")
        End Set
    End Property
    Private _EveningWeekendMoreThan50 As Boolean

    ''' <summary>
    ''' Non-nullable Decimal. An instance created with New and never set holds 0, so a product
    ''' computed with it before assignment also comes out 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property RMRMultiplier As Decimal
        Get
            Return _RMRMultiplier
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("RMRMultiplier")
            _RMRMultiplier = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RMRMultiplier")
        End Set
    End Property
    Private _RMRMultiplier As Decimal

#End Region
End Class

''' <summary>
''' Result shape with a non-nullable Integer EveningWeekend column and a nullable Decimal Total. The
''' same Serializable and DataContract reference-preservation settings apply as on the other types.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="sfrmTimeSheetEntry_TotalEveningWeekend_Result"), DataContract(IsReference:=True)> _
Public Class sfrmTimeSheetEntry_TotalEveningWeekend_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Only EveningWeekend is required, so Total starts as Nothing. Example: passing 1 gives
    ''' EveningWeekend = 1 and Total.HasValue = False until Total is assigned.
    ''' </summary>
    Public Shared Function CreatesfrmTimeSheetEntry_TotalEveningWeekend_Result(ByVal eveningWeekendValue As Integer) As sfrmTimeSheetEntry_TotalEveningWeekend_Result
        Return New sfrmTimeSheetEntry_TotalEveningWeekend_Result() With {.EveningWeekend = eveningWeekendValue}
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property EveningWeekend As Integer
        Get
            Return _EveningWeekend
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("EveningWeekend")
            _EveningWeekend = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EveningWeekend")
        End Set
    End Property
    Private _EveningWeekend As Integer

    ''' <summary>
    ''' Total is Nothing when the source returns NULL. Treating that as 0 is the caller's choice,
    ''' not this class's.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Total As Nullable(Of Decimal)
        Get
            Return _Total
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("Total")
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
    Private _Total As Nullable(Of Decimal)

#End Region
End Class

''' <summary>
''' Result shape of two non-nullable Integer columns, ChildID and TSEPreventDate. Both must be
''' supplied to the factory.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="sfrmTimeSheetEntry_ValidateCalculationDates_Result"), DataContract(IsReference:=True)> _
Public Class sfrmTimeSheetEntry_ValidateCalculationDates_Result
    Inherits ComplexObject

#Region "Factory Method"

    Public Shared Function CreatesfrmTimeSheetEntry_ValidateCalculationDates_Result(ByVal childIDValue As Integer, ByVal tSEPreventDateValue As Integer) As sfrmTimeSheetEntry_ValidateCalculationDates_Result
        ' Both values go through the setters, so property change notification fires for each, just
        ' as in the other factories.
        Return New sfrmTimeSheetEntry_ValidateCalculationDates_Result() With {.ChildID = childIDValue, .TSEPreventDate = tSEPreventDateValue}
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ChildID As Integer
        Get
            Return _ChildID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer

    ''' <summary>
    ''' Declared as Integer despite its name, so consumers compare it numerically and cannot treat
    ''' it as a Date without a conversion of their own.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property TSEPreventDate As Integer
        Get
            Return _TSEPreventDate
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TSEPreventDate")
            _TSEPreventDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TSEPreventDate")
        End Set
    End Property
    Private _TSEPreventDate As Integer

#End Region
End Class

''' <summary>
''' Same two-column shape as sfrmTransferSpecialist_lstTransfer_Result below. The classes are kept
''' separate because each maps to its own EdmComplexType name, and a row of one type cannot stand in
''' for the other.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="sfrmTransferSpecialist_lstAssigned_Result"), DataContract(IsReference:=True)> _
Public Class sfrmTransferSpecialist_lstAssigned_Result
    Inherits ComplexObject

#Region "Factory Method"

    Public Shared Function CreatesfrmTransferSpecialist_lstAssigned_Result(ByVal familyIDValue As Integer) As sfrmTransferSpecialist_lstAssigned_Result
        Return New sfrmTransferSpecialist_lstAssigned_Result() With {.FamilyID = familyIDValue}
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property FamilyID As Integer
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FamilyName As String
        Get
            Return _FamilyName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FamilyName")
            ' The True argument permits Nothing, matching IsNullable:=True on the attribute, so a
            ' missing FamilyName is stored as Nothing without an exception.
            _FamilyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyName")
        End Set
    End Property
    Private _FamilyName As String

#End Region
End Class

''' <summary>
''' Mirrors sfrmTransferSpecialist_lstAssigned_Result column for column. A change to one shape does
''' not carry over to the other, so both must be edited to stay in step with their model entries.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="sfrmTransferSpecialist_lstTransfer_Result"), DataContract(IsReference:=True)> _
Public Class sfrmTransferSpecialist_lstTransfer_Result
    Inherits ComplexObject

#Region "Factory Method"

    Public Shared Function CreatesfrmTransferSpecialist_lstTransfer_Result(ByVal familyIDValue As Integer) As sfrmTransferSpecialist_lstTransfer_Result
        ' Only FamilyID is required; FamilyName stays Nothing until it is set.
        Return New sfrmTransferSpecialist_lstTransfer_Result() With {.FamilyID = familyIDValue}
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property FamilyID As Integer
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FamilyName As String
        Get
            Return _FamilyName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FamilyName")
            ' Nullable string: Nothing passes SetValidValue unchanged.
            _FamilyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyName")
        End Set
    End Property
    Private _FamilyName As String

#End Region
End Class

''' <summary>
''' Uses implicit line continuation instead of the trailing underscore seen elsewhere; both forms
''' attach the attributes to the class in the same way. The key-like ID column is a String here, not
''' an Integer.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="SMSUtility_lstFamilyProvider_Result"), DataContract(IsReference:=True)>
Public Class SMSUtility_lstFamilyProvider_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' ID is the only required column. Because the setter rejects Nothing, calling the factory with
    ''' Nothing throws a ConstraintException from within the object initializer.
    ''' </summary>
    Public Shared Function CreateSMSUtility_lstFamilyProvider_Result(ByVal idValue As String) As SMSUtility_lstFamilyProvider_Result
        Return New SMSUtility_lstFamilyProvider_Result() With {.ID = idValue}
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ID As String
        Get
            Return _ID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ID")
            ' False makes ID mandatory, so Nothing is refused while an empty string is stored as
            ' is.
            _ID = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ID")
        End Set
    End Property
    Private _ID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            ' Name and Display are both optional strings and may each be Nothing independently.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Display As String
        Get
            Return _Display
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Display")
            _Display = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Display")
        End Set
    End Property
    Private _Display As String

#End Region
End Class

''' <summary>
''' Two-column ID and Name shape. Unlike the SMSUtility result, its ID is an Integer, so the two
''' types cannot be interchanged even though their property names match.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="SpecialistFamilies"), DataContract(IsReference:=True)> _
Public Class SpecialistFamilies
    Inherits ComplexObject

#Region "Factory Method"

    Public Shared Function CreateSpecialistFamilies(ByVal idValue As Integer) As SpecialistFamilies
        ' Name is left as Nothing; only the non-nullable ID is set.
        Return New SpecialistFamilies() With {.ID = idValue}
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            ' True allows a NULL name from the source to be stored as Nothing.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

#End Region
End Class

''' <summary>
''' Result shape combining a required EffectiveDate and FamilyFeeType with an optional IncomeTotal
''' and Size. Byte columns limit Size and FamilyFeeType to 0 through 255.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="spGetPriorIncome_Result"), DataContract(IsReference:=True)> _
Public Class spGetPriorIncome_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Takes FamilyFeeType as a Byte. A caller passing a wider integer must convert it first, and a
    ''' value outside 0 to 255, such as 300, fails in that conversion before the factory body runs.
    ''' </summary>
    Public Shared Function CreatespGetPriorIncome_Result(ByVal effectiveDateValue As Date, ByVal familyFeeTypeValue As Byte) As spGetPriorIncome_Result
        Return New spGetPriorIncome_Result() With {.EffectiveDate = effectiveDateValue, .FamilyFeeType = familyFeeTypeValue}
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' A required Date, so a NULL from the source cannot be represented. An unset instance holds
    ''' Date.MinValue.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property EffectiveDate As Date
        Get
            Return _EffectiveDate
        End Get
        Set(ByVal value As Date)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    ''' <summary>
    ''' Nothing here means no income total was returned, which is distinct from a total of 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IncomeTotal As Nullable(Of Decimal)
        Get
            Return _IncomeTotal
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("IncomeTotal")
            _IncomeTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomeTotal")
        End Set
    End Property
    Private _IncomeTotal As Nullable(Of Decimal)

    ''' <summary>
    ''' Nullable(Of Byte): when present, the value lies in 0 through 255; when absent, it reads as
    ''' Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Size As Nullable(Of Byte)
        Get
            Return _Size
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ReportPropertyChanging("Size")
            _Size = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Size")
        End Set
    End Property
    Private _Size As Nullable(Of Byte)

    ''' <summary>
    ''' A required Byte that defaults to 0 on an instance created without the factory, so 0 cannot
    ''' be told apart from never-set by value alone.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property FamilyFeeType As Byte
        Get
            Return _FamilyFeeType
        End Get
        Set(ByVal value As Byte)
            ReportPropertyChanging("FamilyFeeType")
            _FamilyFeeType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeType")
        End Set
    End Property
    Private _FamilyFeeType As Byte

#End Region
End Class
