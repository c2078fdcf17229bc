' Defines five Entity Framework complex types that carry flat rows of attendance and cash-receipt
' data. Each one derives from ComplexObject, so a parent entity or context can track edits to it.
' Every class follows one pattern: a shared factory fills exactly the properties the model marks
' non-nullable, and each mapped setter brackets the field write between ReportPropertyChanging and
' ReportPropertyChanged. Incoming values pass through StructuralObject.SetValidValue, which is
' where the nullability rule for strings is applied. The DataContract and Serializable attributes
' let the same objects go through DataContractSerializer and binary serialization.
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' The EdmComplexType namespace and name must match the CAREData conceptual model, because the
''' mapping ties this class to the model by those strings. IsReference:=True makes
''' DataContractSerializer keep object identity, so one instance referenced twice in a graph is
''' written once and read back as one object.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="AttendanceEntryChildListItem"), System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class AttendanceEntryChildListItem
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new AttendanceEntryChildListItem object.
    ''' </summary>
    ''' <param name="iD">Initial value of the ID property.</param>

    Public Shared Function CreateAttendanceEntryChildListItem(ByVal iD As Int32) As AttendanceEntryChildListItem
        ' ID is the only non-nullable property of this type, so it is the one value the factory
        ' takes, and every other property starts as Nothing. The assignment goes through the
        ' setter, so the change notifications run even here, but a freshly built object has no
        ' parent or subscribers for them to reach.
        Dim attendanceEntryChildListItem__1 As New AttendanceEntryChildListItem()
        attendanceEntryChildListItem__1.ID = iD
        Return attendanceEntryChildListItem__1
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty is False because a complex type has no key of its own. An instance created
    ''' with New rather than the factory holds 0 here, since Int32 cannot be Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID() As Int32
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Int32)
            ' ReportPropertyChanging must run before the field is overwritten, so tracking and
            ' PropertyChanging listeners still see the old value. The string must equal the
            ' property name, so renaming the property means changing both report calls.
            Me.ReportPropertyChanging("ID")
            ' For an Int32, SetValidValue has nothing to reject and returns the value as given.
            Me._ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ID")
        End Set
    End Property
    ''' <summary>
    ''' This backing field is written only by the setter above, so every change made through the
    ''' class raises both notifications.
    ''' </summary>
    Private _ID As Int32

    ''' <summary>
    ''' This is nullable, unlike the required ChildID on AttendanceEntryValidateItem. A row can
    ''' therefore carry no display id, and a consumer must check HasValue before reading Value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChildID_Display() As Nullable(Of Int32)
        Get
            Return Me._ChildID_Display
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("ChildID_Display")
            ' SetValidValue passes Nothing through for a nullable value type, so clearing the id
            ' is allowed and still reported as a change.
            Me._ChildID_Display = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID_Display")
        End Set
    End Property
    Private _ChildID_Display As Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property LastName() As String
        Get
            Return Me._LastName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("LastName")
            ' The True argument tells SetValidValue that the column accepts null, so Nothing is
            ' stored as is. With False, the same call would throw a constraint exception on
            ' Nothing.
            Me._LastName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("LastName")
        End Set
    End Property
    Private _LastName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FirstName() As String
        Get
            Return Me._FirstName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("FirstName")
            Me._FirstName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("FirstName")
        End Set
    End Property
    Private _FirstName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChildName_Display() As String
        Get
            Return Me._ChildName_Display
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ChildName_Display")
            ' ChildName_Display and ChildName are separate fields with separate setters. Setting
            ' one never updates the other, so a caller that changes a name must set both if both
            ' are shown.
            Me._ChildName_Display = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ChildName_Display")
        End Set
    End Property
    Private _ChildName_Display As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProgramName() As String
        Get
            Return Me._ProgramName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ProgramName")
            Me._ProgramName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProgramName")
        End Set
    End Property
    Private _ProgramName As String

    ''' <summary>
    ''' AttendanceEntered is typed as a String rather than a Boolean or Date, so any text, or
    ''' Nothing, is accepted without checks.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AttendanceEntered() As String
        Get
            Return Me._AttendanceEntered
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("AttendanceEntered")
            Me._AttendanceEntered = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AttendanceEntered")
        End Set
    End Property
    Private _AttendanceEntered As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChildName() As String
        Get
            Return Me._ChildName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ChildName")
            Me._ChildName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ChildName")
        End Set
    End Property
    Private _ChildName As String

    ''' <summary>
    ''' TotalHours is Nullable(Of Decimal), so a row with no hours reads back as Nothing rather than
    ''' 0, and callers can tell missing hours from zero hours.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TotalHours() As Nullable(Of Decimal)
        Get
            Return Me._TotalHours
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("TotalHours")
            Me._TotalHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalHours")
        End Set
    End Property
    Private _TotalHours As Nullable(Of Decimal)

#End Region

End Class

''' <summary>
''' Most fields here are required: both ids, the date and the four meal flags must hold a value.
''' Only TotalHours and CareTimeID may be Nothing.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="AttendanceEntryValidateItem"), System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class AttendanceEntryValidateItem
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new AttendanceEntryValidateItem object.
    ''' </summary>
    ''' <param name="childID">Initial value of the ChildID property.</param>
    ''' <param name="providerID">Initial value of the ProviderID property.</param>
    ''' <param name="attendanceDate">Initial value of the AttendanceDate property.</param>
    ''' <param name="breakfast">Initial value of the Breakfast property.</param>
    ''' <param name="lunch">Initial value of the Lunch property.</param>
    ''' <param name="snack">Initial value of the Snack property.</param>
    ''' <param name="dinner">Initial value of the Dinner property.</param>

    Public Shared Function CreateAttendanceEntryValidateItem(ByVal childID As Int32, ByVal providerID As Int32, ByVal attendanceDate As Global.System.DateTime, ByVal breakfast As Boolean, ByVal lunch As Boolean, ByVal snack As Boolean, ByVal dinner As Boolean) As AttendanceEntryValidateItem
        ' The seven parameters are exactly the non-nullable properties, assigned through their
        ' setters in declaration order, while TotalHours and CareTimeID stay Nothing. For example,
        ' CreateAttendanceEntryValidateItem(5, 9, d, True, False, False, False) yields a row for
        ' child 5 and provider 9 with only Breakfast set and no hours.
        Dim attendanceEntryValidateItem__1 As New AttendanceEntryValidateItem()
        attendanceEntryValidateItem__1.ChildID = childID
        attendanceEntryValidateItem__1.ProviderID = providerID
        attendanceEntryValidateItem__1.AttendanceDate = attendanceDate
        attendanceEntryValidateItem__1.Breakfast = breakfast
        attendanceEntryValidateItem__1.Lunch = lunch
        attendanceEntryValidateItem__1.Snack = snack
        attendanceEntryValidateItem__1.Dinner = dinner
        Return attendanceEntryValidateItem__1
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' ChildID is required and typed Int32, so an instance not built by the factory carries 0
    ''' rather than an empty value. Code checking for an unset id must therefore test for 0, not
    ''' Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChildID() As Int32
        Get
            Return Me._ChildID
        End Get
        Set(ByVal value As Int32)
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Int32

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProviderID() As Int32
        Get
            Return Me._ProviderID
        End Get
        Set(ByVal value As Int32)
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Int32

    ''' <summary>
    ''' Date is a value type, so an instance created with New and never given a date holds
    ''' Date.MinValue. The factory is what guarantees a real date is present.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AttendanceDate() As Date
        Get
            Return Me._AttendanceDate
        End Get
        Set(ByVal value As Date)
            Me.ReportPropertyChanging("AttendanceDate")
            ' SetValidValue returns the Date unchanged, with no rounding or range check applied
            ' here.
            Me._AttendanceDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AttendanceDate")
        End Set
    End Property
    Private _AttendanceDate As Date

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TotalHours() As Nullable(Of Decimal)
        Get
            Return Me._TotalHours
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("TotalHours")
            Me._TotalHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalHours")
        End Set
    End Property
    Private _TotalHours As Nullable(Of Decimal)

    ''' <summary>
    ''' CareTimeID is nullable, so Nothing is a valid state. It has no link to TotalHours in this
    ''' class, and either can be set without the other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CareTimeID() As Nullable(Of Int32)
        Get
            Return Me._CareTimeID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("CareTimeID")
            Me._CareTimeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Nullable(Of Int32)

    ''' <summary>
    ''' The four meal flags are plain Booleans with IsNullable:=False. A flag never set is False,
    ''' and there is no third "unknown" state.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property Breakfast() As Boolean
        Get
            Return Me._Breakfast
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("Breakfast")
            Me._Breakfast = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Breakfast")
        End Set
    End Property
    Private _Breakfast As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property Lunch() As Boolean
        Get
            Return Me._Lunch
        End Get
        Set(ByVal value As Boolean)
            ' Each meal flag has its own setter and notification, so setting Breakfast and Lunch
            ' together reports two separate changes, not one.
            Me.ReportPropertyChanging("Lunch")
            Me._Lunch = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Lunch")
        End Set
    End Property
    Private _Lunch As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property Snack() As Boolean
        Get
            Return Me._Snack
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("Snack")
            Me._Snack = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Snack")
        End Set
    End Property
    Private _Snack As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property Dinner() As Boolean
        Get
            Return Me._Dinner
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("Dinner")
            Me._Dinner = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Dinner")
        End Set
    End Property
    Private _Dinner As Boolean

#End Region

End Class

''' <summary>
''' Every property except AppliedToInvoiceDetail is nullable, including the ids and InvoiceDate. A
''' row can therefore describe a detail with no invoice, program or provider filled in.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="CashReceiptEntry_InvoiceDetail"), System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class CashReceiptEntry_InvoiceDetail
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new CashReceiptEntry_InvoiceDetail object.
    ''' </summary>
    ''' <param name="appliedToInvoiceDetail">Initial value of the AppliedToInvoiceDetail property.</param>

    Public Shared Function CreateCashReceiptEntry_InvoiceDetail(ByVal appliedToInvoiceDetail As Boolean) As CashReceiptEntry_InvoiceDetail
        ' AppliedToInvoiceDetail is the only non-nullable property, so it is the only factory
        ' argument. All ids, amounts and names start as Nothing.
        Dim cashReceiptEntry_InvoiceDetail__1 As New CashReceiptEntry_InvoiceDetail()
        cashReceiptEntry_InvoiceDetail__1.AppliedToInvoiceDetail = appliedToInvoiceDetail
        Return cashReceiptEntry_InvoiceDetail__1
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property InvoiceID() As Nullable(Of Int32)
        Get
            Return Me._InvoiceID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("InvoiceID")
            Me._InvoiceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceID")
        End Set
    End Property
    Private _InvoiceID As Nullable(Of Int32)

    ''' <summary>
    ''' Here InvoiceDate is Nullable(Of Date), but CashReceiptEntry_InvoiceList declares it as a
    ''' required Date. Copying from this type to that one needs a check for Nothing, while the
    ''' reverse copy always fits.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property InvoiceDate() As Nullable(Of Date)
        Get
            Return Me._InvoiceDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("InvoiceDate")
            Me._InvoiceDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceDate")
        End Set
    End Property
    Private _InvoiceDate As Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property ProgramID() As Nullable(Of Int32)
        Get
            Return Me._ProgramID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property ProgramName() As String
        Get
            Return Me._ProgramName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ProgramName")
            Me._ProgramName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProgramName")
        End Set
    End Property
    Private _ProgramName As String

    ''' <summary>
    ''' The balances are Nullable(Of Decimal). In Visual Basic, arithmetic on nullable values yields
    ''' Nothing when either operand is Nothing, so adding InvoiceBalance to a missing
    ''' UnpostedBalance gives Nothing, not the invoice balance.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property InvoiceBalance() As Nullable(Of Decimal)
        Get
            Return Me._InvoiceBalance
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("InvoiceBalance")
            Me._InvoiceBalance = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceBalance")
        End Set
    End Property
    Private _InvoiceBalance As Nullable(Of Decimal)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property UnpostedBalance() As Nullable(Of Decimal)
        Get
            Return Me._UnpostedBalance
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("UnpostedBalance")
            Me._UnpostedBalance = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UnpostedBalance")
        End Set
    End Property
    Private _UnpostedBalance As Nullable(Of Decimal)

    ''' <summary>
    ''' ProviderID and ProviderName are set independently, so nothing here keeps the name consistent
    ''' with the id.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property ProviderID() As Nullable(Of Int32)
        Get
            Return Me._ProviderID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property ProviderName() As String
        Get
            Return Me._ProviderName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ProviderName")
            Me._ProviderName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProviderName")
        End Set
    End Property
    Private _ProviderName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    ''' <summary>
    ''' This is the type's only required field. False is both its default and the value a New
    ''' instance carries before the factory or a setter runs.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property AppliedToInvoiceDetail() As Boolean
        Get
            Return Me._AppliedToInvoiceDetail
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("AppliedToInvoiceDetail")
            Me._AppliedToInvoiceDetail = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AppliedToInvoiceDetail")
        End Set
    End Property
    Private _AppliedToInvoiceDetail As Boolean

#End Region

End Class

''' <summary>
''' This holds one invoice row for cash-receipt entry. InvoiceID, InvoiceDate and AppliedToInvoice
''' are required, the other mapped fields may be Nothing, and two extra name properties sit outside
''' the model.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="CashReceiptEntry_InvoiceList"), System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class CashReceiptEntry_InvoiceList
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new CashReceiptEntry_InvoiceList object.
    ''' </summary>
    ''' <param name="invoiceID">Initial value of the InvoiceID property.</param>
    ''' <param name="invoiceDate">Initial value of the InvoiceDate property.</param>
    ''' <param name="appliedToInvoice">Initial value of the AppliedToInvoice property.</param>

    Public Shared Function CreateCashReceiptEntry_InvoiceList(ByVal invoiceID As Int32, ByVal invoiceDate As Global.System.DateTime, ByVal appliedToInvoice As Boolean) As CashReceiptEntry_InvoiceList
        ' The factory takes the three non-nullable values. CashReceiptID, the ids and the amounts
        ' stay Nothing, as do ProviderName and ProgramName, which no model mapping fills either.
        Dim cashReceiptEntry_InvoiceList__1 As New CashReceiptEntry_InvoiceList()
        cashReceiptEntry_InvoiceList__1.InvoiceID = invoiceID
        cashReceiptEntry_InvoiceList__1.InvoiceDate = invoiceDate
        cashReceiptEntry_InvoiceList__1.AppliedToInvoice = appliedToInvoice
        Return cashReceiptEntry_InvoiceList__1
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Nothing here means no receipt id is set on this row. The value is independent of InvoiceID,
    ''' which must always hold a number.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property CashReceiptID() As Nullable(Of Int32)
        Get
            Return Me._CashReceiptID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("CashReceiptID")
            Me._CashReceiptID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CashReceiptID")
        End Set
    End Property
    Private _CashReceiptID As Nullable(Of Int32)

    ''' <summary>
    ''' InvoiceID is a required Int32 here but Nullable(Of Int32) on CashReceiptEntry_InvoiceDetail.
    ''' Moving a value from that type to this one must handle Nothing first.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property InvoiceID() As Int32
        Get
            Return Me._InvoiceID
        End Get
        Set(ByVal value As Int32)
            Me.ReportPropertyChanging("InvoiceID")
            Me._InvoiceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceID")
        End Set
    End Property
    Private _InvoiceID As Int32

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property ProviderID() As Nullable(Of Int32)
        Get
            Return Me._ProviderID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property ProgramID() As Nullable(Of Int32)
        Get
            Return Me._ProgramID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Nullable(Of Int32)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property InvoiceDate() As Date
        Get
            Return Me._InvoiceDate
        End Get
        Set(ByVal value As Date)
            Me.ReportPropertyChanging("InvoiceDate")
            Me._InvoiceDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceDate")
        End Set
    End Property
    Private _InvoiceDate As Date

    ''' <summary>
    ''' BeginningBalance, UnpostedTransactionAmount and AppliedAmount are independent Nullable(Of
    ''' Decimal) values. Nothing in this class derives one from another, so any balance arithmetic
    ''' belongs to the caller, which must handle Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property BeginningBalance() As Nullable(Of Decimal)
        Get
            Return Me._BeginningBalance
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("BeginningBalance")
            Me._BeginningBalance = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BeginningBalance")
        End Set
    End Property
    Private _BeginningBalance As Nullable(Of Decimal)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property UnpostedTransactionAmount() As Nullable(Of Decimal)
        Get
            Return Me._UnpostedTransactionAmount
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("UnpostedTransactionAmount")
            Me._UnpostedTransactionAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UnpostedTransactionAmount")
        End Set
    End Property
    Private _UnpostedTransactionAmount As Nullable(Of Decimal)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property AppliedAmount() As Nullable(Of Decimal)
        Get
            Return Me._AppliedAmount
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("AppliedAmount")
            Me._AppliedAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AppliedAmount")
        End Set
    End Property
    Private _AppliedAmount As Nullable(Of Decimal)

    ''' <summary>
    ''' AppliedToInvoice is a required Boolean, so an unset row reads as False, the same as a row
    ''' explicitly marked not applied.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
     Public Property AppliedToInvoice() As Boolean
        Get
            Return Me._AppliedToInvoice
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("AppliedToInvoice")
            Me._AppliedToInvoice = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AppliedToInvoice")
        End Set
    End Property
    Private _AppliedToInvoice As Boolean

    ''' <summary>
    ''' Unlike the properties above, this one has no EdmScalarProperty or DataMember attribute, and
    ''' its setter skips SetValidValue and both report calls. The model does not map it,
    ''' DataContractSerializer leaves it out, and edits to it raise no change notification, although
    ''' the Serializable attribute still covers its backing field in binary serialization.
    ''' </summary>
    Public Property ProviderName() As String
        Get
            Return Me._ProviderName
        End Get
        Set(ByVal value As String)
            ' This is a plain assignment: any string, or Nothing, is stored as given, with no
            ' notification and no null check.
            Me._ProviderName = value
        End Set
    End Property
    Private _ProviderName As String

    ''' <summary>
    ''' ProgramName follows the same unmapped, untracked pattern as ProviderName. Callers must fill
    ''' it themselves after the object is built, and it does not survive a DataContract round trip.
    ''' </summary>
    Public Property ProgramName() As String
        Get
            Return Me._ProgramName
        End Get
        Set(ByVal value As String)
            Me._ProgramName = value
        End Set
    End Property
    Private _ProgramName As String


#End Region

End Class

''' <summary>
''' This describes one program row with a child's name and age. SortNumber and ProgramID are
''' required, and the rest, including both dates, may be Nothing.
''' </summary>
<Serializable(), EdmComplexType(NamespaceName:="CAREData", Name:="CashReceiptProgramItem"), System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
 Public Class CashReceiptProgramItem
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new CashReceiptProgramItem object.
    ''' </summary>
    ''' <param name="sortNumber">Initial value of the SortNumber property.</param>
    ''' <param name="programID">Initial value of the ProgramID property.</param>

    Public Shared Function CreateCashReceiptProgramItem(ByVal sortNumber As Int32, ByVal programID As Int32) As CashReceiptProgramItem
        ' The two parameters match the two non-nullable properties. The names, code, age and date
        ' range start as Nothing until set through their setters.
        Dim cashReceiptProgramItem__1 As New CashReceiptProgramItem()
        cashReceiptProgramItem__1.SortNumber = sortNumber
        cashReceiptProgramItem__1.ProgramID = programID
        Return cashReceiptProgramItem__1
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' SortNumber is a required Int32, and nothing in this class keeps it unique. Two rows may
    ''' share a SortNumber, and an instance not built by the factory holds 0.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property SortNumber() As Int32
        Get
            Return Me._SortNumber
        End Get
        Set(ByVal value As Int32)
            Me.ReportPropertyChanging("SortNumber")
            Me._SortNumber = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SortNumber")
        End Set
    End Property
    Private _SortNumber As Int32

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProgramName() As String
        Get
            Return Me._ProgramName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ProgramName")
            Me._ProgramName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProgramName")
        End Set
    End Property
    Private _ProgramName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProgramCode() As String
        Get
            Return Me._ProgramCode
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ProgramCode")
            Me._ProgramCode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProgramCode")
        End Set
    End Property
    Private _ProgramCode As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChildName() As String
        Get
            Return Me._ChildName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ChildName")
            Me._ChildName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ChildName")
        End Set
    End Property
    Private _ChildName As String

    ''' <summary>
    ''' ChildAge is a Nullable(Of Decimal), so fractional values such as 3.5 can be held. The class
    ''' applies no range check, so negative or zero values are stored as given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChildAge() As Nullable(Of Decimal)
        Get
            Return Me._ChildAge
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("ChildAge")
            Me._ChildAge = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildAge")
        End Set
    End Property
    Private _ChildAge As Nullable(Of Decimal)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProgramID() As Int32
        Get
            Return Me._ProgramID
        End Get
        Set(ByVal value As Int32)
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Int32

    ''' <summary>
    ''' StartDate and StopDate are set independently, and either may be Nothing. Nothing here
    ''' enforces that StartDate is on or before StopDate.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StartDate() As Nullable(Of DateTime)
        Get
            Return Me._StartDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of DateTime)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property StopDate() As Nullable(Of DateTime)
        Get
            Return Me._StopDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ' Each date setter reports only its own change, so a caller replacing the whole range
            ' produces two separate notification pairs, one per date.
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of DateTime)

#End Region

End Class
