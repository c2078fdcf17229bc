Option Strict On
Option Explicit On
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(), _
 EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeStatement_SELVITOR_Item"), _
 DataContractAttribute(IsReference:=True)> _
Public Class FamilyFeeStatement_SELVITOR_Item
    Inherits ComplexObject

    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RemarksSection As String
        Get
            Return _RemarksSection
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("RemarksSection")
            _RemarksSection = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RemarksSection")
        End Set
    End Property
    Private _RemarksSection As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RemittanceInstructions As String
        Get
            Return _RemittanceInstructions
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("RemittanceInstructions")
            _RemittanceInstructions = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RemittanceInstructions")
        End Set
    End Property
    Private _RemittanceInstructions As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TearOffComments As String
        Get
            Return _TearOffComments
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("TearOffComments")
            _TearOffComments = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TearOffComments")
        End Set
    End Property
    Private _TearOffComments As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RemittanceName As String
        Get
            Return _RemittanceName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("RemittanceName")
            _RemittanceName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RemittanceName")
        End Set
    End Property
    Private _RemittanceName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RemittanceAddress As String
        Get
            Return _RemittanceAddress
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("RemittanceAddress")
            _RemittanceAddress = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RemittanceAddress")
        End Set
    End Property
    Private _RemittanceAddress As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RemittanceCity As String
        Get
            Return _RemittanceCity
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("RemittanceCity")
            _RemittanceCity = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RemittanceCity")
        End Set
    End Property
    Private _RemittanceCity As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RemittanceState As String
        Get
            Return _RemittanceState
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("RemittanceState")
            _RemittanceState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RemittanceState")
        End Set
    End Property
    Private _RemittanceState As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RemittanceZip As String
        Get
            Return _RemittanceZip
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("RemittanceZip")
            _RemittanceZip = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RemittanceZip")
        End Set
    End Property
    Private _RemittanceZip As String

    #End Region

End Class

<Serializable(), _
 EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyIncomeExceedsMaxPercent_Result"), _
 DataContractAttribute(IsReference:=True)> _
Public Class FamilyIncomeExceedsMaxPercent_Result
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyIncomeExceedsMaxPercent_Result object.
    ''' </summary>
    ''' <param name="familyID">Initial value of the FamilyID property.</param>
    Public Shared Function CreateFamilyIncomeExceedsMaxPercent_Result(familyID As Int32) As FamilyIncomeExceedsMaxPercent_Result
        Dim result As New FamilyIncomeExceedsMaxPercent_Result()
        result.FamilyID = familyID
        Return result
    End Function

    #End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property FamilyID As Int32
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property MaxPercentage As Nullable(Of Decimal)
        Get
            Return _MaxPercentage
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("MaxPercentage")
            _MaxPercentage = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MaxPercentage")
        End Set
    End Property
    Private _MaxPercentage As Nullable(Of Decimal)

    #End Region

End Class

<Serializable(), _
 EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyIncomeFeeHistoryItem"), _
 DataContractAttribute(IsReference:=True)> _
Public Class FamilyIncomeFeeHistoryItem
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyIncomeFeeHistoryItem object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="familyID">Initial value of the FamilyID property.</param>
    ''' <param name="incomeAssessment">Initial value of the IncomeAssessment property.</param>
    ''' <param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    ''' <param name="waiveFoodProgramEligibility">Initial value of the WaiveFoodProgramEligibility property.</param>
    Public Shared Function CreateFamilyIncomeFeeHistoryItem(id As Int32, familyID As Int32, incomeAssessment As Int32, effectiveDate As Date, waiveFoodProgramEligibility As Boolean) As FamilyIncomeFeeHistoryItem
        Dim item As New FamilyIncomeFeeHistoryItem()
        item.ID = id
        item.FamilyID = familyID
        item.IncomeAssessment = incomeAssessment
        item.EffectiveDate = effectiveDate
        item.WaiveFoodProgramEligibility = waiveFoodProgramEligibility
        Return item
    End Function

    #End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID As Int32
        Get
            Return _ID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property
    Private _ID As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property FamilyID As Int32
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property IncomeAssessment As Int32
        Get
            Return _IncomeAssessment
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("IncomeAssessment")
            _IncomeAssessment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomeAssessment")
        End Set
    End Property
    Private _IncomeAssessment As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property EffectiveDate As Date
        Get
            Return _EffectiveDate
        End Get
        Set(ByVal value As Date)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FamilyFeeEffectiveDate As Nullable(Of Date)
        Get
            Return _FamilyFeeEffectiveDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FamilyFeeEffectiveDate")
            _FamilyFeeEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeEffectiveDate")
        End Set
    End Property
    Private _FamilyFeeEffectiveDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FoodProgramCertDate As Nullable(Of Date)
        Get
            Return _FoodProgramCertDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FoodProgramCertDate")
            _FoodProgramCertDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FoodProgramCertDate")
        End Set
    End Property
    Private _FoodProgramCertDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Rank As Nullable(Of Byte)
        Get
            Return _Rank
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ReportPropertyChanging("Rank")
            _Rank = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rank")
        End Set
    End Property
    Private _Rank As Nullable(Of Byte)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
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
    Private _Size As Nullable(Of Byte)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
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
    Private _Percentile As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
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
    Private _IncomeTotal As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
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
    Private _FoodProgramSize As Nullable(Of Byte)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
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
    Private _FoodProgramIncomeTotal As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property WaiveFee As Nullable(Of Boolean)
        Get
            Return _WaiveFee
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("WaiveFee")
            _WaiveFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WaiveFee")
        End Set
    End Property
    Private _WaiveFee As Nullable(Of Boolean)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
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
    Private _WaiveFoodProgramEligibility As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UpdateUserID As Nullable(Of Int32)
        Get
            Return _UpdateUserID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UpdateDate As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property EntryUserID As Nullable(Of Int32)
        Get
            Return _EntryUserID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property EntryDate As Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FoodProgramEligibilityStatus As String
        Get
            Return _FoodProgramEligibilityStatus
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FoodProgramEligibilityStatus")
            _FoodProgramEligibilityStatus = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FoodProgramEligibilityStatus")
        End Set
    End Property
    Private _FoodProgramEligibilityStatus As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TANF As String
        Get
            Return _TANF
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("TANF")
            _TANF = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TANF")
        End Set
    End Property
    Private _TANF As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FullTimeFee As Nullable(Of Decimal)
        Get
            Return _FullTimeFee
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("FullTimeFee")
            _FullTimeFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeFee")
        End Set
    End Property
    Private _FullTimeFee As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PartTimeFee As Nullable(Of Decimal)
        Get
            Return _PartTimeFee
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("PartTimeFee")
            _PartTimeFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeFee")
        End Set
    End Property
    Private _PartTimeFee As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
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
    Private _Report801Aand801BSize As Nullable(Of Byte)

    #End Region

End Class

<Serializable(), _
 EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNeed_ValidateFamilyLock_Result"), _
 DataContractAttribute(IsReference:=True)> _
Public Class FamilyNeed_ValidateFamilyLock_Result
    Inherits ComplexObject

    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IsValid As Nullable(Of Boolean)
        Get
            Return _IsValid
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("IsValid")
            _IsValid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IsValid")
        End Set
    End Property
    Private _IsValid As Nullable(Of Boolean)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ErrorMessage As String
        Get
            Return _ErrorMessage
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ErrorMessage")
            _ErrorMessage = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ErrorMessage")
        End Set
    End Property
    Private _ErrorMessage As String

    #End Region

End Class

<Serializable(), _
 EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNeedStatusList_Item"), _
 DataContractAttribute(IsReference:=True)> _
Public Class FamilyNeedStatusList_Item
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyNeedStatusList_Item object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="needStatusID">Initial value of the NeedStatusID property.</param>
    Public Shared Function CreateFamilyNeedStatusList_Item(id As Int32, needStatusID As Int32) As FamilyNeedStatusList_Item
        Dim item As New FamilyNeedStatusList_Item()
        item.ID = id
        item.NeedStatusID = needStatusID
        Return item
    End Function

    #End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID As Int32
        Get
            Return _ID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property
    Private _ID As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property NeedStatusID As Int32
        Get
            Return _NeedStatusID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("NeedStatusID")
            _NeedStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NeedStatusID")
        End Set
    End Property
    Private _NeedStatusID As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property NeedStatus As String
        Get
            Return _NeedStatus
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("NeedStatus")
            _NeedStatus = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NeedStatus")
        End Set
    End Property
    Private _NeedStatus As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FamilyMemberCode As String
        Get
            Return _FamilyMemberCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FamilyMemberCode")
            _FamilyMemberCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyMemberCode")
        End Set
    End Property
    Private _FamilyMemberCode As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PrimaryFirstName As String
        Get
            Return _PrimaryFirstName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryFirstName")
            _PrimaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryFirstName")
        End Set
    End Property
    Private _PrimaryFirstName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PrimaryLastName As String
        Get
            Return _PrimaryLastName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryLastName")
            _PrimaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryLastName")
        End Set
    End Property
    Private _PrimaryLastName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SecondaryFirstName As String
        Get
            Return _SecondaryFirstName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryFirstName")
            _SecondaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryFirstName")
        End Set
    End Property
    Private _SecondaryFirstName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SecondaryLastName As String
        Get
            Return _SecondaryLastName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryLastName")
            _SecondaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryLastName")
        End Set
    End Property
    Private _SecondaryLastName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FamilyMember As String
        Get
            Return _FamilyMember
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FamilyMember")
            _FamilyMember = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyMember")
        End Set
    End Property
    Private _FamilyMember As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property StatusStartDate As String
        Get
            Return _StatusStartDate
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("StatusStartDate")
            _StatusStartDate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("StatusStartDate")
        End Set
    End Property
    Private _StatusStartDate As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property StatusStopDate As String
        Get
            Return _StatusStopDate
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("StatusStopDate")
            _StatusStopDate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("StatusStopDate")
        End Set
    End Property
    Private _StatusStopDate As String

    #End Region

End Class
