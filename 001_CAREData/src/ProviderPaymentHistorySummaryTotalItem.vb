' Defines a serializable Entity Framework complex type that holds three nullable decimal amounts:
' debit, credit and balance. Each setter reports the change before and after storing the value, so
' a parent entity holding this object can track it.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(), DataContract(IsReference:=True), EdmComplexType(NamespaceName:="CAREData", Name:="ProviderPaymentHistorySummaryTotalItem")>
Public Class ProviderPaymentHistorySummaryTotalItem
    Inherits ComplexObject

    Private _DebitAmount As Nullable(Of Decimal)
    Private _CreditAmount As Nullable(Of Decimal)
    ''' <summary>
    ''' Balance is stored, not computed. Setting DebitAmount or CreditAmount does not change it.
    ''' </summary>
    Private _Balance As Nullable(Of Decimal)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DebitAmount() As Nullable(Of Decimal)
        Get
            Return _DebitAmount
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("DebitAmount")
            _DebitAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DebitAmount")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CreditAmount() As Nullable(Of Decimal)
        Get
            Return _CreditAmount
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("CreditAmount")
            _CreditAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CreditAmount")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Balance() As Nullable(Of Decimal)
        Get
            Return _Balance
        End Get
        Set(value As Nullable(Of Decimal))
            ' Nothing is kept as Nothing, so a missing balance stays different from 0D.
            ReportPropertyChanging("Balance")
            _Balance = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Balance")
        End Set
    End Property
End Class
