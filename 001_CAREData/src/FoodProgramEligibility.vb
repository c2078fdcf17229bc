' Holds one food program eligibility row as an Entity Framework entity. For an effective date and
' family size it records an optional income range and a status ID, and the status entity is
' reachable through a RelationshipManager-backed navigation pair. Mapped setters raise change
' notifications so the context tracks edits. Two extra auto-properties, IncomeTotal and
' Eligibility, carry no mapping or DataMember attributes, so the context and data contract
' serialization both ignore them, and they live only on the in-memory object.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FoodProgramEligibility")>
<DataContractAttribute(IsReference:=True)>
Public Class FoodProgramEligibility
    Inherits EntityObject

    ''' <summary>
    ''' Backing field for the entity key.
    ''' </summary>
    Private _ID As Integer
    Private _EffectiveDate As DateTime
    Private _FamilySize As Byte
    ''' <summary>
    ''' Both income bounds are nullable, so a row may have no lower bound, no upper bound, or
    ''' neither.
    ''' </summary>
    Private _IncomeStart As Nullable(Of Decimal)
    Private _IncomeStop As Nullable(Of Decimal)
    Private _FoodProgramEligibilityStatusID As Integer

    ''' <summary>
    ''' The factory takes the non-nullable columns only. IncomeStart and IncomeStop stay Nothing,
    ''' and IncomeTotal keeps its initializer value of 0.
    ''' </summary>
    Public Shared Function CreateFoodProgramEligibility(id As Integer, effectiveDate As DateTime, familySize As Byte, foodProgramEligibilityStatusID As Integer) As FoodProgramEligibility
        Return New FoodProgramEligibility() With {.ID = id, .EffectiveDate = effectiveDate, .FamilySize = familySize, .FoodProgramEligibilityStatusID = foodProgramEligibilityStatusID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Skipping equal values avoids reporting a key change to a context that already tracks
            ' this entity.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EffectiveDate() As DateTime
        Get
            Return _EffectiveDate
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property

    ''' <summary>
    ''' Byte limits the family size to the range 0 to 255.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilySize() As Byte
        Get
            Return _FamilySize
        End Get
        Set(value As Byte)
            ReportPropertyChanging("FamilySize")
            _FamilySize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilySize")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IncomeStart() As Nullable(Of Decimal)
        Get
            Return _IncomeStart
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("IncomeStart")
            _IncomeStart = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomeStart")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IncomeStop() As Nullable(Of Decimal)
        Get
            Return _IncomeStop
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("IncomeStop")
            _IncomeStop = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomeStop")
        End Set
    End Property

    ''' <summary>
    ''' Foreign key value for the status. It is stored separately from the
    ''' FoodProgramEligibilityStatus navigation property below.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FoodProgramEligibilityStatusID() As Integer
        Get
            Return _FoodProgramEligibilityStatusID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FoodProgramEligibilityStatusID")
            _FoodProgramEligibilityStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FoodProgramEligibilityStatusID")
        End Set
    End Property

    ''' <summary>
    ''' The role string is used exactly as it appears here, and it must match the model's role name
    ''' for the lookup to succeed.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpFoodProgramEligibility_tlkpFoodProgramEligibilityStatus", "tlkpFoodProgramEligibilityStatu")>
    Public Property FoodProgramEligibilityStatus() As FoodProgramEligibilityStatus
        Get
            ' Returns Nothing when the status entity is not loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FoodProgramEligibilityStatus)("CAREData.FK_tlkpFoodProgramEligibility_tlkpFoodProgramEligibilityStatus", "tlkpFoodProgramEligibilityStatu").Value
        End Get
        Set(value As FoodProgramEligibilityStatus)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FoodProgramEligibilityStatus)("CAREData.FK_tlkpFoodProgramEligibility_tlkpFoodProgramEligibilityStatus", "tlkpFoodProgramEligibilityStatu").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FoodProgramEligibilityStatusReference() As EntityReference(Of FoodProgramEligibilityStatus)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FoodProgramEligibilityStatus)("CAREData.FK_tlkpFoodProgramEligibility_tlkpFoodProgramEligibilityStatus", "tlkpFoodProgramEligibilityStatu")
        End Get
        Set(value As EntityReference(Of FoodProgramEligibilityStatus))
            ' A null reference is ignored. Otherwise the supplied reference is attached to this
            ' entity's RelationshipManager.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FoodProgramEligibilityStatus)("CAREData.FK_tlkpFoodProgramEligibility_tlkpFoodProgramEligibilityStatus", "tlkpFoodProgramEligibilityStatu", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property is not mapped or tracked and raises no notifications. It starts at 0 instead
    ''' of Nothing, so callers see a value with HasValue True until they assign something else.
    ''' </summary>
    Public Property IncomeTotal As Decimal? = 0
    ''' <summary>
    ''' This property is also unmapped. It is not saved, not tracked, and not included in data
    ''' contract serialization because it has no DataMember attribute.
    ''' </summary>
    Public Property Eligibility As String
End Class
