Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization



#Region "Contexts"

#End Region

#Region "Entities"

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportFamilyEligibility"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ImportFamilyEligibility
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ImportFamilyEligibility object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyUniqueID">Initial value of the FamilyUniqueID property.</param>
    '''<param name="eligibilityID">Initial value of the EligibilityID property.</param>
    Public Shared Function CreateImportFamilyEligibility(ByVal id As Global.System.Int32, ByVal familyUniqueID As Global.System.String, ByVal eligibilityID As Global.System.Byte) As ImportFamilyEligibility
        Dim importFamilyEligibility As ImportFamilyEligibility = New ImportFamilyEligibility
        importFamilyEligibility.ID = id
        importFamilyEligibility.FamilyUniqueID = familyUniqueID
        importFamilyEligibility.EligibilityID = eligibilityID
        Return importFamilyEligibility
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Global.System.Int32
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
    Private _ID As Global.System.Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyUniqueID() As Global.System.String
        Get
            Return Me._FamilyUniqueID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyUniqueID")
            Me._FamilyUniqueID = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("FamilyUniqueID")
        End Set
    End Property
    Private _FamilyUniqueID As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EligibilityID() As Global.System.Byte
        Get
            Return Me._EligibilityID
        End Get
        Set
            Me.ReportPropertyChanging("EligibilityID")
            Me._EligibilityID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EligibilityID")
        End Set
    End Property
    Private _EligibilityID As Global.System.Byte
    
    #End Region

End Class

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportFamilyEmployment"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ImportFamilyEmployment
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ImportFamilyEmployment object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyUniqueID">Initial value of the FamilyUniqueID property.</param>
    '''<param name="parentTypeID">Initial value of the ParentTypeID property.</param>
    '''<param name="companyName">Initial value of the CompanyName property.</param>
    Public Shared Function CreateImportFamilyEmployment(ByVal id As Global.System.Int32, ByVal familyUniqueID As Global.System.String, ByVal parentTypeID As Global.System.Boolean, ByVal companyName As Global.System.String) As ImportFamilyEmployment
        Dim importFamilyEmployment As ImportFamilyEmployment = New ImportFamilyEmployment
        importFamilyEmployment.ID = id
        importFamilyEmployment.FamilyUniqueID = familyUniqueID
        importFamilyEmployment.ParentTypeID = parentTypeID
        importFamilyEmployment.CompanyName = companyName
        Return importFamilyEmployment
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Global.System.Int32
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
    Private _ID As Global.System.Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyUniqueID() As Global.System.String
        Get
            Return Me._FamilyUniqueID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyUniqueID")
            Me._FamilyUniqueID = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("FamilyUniqueID")
        End Set
    End Property
    Private _FamilyUniqueID As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ParentTypeID() As Global.System.Boolean
        Get
            Return Me._ParentTypeID
        End Get
        Set
            Me.ReportPropertyChanging("ParentTypeID")
            Me._ParentTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ParentTypeID")
        End Set
    End Property
    Private _ParentTypeID As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CompanyName() As Global.System.String
        Get
            Return Me._CompanyName
        End Get
        Set
            Me.ReportPropertyChanging("CompanyName")
            Me._CompanyName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("CompanyName")
        End Set
    End Property
    Private _CompanyName As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IndustryTypeID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IndustryTypeID
        End Get
        Set
            Me.ReportPropertyChanging("IndustryTypeID")
            Me._IndustryTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IndustryTypeID")
        End Set
    End Property
    Private _IndustryTypeID As Global.System.Nullable(Of Global.System.Int32)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PhoneNumber() As Global.System.String
        Get
            Return Me._PhoneNumber
        End Get
        Set
            Me.ReportPropertyChanging("PhoneNumber")
            Me._PhoneNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PhoneNumber")
        End Set
    End Property
    Private _PhoneNumber As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Extension() As Global.System.String
        Get
            Return Me._Extension
        End Get
        Set
            Me.ReportPropertyChanging("Extension")
            Me._Extension = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Extension")
        End Set
    End Property
    Private _Extension As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CommTypeID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._CommTypeID
        End Get
        Set
            Me.ReportPropertyChanging("CommTypeID")
            Me._CommTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CommTypeID")
        End Set
    End Property
    Private _CommTypeID As Global.System.Nullable(Of Global.System.Int32)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Address1() As Global.System.String
        Get
            Return Me._Address1
        End Get
        Set
            Me.ReportPropertyChanging("Address1")
            Me._Address1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Address2() As Global.System.String
        Get
            Return Me._Address2
        End Get
        Set
            Me.ReportPropertyChanging("Address2")
            Me._Address2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property City() As Global.System.String
        Get
            Return Me._City
        End Get
        Set
            Me.ReportPropertyChanging("City")
            Me._City = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property State() As Global.System.String
        Get
            Return Me._State
        End Get
        Set
            Me.ReportPropertyChanging("State")
            Me._State = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ZipCode() As Global.System.String
        Get
            Return Me._ZipCode
        End Get
        Set
            Me.ReportPropertyChanging("ZipCode")
            Me._ZipCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Notes() As Global.System.String
        Get
            Return Me._Notes
        End Get
        Set
            Me.ReportPropertyChanging("Notes")
            Me._Notes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EffectiveDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Memo() As Global.System.String
        Get
            Return Me._Memo
        End Get
        Set
            Me.ReportPropertyChanging("Memo")
            Me._Memo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Memo")
        End Set
    End Property
    Private _Memo As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Sunday() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._Sunday
        End Get
        Set
            Me.ReportPropertyChanging("Sunday")
            Me._Sunday = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Sunday")
        End Set
    End Property
    Private _Sunday As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Monday() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._Monday
        End Get
        Set
            Me.ReportPropertyChanging("Monday")
            Me._Monday = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Monday")
        End Set
    End Property
    Private _Monday As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Tuesday() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._Tuesday
        End Get
        Set
            Me.ReportPropertyChanging("Tuesday")
            Me._Tuesday = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Tuesday")
        End Set
    End Property
    Private _Tuesday As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Wednesday() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._Wednesday
        End Get
        Set
            Me.ReportPropertyChanging("Wednesday")
            Me._Wednesday = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Wednesday")
        End Set
    End Property
    Private _Wednesday As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Thursday() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._Thursday
        End Get
        Set
            Me.ReportPropertyChanging("Thursday")
            Me._Thursday = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Thursday")
        End Set
    End Property
    Private _Thursday As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Friday() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._Friday
        End Get
        Set
            Me.ReportPropertyChanging("Friday")
            Me._Friday = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Friday")
        End Set
    End Property
    Private _Friday As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Saturday() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._Saturday
        End Get
        Set
            Me.ReportPropertyChanging("Saturday")
            Me._Saturday = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Saturday")
        End Set
    End Property
    Private _Saturday As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Variable() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._Variable
        End Get
        Set
            Me.ReportPropertyChanging("Variable")
            Me._Variable = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Variable")
        End Set
    End Property
    Private _Variable As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Starttime() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._Starttime
        End Get
        Set
            Me.ReportPropertyChanging("Starttime")
            Me._Starttime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Starttime")
        End Set
    End Property
    Private _Starttime As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Stoptime() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._Stoptime
        End Get
        Set
            Me.ReportPropertyChanging("Stoptime")
            Me._Stoptime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Stoptime")
        End Set
    End Property
    Private _Stoptime As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Hours() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._Hours
        End Get
        Set
            Me.ReportPropertyChanging("Hours")
            Me._Hours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As Global.System.Nullable(Of Global.System.Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WeeklyHours() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._WeeklyHours
        End Get
        Set
            Me.ReportPropertyChanging("WeeklyHours")
            Me._WeeklyHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyHours")
        End Set
    End Property
    Private _WeeklyHours As Global.System.Nullable(Of Global.System.Decimal)
    
    #End Region

End Class

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportFamilyIncome"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ImportFamilyIncome
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ImportFamilyIncome object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyUniqueID">Initial value of the FamilyUniqueID property.</param>
    Public Shared Function CreateImportFamilyIncome(ByVal id As Global.System.Int32, ByVal familyUniqueID As Global.System.String) As ImportFamilyIncome
        Dim importFamilyIncome As ImportFamilyIncome = New ImportFamilyIncome
        importFamilyIncome.ID = id
        importFamilyIncome.FamilyUniqueID = familyUniqueID
        Return importFamilyIncome
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Global.System.Int32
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
    Private _ID As Global.System.Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyUniqueID() As Global.System.String
        Get
            Return Me._FamilyUniqueID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyUniqueID")
            Me._FamilyUniqueID = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("FamilyUniqueID")
        End Set
    End Property
    Private _FamilyUniqueID As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Size() As Global.System.Nullable(Of Global.System.Byte)
        Get
            Return Me._Size
        End Get
        Set
            Me.ReportPropertyChanging("Size")
            Me._Size = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Size")
        End Set
    End Property
    Private _Size As Global.System.Nullable(Of Global.System.Byte)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EffectiveDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FamilyFeeEffectiveDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FamilyFeeEffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("FamilyFeeEffectiveDate")
            Me._FamilyFeeEffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyFeeEffectiveDate")
        End Set
    End Property
    Private _FamilyFeeEffectiveDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IncomeSourceID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IncomeSourceID
        End Get
        Set
            Me.ReportPropertyChanging("IncomeSourceID")
            Me._IncomeSourceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IncomeSourceID")
        End Set
    End Property
    Private _IncomeSourceID As Global.System.Nullable(Of Global.System.Int32)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IncomeAmount() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._IncomeAmount
        End Get
        Set
            Me.ReportPropertyChanging("IncomeAmount")
            Me._IncomeAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IncomeAmount")
        End Set
    End Property
    Private _IncomeAmount As Global.System.Nullable(Of Global.System.Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FamilyMemberID() As Global.System.Nullable(Of Global.System.Byte)
        Get
            Return Me._FamilyMemberID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyMemberID")
            Me._FamilyMemberID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyMemberID")
        End Set
    End Property
    Private _FamilyMemberID As Global.System.Nullable(Of Global.System.Byte)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FamilyMemberName() As Global.System.String
        Get
            Return Me._FamilyMemberName
        End Get
        Set
            Me.ReportPropertyChanging("FamilyMemberName")
            Me._FamilyMemberName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FamilyMemberName")
        End Set
    End Property
    Private _FamilyMemberName As Global.System.String
    
    #End Region

End Class

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportFamilyNeedStatus"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ImportFamilyNeedStatus
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new ImportFamilyNeedStatus object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyUniqueID">Initial value of the FamilyUniqueID property.</param>
    '''<param name="needStatusID">Initial value of the NeedStatusID property.</param>
    Public Shared Function CreateImportFamilyNeedStatus(ByVal id As Global.System.Int32, ByVal familyUniqueID As Global.System.String, ByVal needStatusID As Global.System.Int32) As ImportFamilyNeedStatus
        Dim importFamilyNeedStatus As ImportFamilyNeedStatus = New ImportFamilyNeedStatus
        importFamilyNeedStatus.ID = id
        importFamilyNeedStatus.FamilyUniqueID = familyUniqueID
        importFamilyNeedStatus.NeedStatusID = needStatusID
        Return importFamilyNeedStatus
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Global.System.Int32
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
    Private _ID As Global.System.Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyUniqueID() As Global.System.String
        Get
            Return Me._FamilyUniqueID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyUniqueID")
            Me._FamilyUniqueID = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("FamilyUniqueID")
        End Set
    End Property
    Private _FamilyUniqueID As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NeedStatusID() As Global.System.Int32
        Get
            Return Me._NeedStatusID
        End Get
        Set
            Me.ReportPropertyChanging("NeedStatusID")
            Me._NeedStatusID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NeedStatusID")
        End Set
    End Property
    Private _NeedStatusID As Global.System.Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FamilyMemberID() As Global.System.String
        Get
            Return Me._FamilyMemberID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyMemberID")
            Me._FamilyMemberID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FamilyMemberID")
        End Set
    End Property
    Private _FamilyMemberID As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Global.System.Nullable(Of Global.System.DateTime)
    
    #End Region

End Class

#End Region
