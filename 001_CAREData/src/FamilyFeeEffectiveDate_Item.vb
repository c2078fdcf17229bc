' Defines an Entity Framework complex type holding a single non-nullable EffectiveDate, created by
' its shared factory and tracked through the usual Changing and Changed notifications.
Imports System
Imports System.Runtime.Serialization
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeEffectiveDate_Item")>
<DataContract(IsReference:=True)>
Public Class FamilyFeeEffectiveDate_Item
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyFeeEffectiveDate_Item object.
    ''' </summary>
    ''' <param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    Public Shared Function CreateFamilyFeeEffectiveDate_Item(effectiveDate As Date) As FamilyFeeEffectiveDate_Item
        Dim newItem As New FamilyFeeEffectiveDate_Item()
        newItem.EffectiveDate = effectiveDate
        Return newItem
    End Function

    #End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EffectiveDate() As Date
        Get
            Return _EffectiveDate
        End Get
        Set(value As Date)
            ' Date is a value type, so SetValidValue does no null check and Date.MinValue, the
            ' default before assignment, is accepted.
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    #End Region

End Class
