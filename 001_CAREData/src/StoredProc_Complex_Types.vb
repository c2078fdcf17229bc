' Defines the CAREData model's complex types for provider payment entries and payment history, as
' named in each EdmComplexTypeAttribute. Each class is a plain data shape with no queries or logic
' of its own, and the classes share no state. Every property follows one pattern: the getter
' returns a private backing field, and the setter reports that the change is starting, stores the
' value through StructuralObject.SetValidValue, then reports that it is done. That changing,
' write, changed order is what lets an owning object or any listener track edits, so any new
' property must keep it. Only ProviderPaymentEntry_Item has a factory method.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Serializable allows field-based binary serialization. DataContractAttribute with IsReference
''' true makes the data-contract serializer write a shared instance once and refer back to it,
''' instead of copying it. Only members marked DataMemberAttribute are written.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName := "CAREData", Name := "ProviderPaymentEntry_Item")>
<DataContractAttribute(IsReference := true)>
Public Class ProviderPaymentEntry_Item
	Inherits ComplexObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new ProviderPaymentEntry_Item object.
    '''</summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="sortID">Initial value of SortID.</param>
    Public Shared Function CreateProviderPaymentEntry_Item(ByVal id As Integer, ByVal sortID As Integer) As ProviderPaymentEntry_Item

		' The factory sets only the two non-nullable members, ID and SortID, and every other
		' property stays Nothing. For example, CreateProviderPaymentEntry_Item(7, 2) returns ID 7
		' and SortID 2, with FamilyID, ProgramID, Rate and the rest all Nothing until a caller
		' assigns them.
		Dim newItem As ProviderPaymentEntry_Item = New ProviderPaymentEntry_Item()
		' The values are assigned through the properties rather than the backing fields, so the
		' setters run and raise their changing and changed reports even while the object is being
		' built.
		newItem.ID = id
		newItem.SortID = sortID
		Return newItem

    End Function

    #End Region

    #Region "Simple Properties"

    ''' <summary>
    ''' IsNullable false tells the model metadata that this value must always be present, which
    ''' matches the non-nullable Integer type. EntityKeyProperty is false because a complex type has
    ''' no key of its own and lives inside an owning object.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := false)>
    <DataMemberAttribute()>
    Public Property [ID]() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' The changing report has to come before the field write so that a tracker can capture
            ' the old value. The name string must match the property name exactly, because it is
            ' the only thing that identifies which member changed.
            Me.ReportPropertyChanging("ID")
            ' For an Integer, SetValidValue hands the value back as given, so any number is
            ' stored, including 0 and negatives. No range check happens here.
            Me._ID = StructuralObject.SetValidValue(value)
            ' The changed report closes the pair started above. Without it, listeners and an
            ' owning object would never learn the new value.
            Me.ReportPropertyChanged("ID")
        End Set

    End Property

    ''' <summary>
    ''' A direct New ProviderPaymentEntry_Item() leaves this field at 0, because the factory is the
    ''' only code here that sets it.
    ''' </summary>
    Private _ID As Integer
    ''' <summary>
    ''' FamilyID and the other Nullable(Of Integer) members can hold Nothing as a real value,
    ''' meaning no data, which is distinct from 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [FamilyID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._FamilyID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set

    End Property

    Private _FamilyID As Global.System.Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [ProgramID]() As Global.System.String
        Get
            Return Me._ProgramID
        End Get
        Set
            Me.ReportPropertyChanging("ProgramID")
            ' The second argument, true, marks this string as nullable, so SetValidValue accepts
            ' and stores Nothing. With false it would throw on Nothing instead. Every String
            ' property in this file passes true.
            Me._ProgramID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProgramID")
        End Set

    End Property

    Private _ProgramID As Global.System.String
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [ChildID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ChildID
        End Get
        Set
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set

    End Property

    Private _ChildID As Global.System.Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [ProviderID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ProviderID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set

    End Property

    Private _ProviderID As Global.System.Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [ScheduleID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ScheduleID
        End Get
        Set
            Me.ReportPropertyChanging("ScheduleID")
            Me._ScheduleID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleID")
        End Set

    End Property

    Private _ScheduleID As Global.System.Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [ScheduleDetailID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ScheduleDetailID
        End Get
        Set
            Me.ReportPropertyChanging("ScheduleDetailID")
            Me._ScheduleDetailID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleDetailID")
        End Set

    End Property

    Private _ScheduleDetailID As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' StartDate and StopDate are stored as text in this class. Ordering or comparing them sorts by
    ''' characters, which need not match calendar order, and their format is whatever the caller
    ''' supplies.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [StartDate]() As Global.System.String
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            ' The value is stored as passed, so an empty string and Nothing remain two different
            ' states.
            Me._StartDate = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("StartDate")
        End Set

    End Property

    Private _StartDate As Global.System.String
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [StopDate]() As Global.System.String
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("StopDate")
        End Set

    End Property

    Private _StopDate As Global.System.String
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [PayWho]() As Global.System.String
        Get
            Return Me._PayWho
        End Get
        Set
            Me.ReportPropertyChanging("PayWho")
            Me._PayWho = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayWho")
        End Set

    End Property

    Private _PayWho As Global.System.String
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [PaymentTypeID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._PaymentTypeID
        End Get
        Set
            Me.ReportPropertyChanging("PaymentTypeID")
            Me._PaymentTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentTypeID")
        End Set

    End Property

    Private _PaymentTypeID As Global.System.Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [PaymentTypeName]() As Global.System.String
        Get
            Return Me._PaymentTypeName
        End Get
        Set
            Me.ReportPropertyChanging("PaymentTypeName")
            Me._PaymentTypeName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PaymentTypeName")
        End Set

    End Property

    Private _PaymentTypeName As Global.System.String
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [CareTimeID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._CareTimeID
        End Get
        Set
            Me.ReportPropertyChanging("CareTimeID")
            Me._CareTimeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareTimeID")
        End Set

    End Property

    Private _CareTimeID As Global.System.Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [CareTimeName]() As Global.System.String
        Get
            Return Me._CareTimeName
        End Get
        Set
            Me.ReportPropertyChanging("CareTimeName")
            Me._CareTimeName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CareTimeName")
        End Set

    End Property

    Private _CareTimeName As Global.System.String
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [RateTypeID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._RateTypeID
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeID")
            Me._RateTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RateTypeID")
        End Set

    End Property

    Private _RateTypeID As Global.System.Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [RateTypeName]() As Global.System.String
        Get
            Return Me._RateTypeName
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeName")
            Me._RateTypeName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RateTypeName")
        End Set

    End Property

    Private _RateTypeName As Global.System.String
    ''' <summary>
    ''' Rate is text, so any arithmetic on it needs parsing first, unlike the Decimal Total in
    ''' ProviderPaymentHistory_FundingSourceTransferPaymentItem.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [Rate]() As Global.System.String
        Get
            Return Me._Rate
        End Get
        Set
            Me.ReportPropertyChanging("Rate")
            Me._Rate = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Rate")
        End Set

    End Property

    Private _Rate As Global.System.String
    ''' <summary>
    ''' Total is also text here, and nothing in this class relates it to Rate or Units. Each of the
    ''' three is set on its own, so they can disagree.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [Total]() As Global.System.String
        Get
            Return Me._Total
        End Get
        Set
            Me.ReportPropertyChanging("Total")
            Me._Total = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Total")
        End Set

    End Property

    Private _Total As Global.System.String
    ''' <summary>
    ''' SortField1 through SortField3 are the only date-typed members of this class, so they, not
    ''' the text StartDate and StopDate, support chronological comparison. Each one can be Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [SortField1]() As Global.System.Nullable(Of Date)
        Get
            Return Me._SortField1
        End Get
        Set
            Me.ReportPropertyChanging("SortField1")
            Me._SortField1 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SortField1")
        End Set

    End Property

    Private _SortField1 As Global.System.Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [SortField2]() As Global.System.Nullable(Of Date)
        Get
            Return Me._SortField2
        End Get
        Set
            Me.ReportPropertyChanging("SortField2")
            Me._SortField2 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SortField2")
        End Set

    End Property

    Private _SortField2 As Global.System.Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [SortField3]() As Global.System.Nullable(Of Date)
        Get
            Return Me._SortField3
        End Get
        Set
            Me.ReportPropertyChanging("SortField3")
            Me._SortField3 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SortField3")
        End Set

    End Property

    Private _SortField3 As Global.System.Nullable(Of Date)
    ''' <summary>
    ''' SortID is the second non-nullable member and the second value the factory requires. A
    ''' directly constructed instance leaves it at 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := false)>
    <DataMemberAttribute()>
    Public Property [SortID]() As Integer
        Get
            Return Me._SortID
        End Get
        Set
            Me.ReportPropertyChanging("SortID")
            Me._SortID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SortID")
        End Set

    End Property

    Private _SortID As Integer
    ''' <summary>
    ''' Units is text, like Rate and Total, and any value or Nothing is accepted without checks.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [Units]() As Global.System.String
        Get
            Return Me._Units
        End Get
        Set
            Me.ReportPropertyChanging("Units")
            Me._Units = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Units")
        End Set

    End Property

    Private _Units As Global.System.String

    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName := "CAREData", Name := "ProviderPaymentHistory_BatchID")>
<Serializable()>
<DataContractAttribute(IsReference := true)>
Public Class ProviderPaymentHistory_BatchID
	Inherits ComplexObject

    #Region "Simple Properties"

    ''' <summary>
    ''' ProviderPaymentHistory_BatchID has no factory, and both of its members are nullable. A new
    ''' instance therefore starts with BatchID and BatchTotal both Nothing, and it is valid in that
    ''' state.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [BatchID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._BatchID
        End Get
        Set
            Me.ReportPropertyChanging("BatchID")
            ' As with the other nullable integers, SetValidValue passes the value through, and
            ' Nothing is kept as no batch rather than 0.
            Me._BatchID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BatchID")
        End Set

    End Property

    Private _BatchID As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' BatchTotal is text, not a number, so callers summing or comparing totals must parse it
    ''' themselves.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [BatchTotal]() As Global.System.String
        Get
            Return Me._BatchTotal
        End Get
        Set
            Me.ReportPropertyChanging("BatchTotal")
            Me._BatchTotal = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BatchTotal")
        End Set

    End Property

    ''' <summary>
    ''' This backing field is written only through the BatchTotal setter, so its change reports
    ''' always fire.
    ''' </summary>
    Private _BatchTotal As Global.System.String

    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName := "CAREData", Name := "ProviderPaymentHistory_FundingSourceTransferPaymentItem")>
<Serializable()>
<DataContractAttribute(IsReference := true)>
Public Class ProviderPaymentHistory_FundingSourceTransferPaymentItem
	Inherits ComplexObject

    #Region "Simple Properties"

    ''' <summary>
    ''' ProviderPaymentHistory_FundingSourceTransferPaymentItem types its four dates as Nullable(Of
    ''' Date), unlike the text dates in ProviderPaymentEntry_Item. Its dates therefore compare
    ''' chronologically, and Nothing means the date is absent.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [LedgerDate]() As Global.System.Nullable(Of Date)
        Get
            Return Me._LedgerDate
        End Get
        Set
            Me.ReportPropertyChanging("LedgerDate")
            ' SetValidValue returns the date unchanged, with no range or ordering check, so a
            ' StopDate earlier than StartDate is still accepted.
            Me._LedgerDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LedgerDate")
        End Set

    End Property

    Private _LedgerDate As Global.System.Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [ExportDate]() As Global.System.Nullable(Of Date)
        Get
            Return Me._ExportDate
        End Get
        Set
            Me.ReportPropertyChanging("ExportDate")
            Me._ExportDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ExportDate")
        End Set

    End Property

    Private _ExportDate As Global.System.Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [StartDate]() As Global.System.Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set

    End Property

    Private _StartDate As Global.System.Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [StopDate]() As Global.System.Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set

    End Property

    Private _StopDate As Global.System.Nullable(Of Date)
    ''' <summary>
    ''' VoucherID here is the same Nullable(Of Integer) shape as the one in
    ''' ProviderPaymentHistory_VoucherID. Nothing in this file links the two classes.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [VoucherID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._VoucherID
        End Get
        Set
            Me.ReportPropertyChanging("VoucherID")
            Me._VoucherID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VoucherID")
        End Set

    End Property

    Private _VoucherID As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' ProgramName and ChildName are nullable text, stored as given. An empty string and Nothing
    ''' remain distinct values.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [ProgramName]() As Global.System.String
        Get
            Return Me._ProgramName
        End Get
        Set
            Me.ReportPropertyChanging("ProgramName")
            Me._ProgramName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProgramName")
        End Set

    End Property

    Private _ProgramName As Global.System.String
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [ChildName]() As Global.System.String
        Get
            Return Me._ChildName
        End Get
        Set
            Me.ReportPropertyChanging("ChildName")
            Me._ChildName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName")
        End Set

    End Property

    Private _ChildName As Global.System.String
    ''' <summary>
    ''' This Total is Decimal, the only numeric money value in the file, so it supports arithmetic
    ''' without parsing. Nothing means no total, which differs from 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [Total]() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Total
        End Get
        Set
            Me.ReportPropertyChanging("Total")
            ' SetValidValue returns the Decimal as given. Negative amounts and any scale pass
            ' through without rounding here.
            Me._Total = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Total")
        End Set

    End Property

    Private _Total As Global.System.Nullable(Of Decimal)

    #End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName := "CAREData", Name := "ProviderPaymentHistory_VoucherID")>
<Serializable()>
<DataContractAttribute(IsReference := true)>
Public Class ProviderPaymentHistory_VoucherID
	Inherits ComplexObject

    #Region "Simple Properties"

    ''' <summary>
    ''' ProviderPaymentHistory_VoucherID mirrors ProviderPaymentHistory_BatchID: there is no
    ''' factory, both members are nullable, and a new instance starts with both set to Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [VoucherID]() As Global.System.Nullable(Of Integer)
        Get
            Return Me._VoucherID
        End Get
        Set
            Me.ReportPropertyChanging("VoucherID")
            Me._VoucherID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VoucherID")
        End Set

    End Property

    Private _VoucherID As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' VoucherTotal is text, like BatchTotal, so numeric use requires parsing by the caller.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty := False, IsNullable := true)>
    <DataMemberAttribute()>
    Public Property [VoucherTotal]() As Global.System.String
        Get
            Return Me._VoucherTotal
        End Get
        Set
            Me.ReportPropertyChanging("VoucherTotal")
            Me._VoucherTotal = StructuralObject.SetValidValue(value, true)
            ' The report name must stay "VoucherTotal" to match the property. A mismatch would
            ' describe a different member to whoever tracks the change.
            Me.ReportPropertyChanged("VoucherTotal")
        End Set

    End Property

    ''' <summary>
    ''' The default is Nothing until the setter runs, which a consumer should treat as no total
    ''' rather than zero.
    ''' </summary>
    Private _VoucherTotal As Global.System.String

    #End Region

End Class
