Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


'''<summary>
'''There are no comments for tlkpFoodProgramEligibilityStatus in the schema.
'''</summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FoodProgramEligibilityStatus"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class FoodProgramEligibilityStatus
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new FoodProgramEligibilityStatus object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="code">Initial value of the Code property.</param>
    Public Shared Function CreateFoodProgramEligibilityStatus(ByVal id As Integer, ByVal name As String, ByVal code As String) As FoodProgramEligibilityStatus
        Dim newFoodProgramEligibilityStatus As FoodProgramEligibilityStatus = New FoodProgramEligibilityStatus
        newFoodProgramEligibilityStatus.ID = id
        newFoodProgramEligibilityStatus.Name = name
        newFoodProgramEligibilityStatus.Code = code
        Return newFoodProgramEligibilityStatus
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    '''There are no comments for Property Code in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    '''<summary>
    '''There are no comments for tlkpFoodProgramEligibility in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpFoodProgramEligibility_tlkpFoodProgramEligibilityStatus", "tlkpFoodProgramEligibility")>  _
    Public Property FoodProgramEligibilities() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FoodProgramEligibility)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FoodProgramEligibility)("CAREData.FK_tlkpFoodProgramEligibility_tlkpFoodProgramEligibilityStatus", "tlkpFoodProgramEligibility")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FoodProgramEligibility)("CAREData.FK_tlkpFoodProgramEligibility_tlkpFoodProgramEligibilityStatus", "tlkpFoodProgramEligibility", value)
            End If
        End Set
    End Property
    
End Class

<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FullTimeCutoff"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class FullTimeCutoff
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new FullTimeCutoff object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    '''<param name="rateTypeCode">Initial value of the RateTypeCode property.</param>
    '''<param name="providerPaymentCutoff">Initial value of the ProviderPaymentCutoff property.</param>
    '''<param name="familyFeeCutoff">Initial value of the FamilyFeeCutoff property.</param>
    Public Shared Function CreateFullTimeCutoff(ByVal id As Integer, ByVal effectiveDate As Date, ByVal rateTypeCode As String, ByVal providerPaymentCutoff As Decimal, ByVal familyFeeCutoff As Decimal) As FullTimeCutoff
        Dim newFullTimeCutoff As FullTimeCutoff = New FullTimeCutoff
        newFullTimeCutoff.ID = id
        newFullTimeCutoff.EffectiveDate = effectiveDate
        newFullTimeCutoff.RateTypeCode = rateTypeCode
        newFullTimeCutoff.ProviderPaymentCutoff = providerPaymentCutoff
        newFullTimeCutoff.FamilyFeeCutoff = familyFeeCutoff
        Return newFullTimeCutoff
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''The Effective date of the cutoffs.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property EffectiveDate() As Date
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date
    
    '''<summary>
    '''There are no comments for Property RateTypeCode in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property RateTypeCode() As String
        Get
            Return Me._RateTypeCode
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeCode")
            Me._RateTypeCode = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("RateTypeCode")
        End Set
    End Property
    Private _RateTypeCode As String
    
    '''<summary>
    '''The hours per week in order to be full time regarding provider payment.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property ProviderPaymentCutoff() As Decimal
        Get
            Return Me._ProviderPaymentCutoff
        End Get
        Set
            Me.ReportPropertyChanging("ProviderPaymentCutoff")
            Me._ProviderPaymentCutoff = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderPaymentCutoff")
        End Set
    End Property
    Private _ProviderPaymentCutoff As Decimal
    
    '''<summary>
    '''The hours per week in order to be full time regarding family fees.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property FamilyFeeCutoff() As Decimal
        Get
            Return Me._FamilyFeeCutoff
        End Get
        Set
            Me.ReportPropertyChanging("FamilyFeeCutoff")
            Me._FamilyFeeCutoff = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyFeeCutoff")
        End Set
    End Property
    Private _FamilyFeeCutoff As Decimal
    
End Class

'''<summary>
'''Full Time Cutoffs by Program
'''</summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FullTimeCutoffByProgram"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class FullTimeCutoffByProgram
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new FullTimeCutoffByProgram object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="programID">Initial value of the ProgramID property.</param>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    Public Shared Function CreateFullTimeCutoffByProgram(ByVal id As Integer, ByVal programID As Integer, ByVal effectiveDate As Date) As FullTimeCutoffByProgram
        Dim newFullTimeCutoffByProgram As FullTimeCutoffByProgram = New FullTimeCutoffByProgram
        newFullTimeCutoffByProgram.ID = id
        newFullTimeCutoffByProgram.ProgramID = programID
        newFullTimeCutoffByProgram.EffectiveDate = effectiveDate
        Return newFullTimeCutoffByProgram
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property ProgramID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property ProgramID() As Integer
        Get
            Return Me._ProgramID
        End Get
        Set
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Integer
    
    '''<summary>
    '''The Effective date of the cutoffs.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property EffectiveDate() As Date
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date
    
    '''<summary>
    '''There are no comments for Property FTCutoffTypeProviderPayment in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property FTCutoffTypeProviderPayment() As Global.System.Nullable(Of Byte)
        Get
            Return Me._FTCutoffTypeProviderPayment
        End Get
        Set
            Me.ReportPropertyChanging("FTCutoffTypeProviderPayment")
            Me._FTCutoffTypeProviderPayment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FTCutoffTypeProviderPayment")
        End Set
    End Property
    Private _FTCutoffTypeProviderPayment As Global.System.Nullable(Of Byte)
    
    '''<summary>
    '''There are no comments for Property HourlyDailyPTCutoffProviderPayment in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property HourlyDailyPTCutoffProviderPayment() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HourlyDailyPTCutoffProviderPayment
        End Get
        Set
            Me.ReportPropertyChanging("HourlyDailyPTCutoffProviderPayment")
            Me._HourlyDailyPTCutoffProviderPayment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HourlyDailyPTCutoffProviderPayment")
        End Set
    End Property
    Private _HourlyDailyPTCutoffProviderPayment As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property HourlyDailyFTCutoffProviderPayment in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property HourlyDailyFTCutoffProviderPayment() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HourlyDailyFTCutoffProviderPayment
        End Get
        Set
            Me.ReportPropertyChanging("HourlyDailyFTCutoffProviderPayment")
            Me._HourlyDailyFTCutoffProviderPayment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HourlyDailyFTCutoffProviderPayment")
        End Set
    End Property
    Private _HourlyDailyFTCutoffProviderPayment As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property WeeklyMonthlyPTCutoffProviderPayment in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property WeeklyMonthlyPTCutoffProviderPayment() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._WeeklyMonthlyPTCutoffProviderPayment
        End Get
        Set
            Me.ReportPropertyChanging("WeeklyMonthlyPTCutoffProviderPayment")
            Me._WeeklyMonthlyPTCutoffProviderPayment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyMonthlyPTCutoffProviderPayment")
        End Set
    End Property
    Private _WeeklyMonthlyPTCutoffProviderPayment As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property WeeklyMonthlyFTCutoffProviderPayment in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property WeeklyMonthlyFTCutoffProviderPayment() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._WeeklyMonthlyFTCutoffProviderPayment
        End Get
        Set
            Me.ReportPropertyChanging("WeeklyMonthlyFTCutoffProviderPayment")
            Me._WeeklyMonthlyFTCutoffProviderPayment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyMonthlyFTCutoffProviderPayment")
        End Set
    End Property
    Private _WeeklyMonthlyFTCutoffProviderPayment As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property FTCutoffTypeFamilyFee in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property FTCutoffTypeFamilyFee() As Global.System.Nullable(Of Byte)
        Get
            Return Me._FTCutoffTypeFamilyFee
        End Get
        Set
            Me.ReportPropertyChanging("FTCutoffTypeFamilyFee")
            Me._FTCutoffTypeFamilyFee = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FTCutoffTypeFamilyFee")
        End Set
    End Property
    Private _FTCutoffTypeFamilyFee As Global.System.Nullable(Of Byte)
    
    '''<summary>
    '''There are no comments for Property HourlyDailyPTCutoffFamilyFee in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property HourlyDailyPTCutoffFamilyFee() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HourlyDailyPTCutoffFamilyFee
        End Get
        Set
            Me.ReportPropertyChanging("HourlyDailyPTCutoffFamilyFee")
            Me._HourlyDailyPTCutoffFamilyFee = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HourlyDailyPTCutoffFamilyFee")
        End Set
    End Property
    Private _HourlyDailyPTCutoffFamilyFee As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property HourlyDailyFTCutoffFamilyFee in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property HourlyDailyFTCutoffFamilyFee() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._HourlyDailyFTCutoffFamilyFee
        End Get
        Set
            Me.ReportPropertyChanging("HourlyDailyFTCutoffFamilyFee")
            Me._HourlyDailyFTCutoffFamilyFee = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HourlyDailyFTCutoffFamilyFee")
        End Set
    End Property
    Private _HourlyDailyFTCutoffFamilyFee As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property WeeklyMonthlyPTCutoffFamilyFee in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property WeeklyMonthlyPTCutoffFamilyFee() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._WeeklyMonthlyPTCutoffFamilyFee
        End Get
        Set
            Me.ReportPropertyChanging("WeeklyMonthlyPTCutoffFamilyFee")
            Me._WeeklyMonthlyPTCutoffFamilyFee = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyMonthlyPTCutoffFamilyFee")
        End Set
    End Property
    Private _WeeklyMonthlyPTCutoffFamilyFee As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property WeeklyMonthlyFTCutoffFamilyFee in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property WeeklyMonthlyFTCutoffFamilyFee() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._WeeklyMonthlyFTCutoffFamilyFee
        End Get
        Set
            Me.ReportPropertyChanging("WeeklyMonthlyFTCutoffFamilyFee")
            Me._WeeklyMonthlyFTCutoffFamilyFee = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyMonthlyFTCutoffFamilyFee")
        End Set
    End Property
    Private _WeeklyMonthlyFTCutoffFamilyFee As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Program in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpFTCutoffProgram_tblProgram", "Program")>  _
    Public Property Program() As Program
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlkpFTCutoffProgram_tblProgram", "Program").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlkpFTCutoffProgram_tblProgram", "Program").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Program in the schema.
    '''</summary>
    <Browsable(false),  _
     DataMemberAttribute()>  _
    Public Property ProgramReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlkpFTCutoffProgram_tblProgram", "Program")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tlkpFTCutoffProgram_tblProgram", "Program", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''The gender of a child or parent 
'''</summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Gender"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class Gender
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new Gender object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateGender(ByVal id As Byte, ByVal name As String) As Gender
        Dim newGender As Gender = New Gender
        newGender.ID = id
        newGender.Name = name
        Return newGender
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property ID() As Byte
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    '''There are no comments for Property Code in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    '''<summary>
    '''There are no comments for tblFamily in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpGender_Primary", "tblFamily")>  _
    Public Property PrimaryFamilies() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpGender_Primary", "tblFamily")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpGender_Primary", "tblFamily", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for tblFamily1 in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpGender_Secondary", "tblFamily")>  _
    Public Property SecondaryFamilies() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpGender_Secondary", "tblFamily")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpGender_Secondary", "tblFamily", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for tblChild in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tlkpGender", "tblChild")>  _
    Public Property Children() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Child)("CAREData.FK_tblChild_tlkpGender", "tblChild")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Child)("CAREData.FK_tblChild_tlkpGender", "tblChild", value)
            End If
        End Set
    End Property
    
End Class

<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="GradeLevel"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class GradeLevel
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new GradeLevel object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateGradeLevel(ByVal id As Byte, ByVal name As String) As GradeLevel
        Dim newGradeLevel As GradeLevel = New GradeLevel
        newGradeLevel.ID = id
        newGradeLevel.Name = name
        Return newGradeLevel
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property ID() As Byte
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    '''There are no comments for Property Code in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    '''<summary>
    '''There are no comments for Property NumericID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property NumericID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._NumericID
        End Get
        Set
            Me.ReportPropertyChanging("NumericID")
            Me._NumericID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NumericID")
        End Set
    End Property
    Private _NumericID As Global.System.Nullable(Of Integer)
    
End Class

'''<summary>
'''There are no comments for tlkpGroup in the schema.
'''</summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Group"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class Group
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new Group object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="displayLicenseExpirationNotice">Initial value of the DisplayLicenseExpirationNotice property.</param>
    Public Shared Function CreateGroup(ByVal id As Integer, ByVal name As String, ByVal displayLicenseExpirationNotice As Boolean) As Group
        Dim newGroup As Group = New Group
        newGroup.ID = id
        newGroup.Name = name
        newGroup.DisplayLicenseExpirationNotice = displayLicenseExpirationNotice
        Return newGroup
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    '''There are no comments for Property DisplayLicenseExpirationNotice in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property DisplayLicenseExpirationNotice() As Boolean
        Get
            Return Me._DisplayLicenseExpirationNotice
        End Get
        Set
            Me.ReportPropertyChanging("DisplayLicenseExpirationNotice")
            Me._DisplayLicenseExpirationNotice = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DisplayLicenseExpirationNotice")
        End Set
    End Property
    Private _DisplayLicenseExpirationNotice As Boolean
    
    '''<summary>
    '''There are no comments for tlkpUser in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpUser_tlkpGroup", "tlkpUser")>  _
    Public Property Users() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of User)("CAREData.FK_tlkpUser_tlkpGroup", "tlkpUser")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of User)("CAREData.FK_tlkpUser_tlkpGroup", "tlkpUser", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for tlnkSecurity in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkSecurity_tlkpGroup", "tlnkSecurity")>  _
    Public Property SecurityRights() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of SecurityRight)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SecurityRight)("CAREData.FK_tlnkSecurity_tlkpGroup", "tlnkSecurity")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SecurityRight)("CAREData.FK_tlnkSecurity_tlkpGroup", "tlnkSecurity", value)
            End If
        End Set
    End Property
    
End Class
