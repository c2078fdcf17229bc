Option Strict On
Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<[Serializable](),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SearchProviderResult"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Partial Class SearchProviderResult
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.ComplexObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new SearchProviderResult object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="denied">Initial value of the Denied property.</param>
    Public Shared Function CreateSearchProviderResult(id As Integer, denied As Boolean) As SearchProviderResult
        Dim result As New SearchProviderResult()
        result.ID = id
        result.Denied = denied
        Return result
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set
            Me.OnIDChanging(value)
            Me.ReportPropertyChanging("ID")
            Me._ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ID")
            Me.OnIDChanged
        End Set
    End Property
    Private _ID As Integer
    Private Partial Sub OnIDChanging(value As Integer)
    End Sub
    Private Partial Sub OnIDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name As String
        Get
            Return Me._Name
        End Get
        Set
            Me.OnNameChanging(value)
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
            Me.OnNameChanged
        End Set
    End Property
    Private _Name As String
    Private Partial Sub OnNameChanging(value As String)
    End Sub
    Private Partial Sub OnNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PayeeName As String
        Get
            Return Me._PayeeName
        End Get
        Set
            Me.OnPayeeNameChanging(value)
            Me.ReportPropertyChanging("PayeeName")
            Me._PayeeName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PayeeName")
            Me.OnPayeeNameChanged
        End Set
    End Property
    Private _PayeeName As String
    Private Partial Sub OnPayeeNameChanging(value As String)
    End Sub
    Private Partial Sub OnPayeeNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APID As String
        Get
            Return Me._APID
        End Get
        Set
            Me.OnAPIDChanging(value)
            Me.ReportPropertyChanging("APID")
            Me._APID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("APID")
            Me.OnAPIDChanged
        End Set
    End Property
    Private _APID As String
    Private Partial Sub OnAPIDChanging(value As String)
    End Sub
    Private Partial Sub OnAPIDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TaxID As String
        Get
            Return Me._TaxID
        End Get
        Set
            Me.OnTaxIDChanging(value)
            Me.ReportPropertyChanging("TaxID")
            Me._TaxID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TaxID")
            Me.OnTaxIDChanged
        End Set
    End Property
    Private _TaxID As String
    Private Partial Sub OnTaxIDChanging(value As String)
    End Sub
    Private Partial Sub OnTaxIDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Address1 As String
        Get
            Return Me._Address1
        End Get
        Set
            Me.OnAddress1Changing(value)
            Me.ReportPropertyChanging("Address1")
            Me._Address1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address1")
            Me.OnAddress1Changed
        End Set
    End Property
    Private _Address1 As String
    Private Partial Sub OnAddress1Changing(value As String)
    End Sub
    Private Partial Sub OnAddress1Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Address2 As String
        Get
            Return Me._Address2
        End Get
        Set
            Me.OnAddress2Changing(value)
            Me.ReportPropertyChanging("Address2")
            Me._Address2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address2")
            Me.OnAddress2Changed
        End Set
    End Property
    Private _Address2 As String
    Private Partial Sub OnAddress2Changing(value As String)
    End Sub
    Private Partial Sub OnAddress2Changed()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property City As String
        Get
            Return Me._City
        End Get
        Set
            Me.OnCityChanging(value)
            Me.ReportPropertyChanging("City")
            Me._City = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("City")
            Me.OnCityChanged
        End Set
    End Property
    Private _City As String
    Private Partial Sub OnCityChanging(value As String)
    End Sub
    Private Partial Sub OnCityChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ZipCode As String
        Get
            Return Me._ZipCode
        End Get
        Set
            Me.OnZipCodeChanging(value)
            Me.ReportPropertyChanging("ZipCode")
            Me._ZipCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ZipCode")
            Me.OnZipCodeChanged
        End Set
    End Property
    Private _ZipCode As String
    Private Partial Sub OnZipCodeChanging(value As String)
    End Sub
    Private Partial Sub OnZipCodeChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Denied As Boolean
        Get
            Return Me._Denied
        End Get
        Set
            Me.OnDeniedChanging(value)
            Me.ReportPropertyChanging("Denied")
            Me._Denied = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Denied")
            Me.OnDeniedChanged
        End Set
    End Property
    Private _Denied As Boolean
    Private Partial Sub OnDeniedChanging(value As Boolean)
    End Sub
    Private Partial Sub OnDeniedChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LicenseNumberInfant As String
        Get
            Return Me._LicenseNumberInfant
        End Get
        Set
            Me.OnLicenseNumberInfantChanging(value)
            Me.ReportPropertyChanging("LicenseNumberInfant")
            Me._LicenseNumberInfant = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LicenseNumberInfant")
            Me.OnLicenseNumberInfantChanged
        End Set
    End Property
    Private _LicenseNumberInfant As String
    Private Partial Sub OnLicenseNumberInfantChanging(value As String)
    End Sub
    Private Partial Sub OnLicenseNumberInfantChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SpecialistFirstName As String
        Get
            Return Me._SpecialistFirstName
        End Get
        Set
            Me.OnSpecialistFirstNameChanging(value)
            Me.ReportPropertyChanging("SpecialistFirstName")
            Me._SpecialistFirstName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SpecialistFirstName")
            Me.OnSpecialistFirstNameChanged
        End Set
    End Property
    Private _SpecialistFirstName As String
    Private Partial Sub OnSpecialistFirstNameChanging(value As String)
    End Sub
    Private Partial Sub OnSpecialistFirstNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SpecialistLastName As String
        Get
            Return Me._SpecialistLastName
        End Get
        Set
            Me.OnSpecialistLastNameChanging(value)
            Me.ReportPropertyChanging("SpecialistLastName")
            Me._SpecialistLastName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SpecialistLastName")
            Me.OnSpecialistLastNameChanged
        End Set
    End Property
    Private _SpecialistLastName As String
    Private Partial Sub OnSpecialistLastNameChanging(value As String)
    End Sub
    Private Partial Sub OnSpecialistLastNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Type As String
        Get
            Return Me._Type
        End Get
        Set
            Me.OnTypeChanging(value)
            Me.ReportPropertyChanging("Type")
            Me._Type = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Type")
            Me.OnTypeChanged
        End Set
    End Property
    Private _Type As String
    Private Partial Sub OnTypeChanging(value As String)
    End Sub
    Private Partial Sub OnTypeChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LicenseNumberPreschool As String
        Get
            Return Me._LicenseNumberPreschool
        End Get
        Set
            Me.OnLicenseNumberPreschoolChanging(value)
            Me.ReportPropertyChanging("LicenseNumberPreschool")
            Me._LicenseNumberPreschool = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LicenseNumberPreschool")
            Me.OnLicenseNumberPreschoolChanged
        End Set
    End Property
    Private _LicenseNumberPreschool As String
    Private Partial Sub OnLicenseNumberPreschoolChanging(value As String)
    End Sub
    Private Partial Sub OnLicenseNumberPreschoolChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LicenseNumberSchool As String
        Get
            Return Me._LicenseNumberSchool
        End Get
        Set
            Me.OnLicenseNumberSchoolChanging(value)
            Me.ReportPropertyChanging("LicenseNumberSchool")
            Me._LicenseNumberSchool = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LicenseNumberSchool")
            Me.OnLicenseNumberSchoolChanged
        End Set
    End Property
    Private _LicenseNumberSchool As String
    Private Partial Sub OnLicenseNumberSchoolChanging(value As String)
    End Sub
    Private Partial Sub OnLicenseNumberSchoolChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LicenseNumberFCC As String
        Get
            Return Me._LicenseNumberFCC
        End Get
        Set
            Me.OnLicenseNumberFCCChanging(value)
            Me.ReportPropertyChanging("LicenseNumberFCC")
            Me._LicenseNumberFCC = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LicenseNumberFCC")
            Me.OnLicenseNumberFCCChanged
        End Set
    End Property
    Private _LicenseNumberFCC As String
    Private Partial Sub OnLicenseNumberFCCChanging(value As String)
    End Sub
    Private Partial Sub OnLicenseNumberFCCChanged()
    End Sub
    
    #End Region

End Class

<[Serializable](),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SearchProviderTrustLineResult"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Partial Class SearchProviderTrustLineResult
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.ComplexObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new SearchProviderTrustLineResult object.
    '''</summary>
    '''<param name="provider_ID">Initial value of the Provider_ID property.</param>
    Public Shared Function CreateSearchProviderTrustLineResult(provider_ID As Integer) As SearchProviderTrustLineResult
        Dim result As New SearchProviderTrustLineResult()
        result.Provider_ID = provider_ID
        Return result
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Provider_ID As Integer
        Get
            Return Me._Provider_ID
        End Get
        Set
            Me.OnProvider_IDChanging(value)
            Me.ReportPropertyChanging("Provider_ID")
            Me._Provider_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Provider_ID")
            Me.OnProvider_IDChanged
        End Set
    End Property
    Private _Provider_ID As Integer
    Private Partial Sub OnProvider_IDChanging(value As Integer)
    End Sub
    Private Partial Sub OnProvider_IDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Secondary_ID As String
        Get
            Return Me._Secondary_ID
        End Get
        Set
            Me.OnSecondary_IDChanging(value)
            Me.ReportPropertyChanging("Secondary_ID")
            Me._Secondary_ID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Secondary_ID")
            Me.OnSecondary_IDChanged
        End Set
    End Property
    Private _Secondary_ID As String
    Private Partial Sub OnSecondary_IDChanging(value As String)
    End Sub
    Private Partial Sub OnSecondary_IDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Provider_Name As String
        Get
            Return Me._Provider_Name
        End Get
        Set
            Me.OnProvider_NameChanging(value)
            Me.ReportPropertyChanging("Provider_Name")
            Me._Provider_Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Provider_Name")
            Me.OnProvider_NameChanged
        End Set
    End Property
    Private _Provider_Name As String
    Private Partial Sub OnProvider_NameChanging(value As String)
    End Sub
    Private Partial Sub OnProvider_NameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Case_Number As String
        Get
            Return Me._Case_Number
        End Get
        Set
            Me.OnCase_NumberChanging(value)
            Me.ReportPropertyChanging("Case_Number")
            Me._Case_Number = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Case_Number")
            Me.OnCase_NumberChanged
        End Set
    End Property
    Private _Case_Number As String
    Private Partial Sub OnCase_NumberChanging(value As String)
    End Sub
    Private Partial Sub OnCase_NumberChanged()
    End Sub
    
    #End Region

End Class

<[Serializable](),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SetupProgram_ProgramListItem"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Partial Class SetupProgram_ProgramListItem
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.ComplexObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new SetupProgram_ProgramListItem object.
    '''</summary>
    '''<param name="programID">Initial value of the ProgramID property.</param>
    '''<param name="useProviderRMR">Initial value of the UseProviderRMR property.</param>
    '''<param name="useProviderRMRDisplay">Initial value of the UseProviderRMRDisplay property.</param>
    '''<param name="inactive">Initial value of the Inactive property.</param>
    Public Shared Function CreateSetupProgram_ProgramListItem(programID As Integer, useProviderRMR As Boolean, useProviderRMRDisplay As String, inactive As String) As SetupProgram_ProgramListItem
        Dim result As New SetupProgram_ProgramListItem()
        result.ProgramID = programID
        result.UseProviderRMR = useProviderRMR
        result.UseProviderRMRDisplay = useProviderRMRDisplay
        result.Inactive = inactive
        Return result
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProgramID As Integer
        Get
            Return Me._ProgramID
        End Get
        Set
            Me.OnProgramIDChanging(value)
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
            Me.OnProgramIDChanged
        End Set
    End Property
    Private _ProgramID As Integer
    Private Partial Sub OnProgramIDChanging(value As Integer)
    End Sub
    Private Partial Sub OnProgramIDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProgramCode As String
        Get
            Return Me._ProgramCode
        End Get
        Set
            Me.OnProgramCodeChanging(value)
            Me.ReportPropertyChanging("ProgramCode")
            Me._ProgramCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProgramCode")
            Me.OnProgramCodeChanged
        End Set
    End Property
    Private _ProgramCode As String
    Private Partial Sub OnProgramCodeChanging(value As String)
    End Sub
    Private Partial Sub OnProgramCodeChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProgramName As String
        Get
            Return Me._ProgramName
        End Get
        Set
            Me.OnProgramNameChanging(value)
            Me.ReportPropertyChanging("ProgramName")
            Me._ProgramName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProgramName")
            Me.OnProgramNameChanged
        End Set
    End Property
    Private _ProgramName As String
    Private Partial Sub OnProgramNameChanging(value As String)
    End Sub
    Private Partial Sub OnProgramNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Department As String
        Get
            Return Me._Department
        End Get
        Set
            Me.OnDepartmentChanging(value)
            Me.ReportPropertyChanging("Department")
            Me._Department = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Department")
            Me.OnDepartmentChanged
        End Set
    End Property
    Private _Department As String
    Private Partial Sub OnDepartmentChanging(value As String)
    End Sub
    Private Partial Sub OnDepartmentChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CostCenter As String
        Get
            Return Me._CostCenter
        End Get
        Set
            Me.OnCostCenterChanging(value)
            Me.ReportPropertyChanging("CostCenter")
            Me._CostCenter = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CostCenter")
            Me.OnCostCenterChanged
        End Set
    End Property
    Private _CostCenter As String
    Private Partial Sub OnCostCenterChanging(value As String)
    End Sub
    Private Partial Sub OnCostCenterChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MaxAgeLimit As String
        Get
            Return Me._MaxAgeLimit
        End Get
        Set
            Me.OnMaxAgeLimitChanging(value)
            Me.ReportPropertyChanging("MaxAgeLimit")
            Me._MaxAgeLimit = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MaxAgeLimit")
            Me.OnMaxAgeLimitChanged
        End Set
    End Property
    Private _MaxAgeLimit As String
    Private Partial Sub OnMaxAgeLimitChanging(value As String)
    End Sub
    Private Partial Sub OnMaxAgeLimitChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TotalEncumb As String
        Get
            Return Me._TotalEncumb
        End Get
        Set
            Me.OnTotalEncumbChanging(value)
            Me.ReportPropertyChanging("TotalEncumb")
            Me._TotalEncumb = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TotalEncumb")
            Me.OnTotalEncumbChanged
        End Set
    End Property
    Private _TotalEncumb As String
    Private Partial Sub OnTotalEncumbChanging(value As String)
    End Sub
    Private Partial Sub OnTotalEncumbChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReimbursementRate As String
        Get
            Return Me._ReimbursementRate
        End Get
        Set
            Me.OnReimbursementRateChanging(value)
            Me.ReportPropertyChanging("ReimbursementRate")
            Me._ReimbursementRate = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReimbursementRate")
            Me.OnReimbursementRateChanged
        End Set
    End Property
    Private _ReimbursementRate As String
    Private Partial Sub OnReimbursementRateChanging(value As String)
    End Sub
    Private Partial Sub OnReimbursementRateChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SpecialistID As Global.System.Nullable(Of Integer)
        Get
            Return Me._SpecialistID
        End Get
        Set
            Me.OnSpecialistIDChanging(value)
            Me.ReportPropertyChanging("SpecialistID")
            Me._SpecialistID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialistID")
            Me.OnSpecialistIDChanged
        End Set
    End Property
    Private _SpecialistID As Global.System.Nullable(Of Integer)
    Private Partial Sub OnSpecialistIDChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Private Partial Sub OnSpecialistIDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SpecialistName As String
        Get
            Return Me._SpecialistName
        End Get
        Set
            Me.OnSpecialistNameChanging(value)
            Me.ReportPropertyChanging("SpecialistName")
            Me._SpecialistName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SpecialistName")
            Me.OnSpecialistNameChanged
        End Set
    End Property
    Private _SpecialistName As String
    Private Partial Sub OnSpecialistNameChanging(value As String)
    End Sub
    Private Partial Sub OnSpecialistNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FamilyFeeSchedule As Global.System.Nullable(Of Integer)
        Get
            Return Me._FamilyFeeSchedule
        End Get
        Set
            Me.OnFamilyFeeScheduleChanging(value)
            Me.ReportPropertyChanging("FamilyFeeSchedule")
            Me._FamilyFeeSchedule = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyFeeSchedule")
            Me.OnFamilyFeeScheduleChanged
        End Set
    End Property
    Private _FamilyFeeSchedule As Global.System.Nullable(Of Integer)
    Private Partial Sub OnFamilyFeeScheduleChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Private Partial Sub OnFamilyFeeScheduleChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FamilyFeeDescription As String
        Get
            Return Me._FamilyFeeDescription
        End Get
        Set
            Me.OnFamilyFeeDescriptionChanging(value)
            Me.ReportPropertyChanging("FamilyFeeDescription")
            Me._FamilyFeeDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FamilyFeeDescription")
            Me.OnFamilyFeeDescriptionChanged
        End Set
    End Property
    Private _FamilyFeeDescription As String
    Private Partial Sub OnFamilyFeeDescriptionChanging(value As String)
    End Sub
    Private Partial Sub OnFamilyFeeDescriptionChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property UseProviderRMR As Boolean
        Get
            Return Me._UseProviderRMR
        End Get
        Set
            Me.OnUseProviderRMRChanging(value)
            Me.ReportPropertyChanging("UseProviderRMR")
            Me._UseProviderRMR = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UseProviderRMR")
            Me.OnUseProviderRMRChanged
        End Set
    End Property
    Private _UseProviderRMR As Boolean
    Private Partial Sub OnUseProviderRMRChanging(value As Boolean)
    End Sub
    Private Partial Sub OnUseProviderRMRChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property UseProviderRMRDisplay As String
        Get
            Return Me._UseProviderRMRDisplay
        End Get
        Set
            Me.OnUseProviderRMRDisplayChanging(value)
            Me.ReportPropertyChanging("UseProviderRMRDisplay")
            Me._UseProviderRMRDisplay = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("UseProviderRMRDisplay")
            Me.OnUseProviderRMRDisplayChanged
        End Set
    End Property
    Private _UseProviderRMRDisplay As String
    Private Partial Sub OnUseProviderRMRDisplayChanging(value As String)
    End Sub
    Private Partial Sub OnUseProviderRMRDisplayChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RMRDescriptionID As Global.System.Nullable(Of Integer)
        Get
            Return Me._RMRDescriptionID
        End Get
        Set
            Me.OnRMRDescriptionIDChanging(value)
            Me.ReportPropertyChanging("RMRDescriptionID")
            Me._RMRDescriptionID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RMRDescriptionID")
            Me.OnRMRDescriptionIDChanged
        End Set
    End Property
    Private _RMRDescriptionID As Global.System.Nullable(Of Integer)
    Private Partial Sub OnRMRDescriptionIDChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Private Partial Sub OnRMRDescriptionIDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RMRDescription As String
        Get
            Return Me._RMRDescription
        End Get
        Set
            Me.OnRMRDescriptionChanging(value)
            Me.ReportPropertyChanging("RMRDescription")
            Me._RMRDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RMRDescription")
            Me.OnRMRDescriptionChanged
        End Set
    End Property
    Private _RMRDescription As String
    Private Partial Sub OnRMRDescriptionChanging(value As String)
    End Sub
    Private Partial Sub OnRMRDescriptionChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Inactive As String
        Get
            Return Me._Inactive
        End Get
        Set
            Me.OnInactiveChanging(value)
            Me.ReportPropertyChanging("Inactive")
            Me._Inactive = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Inactive")
            Me.OnInactiveChanged
        End Set
    End Property
    Private _Inactive As String
    Private Partial Sub OnInactiveChanging(value As String)
    End Sub
    Private Partial Sub OnInactiveChanged()
    End Sub
    
    #End Region

End Class

<[Serializable](),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SetupRankEffectiveDate_Item"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Partial Class SetupRankEffectiveDate_Item
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.ComplexObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new SetupRankEffectiveDate_Item object.
    '''</summary>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    Public Shared Function CreateSetupRankEffectiveDate_Item(effectiveDate As Date) As SetupRankEffectiveDate_Item
        Dim result As New SetupRankEffectiveDate_Item()
        result.EffectiveDate = effectiveDate
        Return result
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EffectiveDate As Date
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.OnEffectiveDateChanging(value)
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
            Me.OnEffectiveDateChanged
        End Set
    End Property
    Private _EffectiveDate As Date
    Private Partial Sub OnEffectiveDateChanging(value As Date)
    End Sub
    Private Partial Sub OnEffectiveDateChanged()
    End Sub
    
    #End Region

End Class

<[Serializable](),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SetupSpecialist_SpecialistListItem"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Partial Class SetupSpecialist_SpecialistListItem
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.ComplexObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new SetupSpecialist_SpecialistListItem object.
    '''</summary>
    '''<param name="specialistID">Initial value of the SpecialistID property.</param>
    '''<param name="firstName">Initial value of the FirstName property.</param>
    '''<param name="active">Initial value of the Active property.</param>
    Public Shared Function CreateSetupSpecialist_SpecialistListItem(specialistID As Integer, firstName As String, active As String) As SetupSpecialist_SpecialistListItem
        Dim result As New SetupSpecialist_SpecialistListItem()
        result.SpecialistID = specialistID
        result.FirstName = firstName
        result.Active = active
        Return result
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SpecialistID As Integer
        Get
            Return Me._SpecialistID
        End Get
        Set
            Me.OnSpecialistIDChanging(value)
            Me.ReportPropertyChanging("SpecialistID")
            Me._SpecialistID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialistID")
            Me.OnSpecialistIDChanged
        End Set
    End Property
    Private _SpecialistID As Integer
    Private Partial Sub OnSpecialistIDChanging(value As Integer)
    End Sub
    Private Partial Sub OnSpecialistIDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AgencyID As Global.System.Nullable(Of Integer)
        Get
            Return Me._AgencyID
        End Get
        Set
            Me.OnAgencyIDChanging(value)
            Me.ReportPropertyChanging("AgencyID")
            Me._AgencyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AgencyID")
            Me.OnAgencyIDChanged
        End Set
    End Property
    Private _AgencyID As Global.System.Nullable(Of Integer)
    Private Partial Sub OnAgencyIDChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Private Partial Sub OnAgencyIDChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FirstName As String
        Get
            Return Me._FirstName
        End Get
        Set
            Me.OnFirstNameChanging(value)
            Me.ReportPropertyChanging("FirstName")
            Me._FirstName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("FirstName")
            Me.OnFirstNameChanged
        End Set
    End Property
    Private _FirstName As String
    Private Partial Sub OnFirstNameChanging(value As String)
    End Sub
    Private Partial Sub OnFirstNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastName As String
        Get
            Return Me._LastName
        End Get
        Set
            Me.OnLastNameChanging(value)
            Me.ReportPropertyChanging("LastName")
            Me._LastName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LastName")
            Me.OnLastNameChanged
        End Set
    End Property
    Private _LastName As String
    Private Partial Sub OnLastNameChanging(value As String)
    End Sub
    Private Partial Sub OnLastNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AgencyName As String
        Get
            Return Me._AgencyName
        End Get
        Set
            Me.OnAgencyNameChanging(value)
            Me.ReportPropertyChanging("AgencyName")
            Me._AgencyName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AgencyName")
            Me.OnAgencyNameChanged
        End Set
    End Property
    Private _AgencyName As String
    Private Partial Sub OnAgencyNameChanging(value As String)
    End Sub
    Private Partial Sub OnAgencyNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Title As String
        Get
            Return Me._Title
        End Get
        Set
            Me.OnTitleChanging(value)
            Me.ReportPropertyChanging("Title")
            Me._Title = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Title")
            Me.OnTitleChanged
        End Set
    End Property
    Private _Title As String
    Private Partial Sub OnTitleChanging(value As String)
    End Sub
    Private Partial Sub OnTitleChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Email As String
        Get
            Return Me._Email
        End Get
        Set
            Me.OnEmailChanging(value)
            Me.ReportPropertyChanging("Email")
            Me._Email = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Email")
            Me.OnEmailChanged
        End Set
    End Property
    Private _Email As String
    Private Partial Sub OnEmailChanging(value As String)
    End Sub
    Private Partial Sub OnEmailChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Phone As String
        Get
            Return Me._Phone
        End Get
        Set
            Me.OnPhoneChanging(value)
            Me.ReportPropertyChanging("Phone")
            Me._Phone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Phone")
            Me.OnPhoneChanged
        End Set
    End Property
    Private _Phone As String
    Private Partial Sub OnPhoneChanging(value As String)
    End Sub
    Private Partial Sub OnPhoneChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Extension As String
        Get
            Return Me._Extension
        End Get
        Set
            Me.OnExtensionChanging(value)
            Me.ReportPropertyChanging("Extension")
            Me._Extension = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Extension")
            Me.OnExtensionChanged
        End Set
    End Property
    Private _Extension As String
    Private Partial Sub OnExtensionChanging(value As String)
    End Sub
    Private Partial Sub OnExtensionChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WorkerNumber As String
        Get
            Return Me._WorkerNumber
        End Get
        Set
            Me.OnWorkerNumberChanging(value)
            Me.ReportPropertyChanging("WorkerNumber")
            Me._WorkerNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("WorkerNumber")
            Me.OnWorkerNumberChanged
        End Set
    End Property
    Private _WorkerNumber As String
    Private Partial Sub OnWorkerNumberChanging(value As String)
    End Sub
    Private Partial Sub OnWorkerNumberChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Active As String
        Get
            Return Me._Active
        End Get
        Set
            Me.OnActiveChanging(value)
            Me.ReportPropertyChanging("Active")
            Me._Active = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Active")
            Me.OnActiveChanged
        End Set
    End Property
    Private _Active As String
    Private Partial Sub OnActiveChanging(value As String)
    End Sub
    Private Partial Sub OnActiveChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SupervisorFirstName As String
        Get
            Return Me._SupervisorFirstName
        End Get
        Set
            Me.OnSupervisorFirstNameChanging(value)
            Me.ReportPropertyChanging("SupervisorFirstName")
            Me._SupervisorFirstName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SupervisorFirstName")
            Me.OnSupervisorFirstNameChanged
        End Set
    End Property
    Private _SupervisorFirstName As String
    Private Partial Sub OnSupervisorFirstNameChanging(value As String)
    End Sub
    Private Partial Sub OnSupervisorFirstNameChanged()
    End Sub
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SupervisorLastName As String
        Get
            Return Me._SupervisorLastName
        End Get
        Set
            Me.OnSupervisorLastNameChanging(value)
            Me.ReportPropertyChanging("SupervisorLastName")
            Me._SupervisorLastName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SupervisorLastName")
            Me.OnSupervisorLastNameChanged
        End Set
    End Property
    Private _SupervisorLastName As String
    Private Partial Sub OnSupervisorLastNameChanging(value As String)
    End Sub
    Private Partial Sub OnSupervisorLastNameChanged()
    End Sub
    
    #End Region

End Class
