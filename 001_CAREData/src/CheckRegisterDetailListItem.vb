' Defines an Entity Framework complex type for one line of a check register: batch, division,
' voucher, provider, child and family identifiers, the payment month, a void marker and an
' optional total. Each setter reports the pending change, validates the value with
' StructuralObject.SetValidValue, stores it and then reports the completed change, so an owning
' entity tracks every edit. The shared factory must receive every member marked non-nullable in
' the model, including the two strings PaymentMonth and VoucherVoid. Only Division and Total may
' remain Nothing after construction.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' The EDM attribute maps this class to the CheckRegisterDetailListItem complex type in the
''' CAREData namespace, and IsReference:=True makes the data contract serializer preserve object
''' identity.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="CheckRegisterDetailListItem")>
<DataContractAttribute(IsReference:=True)>
Public Class CheckRegisterDetailListItem
    Inherits ComplexObject

    ''' <summary>
    ''' Each field is changed only inside its property setter, which raises the change notifications
    ''' around the assignment.
    ''' </summary>
    Private _BatchID As Global.System.Int32
    Private _Division As Global.System.String
    Private _VoucherID As Global.System.Int32
    Private _ProviderID As Global.System.Int32
    Private _ChildID As Global.System.Int32
    Private _FamilyID As Global.System.Int32
    Private _PaymentMonth As Global.System.String
    Private _VoucherVoid As Global.System.String
    Private _Total As Nullable(Of Global.System.Decimal)

    ''' <summary>
    ''' Fills every non-nullable member through its setter, so a Nothing paymentMonth or voucherVoid
    ''' makes SetValidValue throw before any item is returned. Division and Total are left as
    ''' Nothing.
    ''' </summary>
    Public Shared Function CreateCheckRegisterDetailListItem(batchID As Global.System.Int32, voucherID As Global.System.Int32, providerID As Global.System.Int32, childID As Global.System.Int32, familyID As Global.System.Int32, paymentMonth As Global.System.String, voucherVoid As Global.System.String) As CheckRegisterDetailListItem
        Dim item As New CheckRegisterDetailListItem()
        item.BatchID = batchID
        item.VoucherID = voucherID
        item.ProviderID = providerID
        item.ChildID = childID
        item.FamilyID = familyID
        item.PaymentMonth = paymentMonth
        item.VoucherVoid = voucherVoid
        Return item
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property BatchID As Global.System.Int32
        Get
            Return _BatchID
        End Get
        Set(value As Global.System.Int32)
            ' The changing and changed reports bracket the assignment so the tracker can record
            ' the value before the edit; reordering or omitting either call breaks that pairing.
            ReportPropertyChanging("BatchID")
            _BatchID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BatchID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Division As Global.System.String
        Get
            Return _Division
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Division")
            ' True lets Division hold Nothing, matching IsNullable:=True on the attribute above.
            _Division = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Division")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property VoucherID As Global.System.Int32
        Get
            Return _VoucherID
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("VoucherID")
            _VoucherID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VoucherID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID As Global.System.Int32
        Get
            Return _ProviderID
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildID As Global.System.Int32
        Get
            Return _ChildID
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID As Global.System.Int32
        Get
            Return _FamilyID
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PaymentMonth As Global.System.String
        Get
            Return _PaymentMonth
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("PaymentMonth")
            ' False makes SetValidValue reject Nothing with an exception, while an empty or any
            ' other string is accepted unchanged.
            _PaymentMonth = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("PaymentMonth")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property VoucherVoid As Global.System.String
        Get
            Return _VoucherVoid
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("VoucherVoid")
            ' VoucherVoid is a string rather than a Boolean, so any non-Nothing text is stored;
            ' only Nothing is refused.
            _VoucherVoid = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("VoucherVoid")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Total As Nullable(Of Global.System.Decimal)
        Get
            Return _Total
        End Get
        Set(value As Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("Total")
            ' A Nothing Total stays Nothing, so an absent total is distinct from a total of 0.
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
End Class
