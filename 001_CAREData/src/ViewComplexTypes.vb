' Defines four Entity Framework complex types that hold flat, row-shaped results: an employment
' schedule line, a family fee line, a full-fee schedule line and an invoice summary line. Each
' class derives from ComplexObject and stores one private backing field per property. Every setter
' runs the same three steps: report the change as pending, store the value through
' StructuralObject.SetValidValue, then report it as done. The EdmComplexType and EdmScalarProperty
' attributes bind classes and properties to the conceptual model purely by name, and the
' Serializable and DataContract attributes let instances be serialized. The last three classes
' each add a shared factory that fills only their non-nullable members.
Imports Microsoft.VisualBasic
Imports System.Data.Entity.Core.Objects.DataClasses

#Region "View Complex Types - used as a ComplexType within an EntityFramework object [must exist in the .edmx file]"
' Note:  To add a new Complex Type
'		Add class here
'       Open the .edmx file
'		Open Model.Browser.vb (not under Model1.tt - under Model1.edml)
'		Right click in the Complex Types area to "Add Complex Type".  Use the same Name as the class you added here
'		Click on the blue Database icon to Update Model From Database
'		Right click on the <Entity Name> in the left pane that you want to use it
'		Click Table Mapping
'		Select the Column Name, then right click and add "Add Complex Property"
'		Set the Name and Type on the right pane

<Serializable(), System.Data.Entity.Core.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyEmployment_FamilyDashboardItem"), Runtime.Serialization.DataContract(IsReference:=True)> Public Class FamilyEmployment_FamilyDashboardItem
    Inherits System.Data.Entity.Core.Objects.DataClasses.ComplexObject

    ''' <summary>
    ''' Every member of this type is either Nullable(Of T) or String and marked IsNullable:=True, so
    ''' a source row with NULL columns materializes without a constraint error, and reads give
    ''' Nothing rather than a default such as 0.
    ''' </summary>
    Private _FamilyEmploymentID As System.Nullable(Of Integer)
    ''' <summary>
    ''' The EdmScalarProperty attribute and the string passed to ReportPropertyChanging both bind by
    ''' name, so renaming this property means renaming the model property and every literal in the
    ''' setter too.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property FamilyEmploymentID() As System.Nullable(Of Integer)
        Get
            Return _FamilyEmploymentID
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Fires before the field is overwritten so the owning entity's change tracking is told
            ' of the change while the old value is still in place; if the order is reversed, the
            ' notification arrives after the change it announces.
            ReportPropertyChanging("FamilyEmploymentID")
            ' For value types SetValidValue returns the value unchanged; it is kept so every
            ' setter, including the string ones where it also enforces nullability, has the same
            ' shape.
            _FamilyEmploymentID = StructuralObject.SetValidValue(value)
            ' Fires after the store, so anything reacting to the change reads the new value.
            ReportPropertyChanged("FamilyEmploymentID")
        End Set
    End Property

    Private _ParentName As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property ParentName() As String
        Get
            Return _ParentName
        End Get
        Set(value As String)
            ReportPropertyChanging("ParentName")
            ' The True argument lets Nothing through; string setters further down pass False,
            ' which makes a Nothing value raise an exception instead of being stored.
            _ParentName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ParentName")
        End Set
    End Property

    Private _CompanyName As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property CompanyName() As String
        Get
            Return _CompanyName
        End Get
        Set(value As String)
            ReportPropertyChanging("CompanyName")
            _CompanyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CompanyName")
        End Set
    End Property

    ''' <summary>
    ''' Paired with StopDate, but nothing in this class keeps StopDate on or after StartDate; each
    ''' setter stores whatever it is given.
    ''' </summary>
    Private _StartDate As System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    Private _StopDate As System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property StopDate() As System.Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    ''' <summary>
    ''' The name is used exactly as it stands because the model property and the setter literals
    ''' must match it.
    ''' </summary>
    Private _variable As System.Nullable(Of Boolean)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property variable() As System.Nullable(Of Boolean)
        Get
            Return _variable
        End Get
        Set(value As System.Nullable(Of Boolean))
            ReportPropertyChanging("variable")
            _variable = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("variable")
        End Set
    End Property

    ''' <summary>
    ''' Typed as Date like StartDate, so it carries both a date part and a time-of-day part.
    ''' </summary>
    Private _StartTime As System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property StartTime() As System.Nullable(Of Date)
        Get
            Return _StartTime
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("StartTime")
            _StartTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartTime")
        End Set
    End Property

    Private _StopTime As System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property StopTime() As System.Nullable(Of Date)
        Get
            Return _StopTime
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("StopTime")
            _StopTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopTime")
        End Set
    End Property

    ''' <summary>
    ''' Hours and WeeklyHours are set separately; neither is computed from the other here, so both
    ''' come in as supplied.
    ''' </summary>
    Private _Hours As System.Nullable(Of Decimal)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property Hours() As System.Nullable(Of Decimal)
        Get
            Return _Hours
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("Hours")
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property

    Private _WeeklyHours As System.Nullable(Of Decimal)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property WeeklyHours() As System.Nullable(Of Decimal)
        Get
            Return _WeeklyHours
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("WeeklyHours")
            _WeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHours")
        End Set
    End Property

    ''' <summary>
    ''' Free text with no format check; a Nothing value is accepted.
    ''' </summary>
    Private _DayString As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property DayString() As String
        Get
            Return _DayString
        End Get
        Set(value As String)
            ReportPropertyChanging("DayString")
            _DayString = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DayString")
        End Set
    End Property

    ''' <summary>
    ''' ScheduleDetailID and ScheduleID below are independent nullable keys; the class does not
    ''' check that they refer to matching records.
    ''' </summary>
    Private _ScheduleDetailID As System.Nullable(Of Integer)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property ScheduleDetailID() As System.Nullable(Of Integer)
        Get
            Return _ScheduleDetailID
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("ScheduleDetailID")
            _ScheduleDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property

    Private _ParentTypeID As System.Nullable(Of Integer)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property ParentTypeID() As System.Nullable(Of Integer)
        Get
            Return _ParentTypeID
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("ParentTypeID")
            _ParentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ParentTypeID")
        End Set
    End Property

    ''' <summary>
    ''' EffectiveDate is stored as given and not compared with StartDate or StopDate.
    ''' </summary>
    Private _EffectiveDate As System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property EffectiveDate() As System.Nullable(Of Date)
        Get
            Return _EffectiveDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property

    Private _ScheduleID As System.Nullable(Of Integer)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property ScheduleID() As System.Nullable(Of Integer)
        Get
            Return _ScheduleID
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
End Class


''' <summary>
''' Unlike the employment item, this type mixes required and optional members. IncomeFeeID, FamilyID
''' and WaiveFee are non-nullable value types marked IsNullable:=False, so a freshly constructed
''' instance reads 0, 0 and False for them rather than Nothing. IsReference:=True on the
''' DataContract makes the data-contract serializer keep object identity, so a single instance
''' reached twice is written once and referenced.
''' </summary>
<Serializable(), System.Data.Entity.Core.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFee_FeeItem"), Runtime.Serialization.DataContract(IsReference:=True)> Public Class FamilyFee_FeeItem
    Inherits System.Data.Entity.Core.Objects.DataClasses.ComplexObject

    ''' <summary>
    ''' A plain Integer cannot hold Nothing, which is why the attribute says IsNullable:=False; a
    ''' NULL in the source cannot be held by this field.
    ''' </summary>
    Private _IncomeFeeID As Integer
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), Runtime.Serialization.DataMember()> Public Property IncomeFeeID() As Integer
        Get
            Return _IncomeFeeID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("IncomeFeeID")
            _IncomeFeeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomeFeeID")
        End Set
    End Property

    Private _FamilyID As Integer
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), Runtime.Serialization.DataMember()> Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    ''' <summary>
    ''' Optional: the only Date member of this type, and it may be Nothing.
    ''' </summary>
    Private _FamilyFeeEffectiveDate As System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property FamilyFeeEffectiveDate() As System.Nullable(Of Date)
        Get
            Return _FamilyFeeEffectiveDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ReportPropertyChanging("FamilyFeeEffectiveDate")
            _FamilyFeeEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeEffectiveDate")
        End Set
    End Property

    ''' <summary>
    ''' Held as String rather than Decimal, so any arithmetic on the fee has to parse it first;
    ''' Nothing is allowed.
    ''' </summary>
    Private _FullTimeFee As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property FullTimeFee() As String
        Get
            Return _FullTimeFee
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FullTimeFee")
            _FullTimeFee = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FullTimeFee")
        End Set
    End Property

    ''' <summary>
    ''' Same text storage and null rule as FullTimeFee.
    ''' </summary>
    Private _PartTimeFee As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property PartTimeFee() As String
        Get
            Return _PartTimeFee
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PartTimeFee")
            _PartTimeFee = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PartTimeFee")
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable Boolean: an instance that never has it set reads False.
    ''' </summary>
    Private _WaiveFee As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), Runtime.Serialization.DataMember()> Public Property WaiveFee() As Boolean
        Get
            Return _WaiveFee
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("WaiveFee")
            _WaiveFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WaiveFee")
        End Set
    End Property
    ''' <summary>
    ''' Sets the three non-nullable members through their setters, so change notifications fire
    ''' while the object is built, and leaves the date and fee strings as Nothing. Example:
    ''' CreateFamilyFee_FeeItem(7, 42, True) returns IncomeFeeID 7, FamilyID 42, WaiveFee True,
    ''' FamilyFeeEffectiveDate Nothing, FullTimeFee Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyFee_FeeItem(ByVal incomeFeeID As Integer, ByVal familyID As Integer, ByVal waiveFee As Boolean) As FamilyFee_FeeItem
        ' Uses the parameterless constructor, so every field starts at its type default before the
        ' assignments below.
        Dim familyFeeFeeItem As New FamilyFee_FeeItem()
        familyFeeFeeItem.IncomeFeeID = incomeFeeID
        familyFeeFeeItem.FamilyID = familyID
        familyFeeFeeItem.WaiveFee = waiveFee
        Return familyFeeFeeItem
    End Function

End Class

''' <summary>
''' Six members are required here (ScheduleID, FamilyID, StartStopDate, DateSort1, DateSort2,
''' PaymentType); the child name, dates, rate and recurrence text are optional. Two of the required
''' members are strings whose setters reject Nothing, so this type can fail on assignment where the
''' others cannot.
''' </summary>
<Serializable(), System.Data.Entity.Core.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFee_FullFeeItem"), Runtime.Serialization.DataContract(IsReference:=True)> Public Class FamilyFee_FullFeeItem
    Inherits System.Data.Entity.Core.Objects.DataClasses.ComplexObject

    Private _ScheduleID As Integer
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), Runtime.Serialization.DataMember()> Public Property ScheduleID() As Integer
        Get
            Return _ScheduleID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property

    Private _FamilyID As Integer
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), Runtime.Serialization.DataMember()> Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    ''' <summary>
    ''' Optional text; passing True to SetValidValue lets Nothing through.
    ''' </summary>
    Private _ChildName As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property ChildName() As String
        Get
            Return _ChildName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ChildName")
            _ChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName")
        End Set
    End Property

    ''' <summary>
    ''' StartDate and StopDate are nullable Dates, unlike DateSort1 and DateSort2 below, which can
    ''' never be Nothing.
    ''' </summary>
    Private _StartDate As System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    Private _StopDate As System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property StopDate() As System.Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    ''' <summary>
    ''' Nullable Decimal, so a missing rate reads as Nothing rather than 0.
    ''' </summary>
    Private _FullFeeRate As System.Nullable(Of Decimal)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property FullFeeRate() As System.Nullable(Of Decimal)
        Get
            Return _FullFeeRate
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ReportPropertyChanging("FullFeeRate")
            _FullFeeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRate")
        End Set
    End Property

    ''' <summary>
    ''' Optional text with no check on its contents.
    ''' </summary>
    Private _RateType_Recurrence As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property RateType_Recurrence() As String
        Get
            Return _RateType_Recurrence
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("RateType_Recurrence")
            _RateType_Recurrence = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RateType_Recurrence")
        End Set
    End Property

    ''' <summary>
    ''' Required string: the setter passes False to SetValidValue, so assigning Nothing throws after
    ''' ReportPropertyChanging has already fired, and the field keeps its previous value. A source
    ''' row with NULL in this column cannot be materialized into this type.
    ''' </summary>
    Private _StartStopDate As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), Runtime.Serialization.DataMember()> Public Property StartStopDate() As String
        Get
            Return _StartStopDate
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("StartStopDate")
            _StartStopDate = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("StartStopDate")
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable Date: an instance built with New and never assigned holds Date.MinValue here,
    ''' which orders before any real date if instances are sorted by this member.
    ''' </summary>
    Private _DateSort1 As Date
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), Runtime.Serialization.DataMember()> Public Property DateSort1() As Date
        Get
            Return _DateSort1
        End Get
        Set(ByVal value As Date)
            ReportPropertyChanging("DateSort1")
            _DateSort1 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DateSort1")
        End Set
    End Property

    ''' <summary>
    ''' Same rule as DateSort1: never Nothing, Date.MinValue until set.
    ''' </summary>
    Private _DateSort2 As Date
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), Runtime.Serialization.DataMember()> Public Property DateSort2() As Date
        Get
            Return _DateSort2
        End Get
        Set(ByVal value As Date)
            ReportPropertyChanging("DateSort2")
            _DateSort2 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DateSort2")
        End Set
    End Property

    ''' <summary>
    ''' Required string with the same Nothing check as StartStopDate.
    ''' </summary>
    Private _PaymentType As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), Runtime.Serialization.DataMember()> Public Property PaymentType() As String
        Get
            Return _PaymentType
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PaymentType")
            _PaymentType = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("PaymentType")
        End Set
    End Property
    ''' <summary>
    ''' Fills exactly the six non-nullable members in declaration order and leaves ChildName, the
    ''' dates, FullFeeRate and RateType_Recurrence as Nothing. Example:
    ''' CreateFamilyFee_FullFeeItem(5, 12, Nothing, d1, d2, "X") sets ScheduleID 5 and FamilyID 12,
    ''' then throws at the StartStopDate assignment; the exception propagates, so the half-built
    ''' instance is never returned.
    ''' </summary>
    Public Shared Function CreateFamilyFee_FullFeeItem(ByVal scheduleID As Integer, ByVal familyID As Integer, ByVal startStopDate As String, ByVal dateSort1 As Date, ByVal dateSort2 As Date, ByVal paymentType As String) As FamilyFee_FullFeeItem
        Dim familyFeeFullFeeItem As New FamilyFee_FullFeeItem()
        familyFeeFullFeeItem.ScheduleID = scheduleID
        familyFeeFullFeeItem.FamilyID = familyID
        ' The first assignment in this factory that can throw, so ScheduleID and FamilyID are
        ' already set when a Nothing argument is rejected here.
        familyFeeFullFeeItem.StartStopDate = startStopDate
        familyFeeFullFeeItem.DateSort1 = dateSort1
        familyFeeFullFeeItem.DateSort2 = dateSort2
        familyFeeFullFeeItem.PaymentType = paymentType
        Return familyFeeFullFeeItem
    End Function

End Class

''' <summary>
''' Only InvoiceID is required; every other member is nullable. It follows the same setter pattern
''' and serialization attributes as the classes above.
''' </summary>
<Serializable(), System.Data.Entity.Core.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFee_InvoiceItem"), Runtime.Serialization.DataContract(IsReference:=True)> Public Class FamilyFee_InvoiceItem
    Inherits System.Data.Entity.Core.Objects.DataClasses.ComplexObject

    ''' <summary>
    ''' Non-nullable Integer; reads 0 until assigned.
    ''' </summary>
    Private _InvoiceID As Integer
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), Runtime.Serialization.DataMember()> Public Property InvoiceID() As Integer
        Get
            Return _InvoiceID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("InvoiceID")
            _InvoiceID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InvoiceID")
        End Set
    End Property

    ''' <summary>
    ''' InvoiceDate and InvoiceDateChar are stored separately, and neither setter updates the other,
    ''' so they can disagree if only one is changed.
    ''' </summary>
    Private _InvoiceDate As System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property InvoiceDate() As System.Nullable(Of Date)
        Get
            Return _InvoiceDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ReportPropertyChanging("InvoiceDate")
            _InvoiceDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InvoiceDate")
        End Set
    End Property

    Private _InvoiceDateChar As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property InvoiceDateChar() As String
        Get
            Return _InvoiceDateChar
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("InvoiceDateChar")
            _InvoiceDateChar = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("InvoiceDateChar")
        End Set
    End Property

    ''' <summary>
    ''' Balance, Credits and Debits are three independent nullable Decimals; this class does no
    ''' arithmetic, so Balance is not derived from the other two here.
    ''' </summary>
    Private _Balance As System.Nullable(Of Decimal)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property Balance() As System.Nullable(Of Decimal)
        Get
            Return _Balance
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ReportPropertyChanging("Balance")
            _Balance = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Balance")
        End Set
    End Property

    Private _Credits As System.Nullable(Of Decimal)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property Credits() As System.Nullable(Of Decimal)
        Get
            Return _Credits
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ReportPropertyChanging("Credits")
            _Credits = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Credits")
        End Set
    End Property

    Private _Debits As System.Nullable(Of Decimal)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property Debits() As System.Nullable(Of Decimal)
        Get
            Return _Debits
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ReportPropertyChanging("Debits")
            _Debits = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Debits")
        End Set
    End Property

    Private _ProgramID As System.Nullable(Of Integer)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property ProgramID() As System.Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property

    ''' <summary>
    ''' RedFlag and NotRedFlag are independent nullable Booleans; nothing here keeps one the
    ''' negation of the other, and both may be Nothing at once.
    ''' </summary>
    Private _RedFlag As System.Nullable(Of Boolean)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property RedFlag() As System.Nullable(Of Boolean)
        Get
            Return _RedFlag
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ReportPropertyChanging("RedFlag")
            _RedFlag = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RedFlag")
        End Set
    End Property

    Private _NotRedFlag As System.Nullable(Of Boolean)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property NotRedFlag() As System.Nullable(Of Boolean)
        Get
            Return _NotRedFlag
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ReportPropertyChanging("NotRedFlag")
            _NotRedFlag = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NotRedFlag")
        End Set
    End Property

    ''' <summary>
    ''' Nullable Date; Nothing when no value was supplied.
    ''' </summary>
    Private _QueueSubmissionDate As System.Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property QueueSubmissionDate() As System.Nullable(Of Date)
        Get
            Return _QueueSubmissionDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ReportPropertyChanging("QueueSubmissionDate")
            _QueueSubmissionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("QueueSubmissionDate")
        End Set
    End Property

    ''' <summary>
    ''' Typed Nullable(Of Integer), unlike the Decimal amounts around it, so it holds whole numbers
    ''' only.
    ''' </summary>
    Private _PPBalance As System.Nullable(Of Integer)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property PPBalance() As System.Nullable(Of Integer)
        Get
            Return _PPBalance
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ReportPropertyChanging("PPBalance")
            _PPBalance = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PPBalance")
        End Set
    End Property
    ''' <summary>
    ''' OtherCharges and Fees are nullable Decimals stored as given, with no link to Balance.
    ''' </summary>
    Private _OtherCharges As System.Nullable(Of Decimal)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property OtherCharges() As System.Nullable(Of Decimal)
        Get
            Return _OtherCharges
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ReportPropertyChanging("OtherCharges")
            _OtherCharges = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OtherCharges")
        End Set
    End Property

    Private _Fees As System.Nullable(Of Decimal)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), Runtime.Serialization.DataMember()> Public Property Fees() As System.Nullable(Of Decimal)
        Get
            Return _Fees
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ReportPropertyChanging("Fees")
            _Fees = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Fees")
        End Set
    End Property
    ''' <summary>
    ''' Sets only InvoiceID and returns; every other member stays Nothing until assigned. Example:
    ''' CreateFamilyFee_InvoiceItem(1001) yields InvoiceID 1001 with Balance, Credits, Debits and
    ''' InvoiceDate all Nothing. Unlike the full-fee factory, it has no argument whose value can
    ''' make it throw.
    ''' </summary>
    Public Shared Function CreateFamilyFee_InvoiceItem(ByVal invoiceID As Integer) As FamilyFee_InvoiceItem
        Dim familyFeeInvoiceItem As New FamilyFee_InvoiceItem()
        familyFeeInvoiceItem.InvoiceID = invoiceID
        Return familyFeeInvoiceItem
    End Function

End Class

#End Region
