' Holds one family payment plan record mapped as an Entity Framework complex type. It carries the
' family ID, creation and effective dates, a description, a total amount, and invoice IDs held in
' a single string. FamilyID is the only non-nullable column and the only value the shared factory
' sets, so everything else starts as Nothing. Each setter raises a Changing notice, stores the
' value returned by StructuralObject.SetValidValue, then raises a Changed notice.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmFamily_lstPaymentPlan_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmFamily_lstPaymentPlan_Result
    Inherits ComplexObject

    Private _FamilyID As Integer
    Private _CreationDate As Nullable(Of DateTime)
    ''' <summary>
    ''' CreationDate and EffectiveDate are nullable and set separately. Nothing here orders or
    ''' compares them.
    ''' </summary>
    Private _EffectiveDate As Nullable(Of DateTime)
    Private _Description As String
    ''' <summary>
    ''' TotalAmount is Nullable(Of Decimal), so Nothing is distinct from an amount of 0.
    ''' </summary>
    Private _TotalAmount As Nullable(Of Decimal)
    ''' <summary>
    ''' InvoiceIDs is one String, not a collection. Nothing in this class splits or checks its
    ''' contents.
    ''' </summary>
    Private _InvoiceIDs As String

    ''' <summary>
    ''' Takes a single Integer, so creation cannot fail validation. Both dates, the description, the
    ''' total and the invoice string are left Nothing.
    ''' </summary>
    Public Shared Function CreatesfrmFamily_lstPaymentPlan_Result(familyID As Integer) As sfrmFamily_lstPaymentPlan_Result
        Dim sfrmFamily_lstPaymentPlan_Result As New sfrmFamily_lstPaymentPlan_Result()
        sfrmFamily_lstPaymentPlan_Result.FamilyID = familyID
        Return sfrmFamily_lstPaymentPlan_Result
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CreationDate() As Nullable(Of DateTime)
        Get
            Return _CreationDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("CreationDate")
            _CreationDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CreationDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EffectiveDate() As Nullable(Of DateTime)
        Get
            Return _EffectiveDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(value As String)
            ReportPropertyChanging("Description")
            _Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalAmount() As Nullable(Of Decimal)
        Get
            Return _TotalAmount
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalAmount")
            ' SetValidValue returns the Decimal unchanged, so no rounding or scale is applied
            ' here.
            _TotalAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalAmount")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property InvoiceIDs() As String
        Get
            Return _InvoiceIDs
        End Get
        Set(value As String)
            ReportPropertyChanging("InvoiceIDs")
            ' True lets InvoiceIDs be Nothing, and assigning Nothing still raises both notices.
            _InvoiceIDs = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("InvoiceIDs")
        End Set
    End Property

End Class
