' Holds one row of an income-calculation breakdown as an Entity Framework ObjectContext entity.
' Seven backing fields hold the stored columns. Each public property wraps one field and brackets
' every write with ReportPropertyChanging and ReportPropertyChanged, so the owning context's
' change tracker sees the edit. The shared factory fills the three non-nullable columns in one
' step. The parent FamilyIncomeCalculation is reached through the relationship manager by
' association and role name, either as the entity itself or as its EntityReference wrapper.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyIncomeCalculationDetail")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class FamilyIncomeCalculationDetail
    Inherits EntityObject

    ''' <summary>
    ''' Entity key, and the only field whose setter skips notification when the value does not
    ''' change.
    ''' </summary>
    Private _ID As Integer
    ''' <summary>
    ''' Stored parent id, set separately from the FamilyIncomeCalculation navigation property;
    ''' nothing in these accessors copies one into the other.
    ''' </summary>
    Private _FamilyIncomeCalculationID As Integer
    Private _CalcTotalAmount As Decimal
    ''' <summary>
    ''' The nullable columns start as Nothing, and the factory leaves them that way.
    ''' </summary>
    Private _IncomePayPeriod As Nullable(Of Byte)
    Private _IncomePayPeriodMultiplier As Nullable(Of Decimal)
    Private _IncomeDescription As String
    Private _CalcWeeklyHours As Nullable(Of Decimal)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Assigns through the property setters rather than the fields, so each value goes through
    ''' SetValidValue and change notification. Example: CreateFamilyIncomeCalculationDetail(0, 7,
    ''' 125.50D) sets those three values and leaves IncomePayPeriod, IncomePayPeriodMultiplier,
    ''' IncomeDescription and CalcWeeklyHours as Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyIncomeCalculationDetail(ByVal id As Integer, ByVal familyIncomeCalculationID As Integer, ByVal calcTotalAmount As Decimal) As FamilyIncomeCalculationDetail
        Return New FamilyIncomeCalculationDetail() With {.ID = id, .FamilyIncomeCalculationID = familyIncomeCalculationID, .CalcTotalAmount = calcTotalAmount}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' The equality guard means writing the current key back raises no changing or changed
            ' events, so an unchanged key is never reported as edited.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyIncomeCalculationID As Integer
        Get
            Return _FamilyIncomeCalculationID
        End Get
        Set(ByVal value As Integer)
            ' Unlike ID, this setter and every later scalar setter report a change even when the
            ' new value equals the old one.
            ReportPropertyChanging("FamilyIncomeCalculationID")
            _FamilyIncomeCalculationID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyIncomeCalculationID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CalcTotalAmount As Decimal
        Get
            Return _CalcTotalAmount
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("CalcTotalAmount")
            _CalcTotalAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalcTotalAmount")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IncomePayPeriod As Nullable(Of Byte)
        Get
            Return _IncomePayPeriod
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ReportPropertyChanging("IncomePayPeriod")
            _IncomePayPeriod = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomePayPeriod")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IncomePayPeriodMultiplier As Nullable(Of Decimal)
        Get
            Return _IncomePayPeriodMultiplier
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("IncomePayPeriodMultiplier")
            _IncomePayPeriodMultiplier = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomePayPeriodMultiplier")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IncomeDescription As String
        Get
            Return _IncomeDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("IncomeDescription")
            ' The True argument lets SetValidValue accept Nothing, matching IsNullable:=True on
            ' the attribute; passing False would make a null description be rejected.
            _IncomeDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("IncomeDescription")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CalcWeeklyHours As Nullable(Of Decimal)
        Get
            Return _CalcWeeklyHours
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("CalcWeeklyHours")
            _CalcWeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalcWeeklyHours")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep XML and SOAP serializers from following this link into the
    ''' parent's graph. DataMember, together with IsReference:=True on the class, lets the
    ''' data-contract serializer carry it with shared references kept as one object.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyIncomeCalculationDetail_tlnkFamilyIncomeCalculation", "tlnkFamilyIncomeCalculation")>
    Public Property FamilyIncomeCalculation As FamilyIncomeCalculation
        Get
            ' Each access looks the reference up again by the full association name and the target
            ' role. Both strings must match the model exactly, and must match the ones in
            ' FamilyIncomeCalculationReference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncomeCalculation)("CAREData.FK_tlnkFamilyIncomeCalculationDetail_tlnkFamilyIncomeCalculation", "tlnkFamilyIncomeCalculation").Value
        End Get
        Set(ByVal value As FamilyIncomeCalculation)
            ' Assigning Nothing clears the link rather than being ignored, unlike the Reference
            ' setter below.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncomeCalculation)("CAREData.FK_tlnkFamilyIncomeCalculationDetail_tlnkFamilyIncomeCalculation", "tlnkFamilyIncomeCalculation").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from property grids; the EntityReference wrapper gives callers IsLoaded and Load for
    ''' the parent.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyIncomeCalculationReference As EntityReference(Of FamilyIncomeCalculation)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncomeCalculation)("CAREData.FK_tlnkFamilyIncomeCalculationDetail_tlnkFamilyIncomeCalculation", "tlnkFamilyIncomeCalculation")
        End Get
        Set(ByVal value As EntityReference(Of FamilyIncomeCalculation))
            ' Assigning Nothing has no effect, so the wrapper is never replaced by null. A
            ' non-null wrapper, such as one rebuilt by deserialization, is attached through
            ' InitializeRelatedReference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyIncomeCalculation)("CAREData.FK_tlnkFamilyIncomeCalculationDetail_tlnkFamilyIncomeCalculation", "tlnkFamilyIncomeCalculation", value)
            End If
        End Set
    End Property
End Class
