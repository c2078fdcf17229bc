Option Strict On
Option Explicit On

<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyIncome")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class FamilyIncome
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FamilyIncome object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="incomeAmount">Initial value of the IncomeAmount property.</param>
    '''<param name="incomeSourceID">Initial value of the IncomeSourceID property.</param>
    Public Shared Function CreateFamilyIncome(ByVal id As Integer, ByVal incomeAmount As Decimal, ByVal incomeSourceID As Integer) As FamilyIncome
        Dim familyIncome As FamilyIncome = New FamilyIncome()
        familyIncome.ID = id
        familyIncome.IncomeAmount = incomeAmount
        familyIncome.IncomeSourceID = incomeSourceID
        Return familyIncome
    End Function

    #End Region

    #Region "Primitive Properties"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomeAmount() As Decimal
        Get
            Return Me._IncomeAmount
        End Get
        Set
            Me.ReportPropertyChanging("IncomeAmount")
            Me._IncomeAmount = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomeAmount")
        End Set
    End Property
    Private _IncomeAmount As Decimal

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FamilyMemberName() As String
        Get
            Return Me._FamilyMemberName
        End Get
        Set
            Me.ReportPropertyChanging("FamilyMemberName")
            Me._FamilyMemberName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("FamilyMemberName")
        End Set
    End Property
    Private _FamilyMemberName As String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FamilyIncomeFeeHistoryID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._FamilyIncomeFeeHistoryID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyIncomeFeeHistoryID")
            Me._FamilyIncomeFeeHistoryID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FamilyIncomeFeeHistoryID")
        End Set
    End Property
    Private _FamilyIncomeFeeHistoryID As Global.System.Nullable(Of Integer)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomeSourceID() As Integer
        Get
            Return Me._IncomeSourceID
        End Get
        Set
            Me.ReportPropertyChanging("IncomeSourceID")
            Me._IncomeSourceID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomeSourceID")
        End Set
    End Property
    Private _IncomeSourceID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FamilyMemberID() As Global.System.Nullable(Of Byte)
        Get
            Return Me._FamilyMemberID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyMemberID")
            Me._FamilyMemberID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FamilyMemberID")
        End Set
    End Property
    Private _FamilyMemberID As Global.System.Nullable(Of Byte)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomeDescription() As String
        Get
            Return Me._IncomeDescription
        End Get
        Set
            Me.ReportPropertyChanging("IncomeDescription")
            Me._IncomeDescription = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("IncomeDescription")
        End Set
    End Property
    Private _IncomeDescription As String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomeCalculationMethod() As Global.System.Nullable(Of Byte)
        Get
            Return Me._IncomeCalculationMethod
        End Get
        Set
            Me.ReportPropertyChanging("IncomeCalculationMethod")
            Me._IncomeCalculationMethod = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomeCalculationMethod")
        End Set
    End Property
    Private _IncomeCalculationMethod As Global.System.Nullable(Of Byte)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomePayPeriod() As Global.System.Nullable(Of Byte)
        Get
            Return Me._IncomePayPeriod
        End Get
        Set
            Me.ReportPropertyChanging("IncomePayPeriod")
            Me._IncomePayPeriod = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomePayPeriod")
        End Set
    End Property
    Private _IncomePayPeriod As Global.System.Nullable(Of Byte)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomePayPeriodMultiplier() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._IncomePayPeriodMultiplier
        End Get
        Set
            Me.ReportPropertyChanging("IncomePayPeriodMultiplier")
            Me._IncomePayPeriodMultiplier = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomePayPeriodMultiplier")
        End Set
    End Property
    Private _IncomePayPeriodMultiplier As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CalcTotalAmount1() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CalcTotalAmount1
        End Get
        Set
            Me.ReportPropertyChanging("CalcTotalAmount1")
            Me._CalcTotalAmount1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("CalcTotalAmount1")
        End Set
    End Property
    Private _CalcTotalAmount1 As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CalcTotalAmount2() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CalcTotalAmount2
        End Get
        Set
            Me.ReportPropertyChanging("CalcTotalAmount2")
            Me._CalcTotalAmount2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("CalcTotalAmount2")
        End Set
    End Property
    Private _CalcTotalAmount2 As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CalcTotalAmount3() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CalcTotalAmount3
        End Get
        Set
            Me.ReportPropertyChanging("CalcTotalAmount3")
            Me._CalcTotalAmount3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("CalcTotalAmount3")
        End Set
    End Property
    Private _CalcTotalAmount3 As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CalcTotalAmount4() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CalcTotalAmount4
        End Get
        Set
            Me.ReportPropertyChanging("CalcTotalAmount4")
            Me._CalcTotalAmount4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("CalcTotalAmount4")
        End Set
    End Property
    Private _CalcTotalAmount4 As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CalcTotalAmount5() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CalcTotalAmount5
        End Get
        Set
            Me.ReportPropertyChanging("CalcTotalAmount5")
            Me._CalcTotalAmount5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("CalcTotalAmount5")
        End Set
    End Property
    Private _CalcTotalAmount5 As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomePayPeriod2() As Global.System.Nullable(Of Byte)
        Get
            Return Me._IncomePayPeriod2
        End Get
        Set
            Me.ReportPropertyChanging("IncomePayPeriod2")
            Me._IncomePayPeriod2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomePayPeriod2")
        End Set
    End Property
    Private _IncomePayPeriod2 As Global.System.Nullable(Of Byte)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomePayPeriodMultiplier2() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._IncomePayPeriodMultiplier2
        End Get
        Set
            Me.ReportPropertyChanging("IncomePayPeriodMultiplier2")
            Me._IncomePayPeriodMultiplier2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomePayPeriodMultiplier2")
        End Set
    End Property
    Private _IncomePayPeriodMultiplier2 As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomePayPeriod3() As Global.System.Nullable(Of Byte)
        Get
            Return Me._IncomePayPeriod3
        End Get
        Set
            Me.ReportPropertyChanging("IncomePayPeriod3")
            Me._IncomePayPeriod3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomePayPeriod3")
        End Set
    End Property
    Private _IncomePayPeriod3 As Global.System.Nullable(Of Byte)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomePayPeriodMultiplier3() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._IncomePayPeriodMultiplier3
        End Get
        Set
            Me.ReportPropertyChanging("IncomePayPeriodMultiplier3")
            Me._IncomePayPeriodMultiplier3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomePayPeriodMultiplier3")
        End Set
    End Property
    Private _IncomePayPeriodMultiplier3 As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomePayPeriod4() As Global.System.Nullable(Of Byte)
        Get
            Return Me._IncomePayPeriod4
        End Get
        Set
            Me.ReportPropertyChanging("IncomePayPeriod4")
            Me._IncomePayPeriod4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomePayPeriod4")
        End Set
    End Property
    Private _IncomePayPeriod4 As Global.System.Nullable(Of Byte)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomePayPeriodMultiplier4() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._IncomePayPeriodMultiplier4
        End Get
        Set
            Me.ReportPropertyChanging("IncomePayPeriodMultiplier4")
            Me._IncomePayPeriodMultiplier4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomePayPeriodMultiplier4")
        End Set
    End Property
    Private _IncomePayPeriodMultiplier4 As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomePayPeriod5() As Global.System.Nullable(Of Byte)
        Get
            Return Me._IncomePayPeriod5
        End Get
        Set
            Me.ReportPropertyChanging("IncomePayPeriod5")
            Me._IncomePayPeriod5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomePayPeriod5")
        End Set
    End Property
    Private _IncomePayPeriod5 As Global.System.Nullable(Of Byte)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomePayPeriodMultiplier5() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._IncomePayPeriodMultiplier5
        End Get
        Set
            Me.ReportPropertyChanging("IncomePayPeriodMultiplier5")
            Me._IncomePayPeriodMultiplier5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomePayPeriodMultiplier5")
        End Set
    End Property
    Private _IncomePayPeriodMultiplier5 As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomeDescription2() As String
        Get
            Return Me._IncomeDescription2
        End Get
        Set
            Me.ReportPropertyChanging("IncomeDescription2")
            Me._IncomeDescription2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("IncomeDescription2")
        End Set
    End Property
    Private _IncomeDescription2 As String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomeDescription3() As String
        Get
            Return Me._IncomeDescription3
        End Get
        Set
            Me.ReportPropertyChanging("IncomeDescription3")
            Me._IncomeDescription3 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("IncomeDescription3")
        End Set
    End Property
    Private _IncomeDescription3 As String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomeDescription4() As String
        Get
            Return Me._IncomeDescription4
        End Get
        Set
            Me.ReportPropertyChanging("IncomeDescription4")
            Me._IncomeDescription4 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("IncomeDescription4")
        End Set
    End Property
    Private _IncomeDescription4 As String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomeDescription5() As String
        Get
            Return Me._IncomeDescription5
        End Get
        Set
            Me.ReportPropertyChanging("IncomeDescription5")
            Me._IncomeDescription5 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("IncomeDescription5")
        End Set
    End Property
    Private _IncomeDescription5 As String

    #End Region

    #Region "Navigation Properties"

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyIncome_tblFamilyIncomeFeeHistory", "tblFamilyIncomeFeeHistory")>  _
    Public Property FamilyIncomeFeeHistory() As FamilyIncomeFeeHistory
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncomeFeeHistory)("CAREData.FK_tlnkFamilyIncome_tblFamilyIncomeFeeHistory", "tblFamilyIncomeFeeHistory").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncomeFeeHistory)("CAREData.FK_tlnkFamilyIncome_tblFamilyIncomeFeeHistory", "tblFamilyIncomeFeeHistory").Value = Value
        End Set
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FamilyIncomeFeeHistoryReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyIncomeFeeHistory)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncomeFeeHistory)("CAREData.FK_tlnkFamilyIncome_tblFamilyIncomeFeeHistory", "tblFamilyIncomeFeeHistory")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyIncomeFeeHistory)("CAREData.FK_tlnkFamilyIncome_tblFamilyIncomeFeeHistory", "tblFamilyIncomeFeeHistory", value)
            End If
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyIncome_tlkpFamilyMember", "tlkpFamilyMember")>  _
    Public Property FamilyMember() As FamilyMember
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyMember)("CAREData.FK_tlnkFamilyIncome_tlkpFamilyMember", "tlkpFamilyMember").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyMember)("CAREData.FK_tlnkFamilyIncome_tlkpFamilyMember", "tlkpFamilyMember").Value = Value
        End Set
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FamilyMemberReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyMember)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyMember)("CAREData.FK_tlnkFamilyIncome_tlkpFamilyMember", "tlkpFamilyMember")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyMember)("CAREData.FK_tlnkFamilyIncome_tlkpFamilyMember", "tlkpFamilyMember", value)
            End If
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyIncome_tlkpIncomeSource", "tlkpIncomeSource")>  _
    Public Property IncomeSource() As IncomeSource
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of IncomeSource)("CAREData.FK_tlnkFamilyIncome_tlkpIncomeSource", "tlkpIncomeSource").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of IncomeSource)("CAREData.FK_tlnkFamilyIncome_tlkpIncomeSource", "tlkpIncomeSource").Value = Value
        End Set
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomeSourceReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of IncomeSource)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of IncomeSource)("CAREData.FK_tlnkFamilyIncome_tlkpIncomeSource", "tlkpIncomeSource")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of IncomeSource)("CAREData.FK_tlnkFamilyIncome_tlkpIncomeSource", "tlkpIncomeSource", value)
            End If
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyIncomeCalculation_tlnkFamilyIncome", "FamilyIncomeCalculation")>  _
    Public Property tlnkFamilyIncomeCalculations() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FamilyIncomeCalculation)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyIncomeCalculation)("CAREData.FK_tlnkFamilyIncomeCalculation_tlnkFamilyIncome", "FamilyIncomeCalculation")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyIncomeCalculation)("CAREData.FK_tlnkFamilyIncomeCalculation_tlnkFamilyIncome", "FamilyIncomeCalculation", value)
            End If
        End Set
    End Property

    #End Region

End Class

<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyIncomeCalculation")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class FamilyIncomeCalculation
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FamilyIncomeCalculation object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyIncomeID">Initial value of the FamilyIncomeID property.</param>
    '''<param name="incomeCalculationMethod">Initial value of the IncomeCalculationMethod property.</param>
    Public Shared Function CreateFamilyIncomeCalculation(ByVal id As Integer, ByVal familyIncomeID As Integer, ByVal incomeCalculationMethod As Byte) As FamilyIncomeCalculation
        Dim familyIncomeCalculation As FamilyIncomeCalculation = New FamilyIncomeCalculation()
        familyIncomeCalculation.ID = id
        familyIncomeCalculation.FamilyIncomeID = familyIncomeID
        familyIncomeCalculation.IncomeCalculationMethod = incomeCalculationMethod
        Return familyIncomeCalculation
    End Function

    #End Region

    #Region "Primitive Properties"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FamilyIncomeID() As Integer
        Get
            Return Me._FamilyIncomeID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyIncomeID")
            Me._FamilyIncomeID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FamilyIncomeID")
        End Set
    End Property
    Private _FamilyIncomeID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IncomeCalculationMethod() As Byte
        Get
            Return Me._IncomeCalculationMethod
        End Get
        Set
            Me.ReportPropertyChanging("IncomeCalculationMethod")
            Me._IncomeCalculationMethod = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("IncomeCalculationMethod")
        End Set
    End Property
    Private _IncomeCalculationMethod As Byte

    #End Region

    #Region "Navigation Properties"

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyIncomeCalculationDetail_tlnkFamilyIncomeCalculation", "tlnkFamilyIncomeCalculationDetail")>  _
    Public Property FamilyIncomeCalculationDetails() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FamilyIncomeCalculationDetail)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyIncomeCalculationDetail)("CAREData.FK_tlnkFamilyIncomeCalculationDetail_tlnkFamilyIncomeCalculation", "tlnkFamilyIncomeCalculationDetail")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyIncomeCalculationDetail)("CAREData.FK_tlnkFamilyIncomeCalculationDetail_tlnkFamilyIncomeCalculation", "tlnkFamilyIncomeCalculationDetail", value)
            End If
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyIncomeCalculation_tlnkFamilyIncome", "FamilyIncome")>  _
    Public Property tlnkFamilyIncome() As FamilyIncome
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncome)("CAREData.FK_tlnkFamilyIncomeCalculation_tlnkFamilyIncome", "FamilyIncome").Value
        End Get
        Set
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncome)("CAREData.FK_tlnkFamilyIncomeCalculation_tlnkFamilyIncome", "FamilyIncome").Value = Value
        End Set
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property tlnkFamilyIncomeReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyIncome)
        Get
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncome)("CAREData.FK_tlnkFamilyIncomeCalculation_tlnkFamilyIncome", "FamilyIncome")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyIncome)("CAREData.FK_tlnkFamilyIncomeCalculation_tlnkFamilyIncome", "FamilyIncome", value)
            End If
        End Set
    End Property

    #End Region

End Class
