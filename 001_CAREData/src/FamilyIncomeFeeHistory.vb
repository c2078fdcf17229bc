' Represents one dated income and fee assessment for a family as an Entity Framework ObjectContext
' entity. Twenty-three backing fields hold the mapped columns, and each public property wraps one
' field. Every write is bracketed with ReportPropertyChanging and ReportPropertyChanged so the
' context's tracker records it. The shared factory fills the eight non-nullable columns, and three
' relationships reach the owning Family and the IncomeCalculator and FamilyIncome children through
' the relationship manager by association and role name. Four auto-properties at the end hold
' values that are neither mapped nor part of the data contract.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyIncomeFeeHistory")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class FamilyIncomeFeeHistory
    Inherits EntityObject

    ''' <summary>
    ''' Entity key; its setter alone skips notification when the value is unchanged.
    ''' </summary>
    Private _ID As Integer
    Private _EffectiveDate As DateTime
    ''' <summary>
    ''' Byte-sized nullable values are limited to 0 through 255. A caller converting a larger
    ''' number, for example CByte(300), gets an OverflowException before the setter ever runs.
    ''' </summary>
    Private _Rank As Nullable(Of Byte)
    Private _Size As Nullable(Of Byte)
    ''' <summary>
    ''' Decimal keeps amounts exact, so totals summed or compared from these fields do not pick up
    ''' binary rounding error.
    ''' </summary>
    Private _Percentile As Nullable(Of Decimal)
    Private _IncomeTotal As Nullable(Of Decimal)
    Private _FoodProgramIncomeTotal As Nullable(Of Decimal)
    ''' <summary>
    ''' EffectiveDate is non-nullable, but this date and FamilyFeeScheduleDate may be Nothing, so
    ''' readers must check HasValue before using .Value.
    ''' </summary>
    Private _FamilyFeeEffectiveDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Non-nullable Booleans default to False, so an object built with New rather than the factory
    ''' starts with WaiveFee and WaiveFoodProgramEligibility both False.
    ''' </summary>
    Private _WaiveFee As Boolean
    ''' <summary>
    ''' The update and entry user/date pairs are all nullable. Nothing here fills them
    ''' automatically, so callers set them explicitly.
    ''' </summary>
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Non-nullable Integer whose default is 0; since 0 is also a storable value, a 0 alone cannot
    ''' show whether the column was ever assigned.
    ''' </summary>
    Private _IncomeAssessment As Integer
    Private _FoodProgramCertDate As Nullable(Of DateTime)
    Private _FoodProgramSize As Nullable(Of Byte)
    Private _WaiveFoodProgramEligibility As Boolean
    ''' <summary>
    ''' Stored family id, held apart from the Family navigation property; these accessors never copy
    ''' one into the other.
    ''' </summary>
    Private _FamilyID As Integer
    ''' <summary>
    ''' Non-nullable Byte, so the fee type always holds some number from 0 to 255 and defaults to 0.
    ''' </summary>
    Private _FamilyFeeType As Byte
    Private _InitialStateMedian As Boolean
    ''' <summary>
    ''' Nullable(Of Boolean) has three states: True, False and Nothing. Reading .Value while it is
    ''' Nothing throws InvalidOperationException, so use GetValueOrDefault or check HasValue.
    ''' </summary>
    Private _NewFamilyFeeSchedule As Nullable(Of Boolean)
    Private _FamilyFeeScheduleDate As Nullable(Of DateTime)
    Private _Report801Aand801BSize As Nullable(Of Byte)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Covers exactly the eight non-nullable columns and routes each through its setter. Example:
    ''' CreateFamilyIncomeFeeHistory(0, d, False, 0, False, 42, 1, True) yields FamilyID 42,
    ''' FamilyFeeType 1 and InitialStateMedian True. Every nullable column, such as Rank,
    ''' IncomeTotal and the user/date pairs, stays Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyIncomeFeeHistory(ByVal id As Integer, ByVal effectiveDate As DateTime, ByVal waiveFee As Boolean, ByVal incomeAssessment As Integer, ByVal waiveFoodProgramEligibility As Boolean, ByVal familyID As Integer, ByVal familyFeeType As Byte, ByVal initialStateMedian As Boolean) As FamilyIncomeFeeHistory
        Return New FamilyIncomeFeeHistory() With {.ID = id, .EffectiveDate = effectiveDate, .WaiveFee = waiveFee, .IncomeAssessment = incomeAssessment, .WaiveFoodProgramEligibility = waiveFoodProgramEligibility, .FamilyID = familyID, .FamilyFeeType = familyFeeType, .InitialStateMedian = initialStateMedian}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' The guard means writing the current key back raises no change events, so an
            ' unchanged key is not reported as edited.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EffectiveDate As DateTime
        Get
            Return _EffectiveDate
        End Get
        Set(ByVal value As DateTime)
            ' From here on, every setter reports a change even for an identical value, so
            ' assigning the same date again still fires both events.
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Rank As Nullable(Of Byte)
        Get
            Return _Rank
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ReportPropertyChanging("Rank")
            ' For nullable types, SetValidValue passes Nothing through unchanged, which matches
            ' IsNullable:=True on the attribute.
            _Rank = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rank")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Size As Nullable(Of Byte)
        Get
            Return _Size
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ReportPropertyChanging("Size")
            _Size = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Size")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Percentile As Nullable(Of Decimal)
        Get
            Return _Percentile
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("Percentile")
            _Percentile = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Percentile")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IncomeTotal As Nullable(Of Decimal)
        Get
            Return _IncomeTotal
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("IncomeTotal")
            _IncomeTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomeTotal")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FoodProgramIncomeTotal As Nullable(Of Decimal)
        Get
            Return _FoodProgramIncomeTotal
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("FoodProgramIncomeTotal")
            _FoodProgramIncomeTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FoodProgramIncomeTotal")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyFeeEffectiveDate As Nullable(Of DateTime)
        Get
            Return _FamilyFeeEffectiveDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("FamilyFeeEffectiveDate")
            _FamilyFeeEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeEffectiveDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property WaiveFee As Boolean
        Get
            Return _WaiveFee
        End Get
        Set(ByVal value As Boolean)
            ' For a non-nullable value type, SetValidValue returns the value as given, so any
            ' Boolean is accepted, including the default False.
            ReportPropertyChanging("WaiveFee")
            _WaiveFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WaiveFee")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate As Nullable(Of DateTime)
        Get
            Return _UpdateDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate As Nullable(Of DateTime)
        Get
            Return _EntryDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IncomeAssessment As Integer
        Get
            Return _IncomeAssessment
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("IncomeAssessment")
            _IncomeAssessment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomeAssessment")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FoodProgramCertDate As Nullable(Of DateTime)
        Get
            Return _FoodProgramCertDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("FoodProgramCertDate")
            _FoodProgramCertDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FoodProgramCertDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FoodProgramSize As Nullable(Of Byte)
        Get
            Return _FoodProgramSize
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ReportPropertyChanging("FoodProgramSize")
            _FoodProgramSize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FoodProgramSize")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property WaiveFoodProgramEligibility As Boolean
        Get
            Return _WaiveFoodProgramEligibility
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("WaiveFoodProgramEligibility")
            _WaiveFoodProgramEligibility = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WaiveFoodProgramEligibility")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID As Integer
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyFeeType As Byte
        Get
            Return _FamilyFeeType
        End Get
        Set(ByVal value As Byte)
            ReportPropertyChanging("FamilyFeeType")
            _FamilyFeeType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeType")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property InitialStateMedian As Boolean
        Get
            Return _InitialStateMedian
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("InitialStateMedian")
            _InitialStateMedian = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InitialStateMedian")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NewFamilyFeeSchedule As Nullable(Of Boolean)
        Get
            Return _NewFamilyFeeSchedule
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("NewFamilyFeeSchedule")
            _NewFamilyFeeSchedule = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NewFamilyFeeSchedule")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyFeeScheduleDate As Nullable(Of DateTime)
        Get
            Return _FamilyFeeScheduleDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("FamilyFeeScheduleDate")
            _FamilyFeeScheduleDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeScheduleDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Report801Aand801BSize As Nullable(Of Byte)
        Get
            Return _Report801Aand801BSize
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ReportPropertyChanging("Report801Aand801BSize")
            _Report801Aand801BSize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Report801Aand801BSize")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore stop XML and SOAP serialization from walking into Family and on
    ''' through its graph. DataMember, together with IsReference:=True on the class, lets the
    ''' data-contract serializer include it with shared references kept as single objects.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyIncomeFeeHistory_tblFamily", "tblFamily")>
    Public Property Family As Family
        Get
            ' Looks the reference up on every access by the full association name and role. These
            ' strings must match the model and the FamilyReference property exactly.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyIncomeFeeHistory_tblFamily", "tblFamily").Value
        End Get
        Set(ByVal value As Family)
            ' Assigning Nothing removes the family link; this setter has no Nothing guard, unlike
            ' FamilyReference's setter.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyIncomeFeeHistory_tblFamily", "tblFamily").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from property grids; the EntityReference wrapper gives callers IsLoaded and Load for
    ''' the family.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyIncomeFeeHistory_tblFamily", "tblFamily")
        End Get
        Set(ByVal value As EntityReference(Of Family))
            ' Assigning Nothing has no effect. A non-null wrapper is attached through
            ' InitializeRelatedReference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilyIncomeFeeHistory_tblFamily", "tblFamily", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same serialization rules as Family: hidden from XML and SOAP, but carried by the data
    ''' contract.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory", "tblIncomeCalculator")>
    Public Property IncomeCalculators As EntityCollection(Of IncomeCalculator)
        Get
            ' Returns the relationship manager's collection for this association, so callers add
            ' or remove children on it rather than assigning a new collection.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of IncomeCalculator)("CAREData.FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory", "tblIncomeCalculator")
        End Get
        Set(ByVal value As EntityCollection(Of IncomeCalculator))
            ' Nothing is ignored. A non-null collection, such as one rebuilt by deserialization,
            ' is attached whole through InitializeRelatedCollection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of IncomeCalculator)("CAREData.FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory", "tblIncomeCalculator", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyIncome_tblFamilyIncomeFeeHistory", "tlnkFamilyIncome")>
    Public Property FamilyIncomes As EntityCollection(Of FamilyIncome)
        Get
            ' Uses a different association and role from IncomeCalculators; swapping the two
            ' strings would bind the wrong set of children.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyIncome)("CAREData.FK_tlnkFamilyIncome_tblFamilyIncomeFeeHistory", "tlnkFamilyIncome")
        End Get
        Set(ByVal value As EntityCollection(Of FamilyIncome))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyIncome)("CAREData.FK_tlnkFamilyIncome_tblFamilyIncomeFeeHistory", "tlnkFamilyIncome", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' These four auto-properties carry no Edm or DataMember attributes. Entity Framework therefore
    ''' neither loads nor saves them, and the data-contract serializer skips them. Their setters
    ''' raise no change events.
    ''' </summary>
    Public Property TANF As String
    Public Property FoodProgramEligibilityStatus As String
    ''' <summary>
    ''' Unlike the mapped Decimal columns, these start as Nothing on every object, including ones
    ''' loaded from the database, until code sets them.
    ''' </summary>
    Public Property FullTimeFee As Nullable(Of Decimal)
    Public Property PartTimeFee As Nullable(Of Decimal)

    ''' <summary>
    ''' Plain Boolean defaulting to False. Because it is unmapped, setting it neither marks the
    ''' entity modified nor persists the value.
    ''' </summary>
    Public Property IsLockedBy8501 As Boolean


End Class
