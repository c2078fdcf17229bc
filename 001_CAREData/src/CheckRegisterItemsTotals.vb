' Holds three nullable decimal totals as one complex type of the CAREData model, filled either by
' query mapping or by callers setting the properties. Each setter places its write between
' ReportPropertyChanging and ReportPropertyChanged, so the owner of the object is told of every
' change.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Totals shape with no factory, since no member is required. A new instance has all three totals
''' as Nothing.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="CheckRegisterItemsTotals")>
<DataContractAttribute(IsReference:=True)>
Public Class CheckRegisterItemsTotals
    Inherits ComplexObject

    Private _ReconciledTotal As Nullable(Of Global.System.Decimal)
    Private _NonReconciledTotal As Nullable(Of Global.System.Decimal)
    ''' <summary>
    ''' Each total is set on its own, and nothing here makes Total equal ReconciledTotal plus
    ''' NonReconciledTotal.
    ''' </summary>
    Private _Total As Nullable(Of Global.System.Decimal)

    ''' <summary>
    ''' IsNullable:=True lets a null result column map to Nothing here instead of failing the
    ''' mapping.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ReconciledTotal As Nullable(Of Global.System.Decimal)
        Get
            Return _ReconciledTotal
        End Get
        Set(value As Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("ReconciledTotal")
            ' The Nullable overload of SetValidValue accepts Nothing, so clearing a total back to
            ' Nothing is allowed and still raises both notifications.
            _ReconciledTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReconciledTotal")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NonReconciledTotal As Nullable(Of Global.System.Decimal)
        Get
            Return _NonReconciledTotal
        End Get
        Set(value As Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("NonReconciledTotal")
            _NonReconciledTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NonReconciledTotal")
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
            ' For example, ReconciledTotal 40 and NonReconciledTotal 60 with Total left as Nothing
            ' is an accepted state.
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
End Class
