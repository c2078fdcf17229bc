' Holds one detail row of transaction values as an Entity Framework complex type with no key
' property. Every property is nullable, so there is no factory method. Instances are created with
' New and filled one property at a time, and any value left unassigned reads Nothing. Each setter
' validates the value with StructuralObject.SetValidValue, passing True for strings so that null
' is accepted, and reports the change before and after the field write. DataContract with
' IsReference keeps shared references intact when rows are serialized.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="FamilyPaymentPlan_lstDetail_Result")>
<DataContract(IsReference:=True)>
Public Class FamilyPaymentPlan_lstDetail_Result
    Inherits ComplexObject

#Region "Primitive Properties"

    ''' <summary>
    ''' Nullable, so a row can carry a transaction without an invoice number.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property InvoiceID As Int32?
        Get
            Return _InvoiceID
        End Get
        Set
            ReportPropertyChanging("InvoiceID")
            _InvoiceID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InvoiceID")
        End Set
    End Property
    Private _InvoiceID As Int32?

    ''' <summary>
    ''' TransactionTypeID and TransactionType are assigned separately, and no check keeps the number
    ''' and the text consistent with each other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TransactionTypeID As Int32?
        Get
            Return _TransactionTypeID
        End Get
        Set
            ReportPropertyChanging("TransactionTypeID")
            _TransactionTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TransactionTypeID")
        End Set
    End Property
    Private _TransactionTypeID As Int32?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TransactionType As String
        Get
            Return _TransactionType
        End Get
        Set
            ReportPropertyChanging("TransactionType")
            _TransactionType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TransactionType")
        End Set
    End Property
    Private _TransactionType As String

    ''' <summary>
    ''' PaymentMethodID and PaymentMethod follow the same pattern: each may be Nothing without the
    ''' other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PaymentMethodID As Int32?
        Get
            Return _PaymentMethodID
        End Get
        Set
            ReportPropertyChanging("PaymentMethodID")
            _PaymentMethodID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentMethodID")
        End Set
    End Property
    Private _PaymentMethodID As Int32?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PaymentMethod As String
        Get
            Return _PaymentMethod
        End Get
        Set
            ReportPropertyChanging("PaymentMethod")
            _PaymentMethod = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PaymentMethod")
        End Set
    End Property
    Private _PaymentMethod As String

    ''' <summary>
    ''' DueDate is held as text rather than Date?, so whatever format the text has is fixed before
    ''' it arrives. Comparing or sorting on it compares strings, not dates.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DueDate As String
        Get
            Return _DueDate
        End Get
        Set
            ReportPropertyChanging("DueDate")
            _DueDate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DueDate")
        End Set
    End Property
    Private _DueDate As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TransactionDate As String
        Get
            Return _TransactionDate
        End Get
        Set
            ReportPropertyChanging("TransactionDate")
            _TransactionDate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TransactionDate")
        End Set
    End Property
    Private _TransactionDate As String

    ''' <summary>
    ''' Nullable Decimal with no sign check, so negative amounts are stored as given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Amount As Decimal?
        Get
            Return _Amount
        End Get
        Set
            ReportPropertyChanging("Amount")
            _Amount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Amount")
        End Set
    End Property
    Private _Amount As Decimal?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProgramName As String
        Get
            Return _ProgramName
        End Get
        Set
            ReportPropertyChanging("ProgramName")
            _ProgramName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProgramName")
        End Set
    End Property
    Private _ProgramName As String

#End Region

End Class
