Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Agency"),  _
 DataContract(IsReference:=true)>  _
Public Class Agency
    Inherits EntityObject
    
    Public Shared Function CreateAgency(ByVal id As Integer, ByVal name As String) As Agency
        Dim newAgency As New Agency()
        newAgency.ID = id
        newAgency.Name = name
        Return newAgency
    End Function
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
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
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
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
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Address1() As String
        Get
            Return Me._Address1
        End Get
        Set
            Me.ReportPropertyChanging("Address1")
            Me._Address1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Address2() As String
        Get
            Return Me._Address2
        End Get
        Set
            Me.ReportPropertyChanging("Address2")
            Me._Address2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property City() As String
        Get
            Return Me._City
        End Get
        Set
            Me.ReportPropertyChanging("City")
            Me._City = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property State() As String
        Get
            Return Me._State
        End Get
        Set
            Me.ReportPropertyChanging("State")
            Me._State = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ZipCode() As String
        Get
            Return Me._ZipCode
        End Get
        Set
            Me.ReportPropertyChanging("ZipCode")
            Me._ZipCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Phone() As String
        Get
            Return Me._Phone
        End Get
        Set
            Me.ReportPropertyChanging("Phone")
            Me._Phone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Phone")
        End Set
    End Property
    Private _Phone As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Extension() As String
        Get
            Return Me._Extension
        End Get
        Set
            Me.ReportPropertyChanging("Extension")
            Me._Extension = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Extension")
        End Set
    End Property
    Private _Extension As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CountyName() As String
        Get
            Return Me._CountyName
        End Get
        Set
            Me.ReportPropertyChanging("CountyName")
            Me._CountyName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CountyName")
        End Set
    End Property
    Private _CountyName As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FIPSCode() As String
        Get
            Return Me._FIPSCode
        End Get
        Set
            Me.ReportPropertyChanging("FIPSCode")
            Me._FIPSCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FIPSCode")
        End Set
    End Property
    Private _FIPSCode As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Location() As String
        Get
            Return Me._Location
        End Get
        Set
            Me.ReportPropertyChanging("Location")
            Me._Location = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Location")
        End Set
    End Property
    Private _Location As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FaxNumber() As String
        Get
            Return Me._FaxNumber
        End Get
        Set
            Me.ReportPropertyChanging("FaxNumber")
            Me._FaxNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FaxNumber")
        End Set
    End Property
    Private _FaxNumber As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Website() As String
        Get
            Return Me._Website
        End Get
        Set
            Me.ReportPropertyChanging("Website")
            Me._Website = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Website")
        End Set
    End Property
    Private _Website As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LogoFile() As String
        Get
            Return Me._LogoFile
        End Get
        Set
            Me.ReportPropertyChanging("LogoFile")
            Me._LogoFile = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LogoFile")
        End Set
    End Property
    Private _LogoFile As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SignatureFile1() As String
        Get
            Return Me._SignatureFile1
        End Get
        Set
            Me.ReportPropertyChanging("SignatureFile1")
            Me._SignatureFile1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SignatureFile1")
        End Set
    End Property
    Private _SignatureFile1 As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SignatureFile2() As String
        Get
            Return Me._SignatureFile2
        End Get
        Set
            Me.ReportPropertyChanging("SignatureFile2")
            Me._SignatureFile2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SignatureFile2")
        End Set
    End Property
    Private _SignatureFile2 As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AgencyWLCode() As String
        Get
            Return Me._AgencyWLCode
        End Get
        Set
            Me.ReportPropertyChanging("AgencyWLCode")
            Me._AgencyWLCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AgencyWLCode")
        End Set
    End Property
    Private _AgencyWLCode As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FederalIDNumber() As String
        Get
            Return Me._FederalIDNumber
        End Get
        Set
            Me.ReportPropertyChanging("FederalIDNumber")
            Me._FederalIDNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FederalIDNumber")
        End Set
    End Property
    Private _FederalIDNumber As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EmployerAccountNumber() As String
        Get
            Return Me._EmployerAccountNumber
        End Get
        Set
            Me.ReportPropertyChanging("EmployerAccountNumber")
            Me._EmployerAccountNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("EmployerAccountNumber")
        End Set
    End Property
    Private _EmployerAccountNumber As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Contact() As String
        Get
            Return Me._Contact
        End Get
        Set
            Me.ReportPropertyChanging("Contact")
            Me._Contact = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Contact")
        End Set
    End Property
    Private _Contact As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NOAHeader() As String
        Get
            Return Me._NOAHeader
        End Get
        Set
            Me.ReportPropertyChanging("NOAHeader")
            Me._NOAHeader = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NOAHeader")
        End Set
    End Property
    Private _NOAHeader As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsContact() As String
        Get
            Return Me._AppealsContact
        End Get
        Set
            Me.ReportPropertyChanging("AppealsContact")
            Me._AppealsContact = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsContact")
        End Set
    End Property
    Private _AppealsContact As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsContactPhone() As String
        Get
            Return Me._AppealsContactPhone
        End Get
        Set
            Me.ReportPropertyChanging("AppealsContactPhone")
            Me._AppealsContactPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsContactPhone")
        End Set
    End Property
    Private _AppealsContactPhone As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsContactExtension() As String
        Get
            Return Me._AppealsContactExtension
        End Get
        Set
            Me.ReportPropertyChanging("AppealsContactExtension")
            Me._AppealsContactExtension = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsContactExtension")
        End Set
    End Property
    Private _AppealsContactExtension As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingAddress1() As String
        Get
            Return Me._HearingAddress1
        End Get
        Set
            Me.ReportPropertyChanging("HearingAddress1")
            Me._HearingAddress1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingAddress1")
        End Set
    End Property
    Private _HearingAddress1 As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingAddress2() As String
        Get
            Return Me._HearingAddress2
        End Get
        Set
            Me.ReportPropertyChanging("HearingAddress2")
            Me._HearingAddress2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingAddress2")
        End Set
    End Property
    Private _HearingAddress2 As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingCity() As String
        Get
            Return Me._HearingCity
        End Get
        Set
            Me.ReportPropertyChanging("HearingCity")
            Me._HearingCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingCity")
        End Set
    End Property
    Private _HearingCity As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingState() As String
        Get
            Return Me._HearingState
        End Get
        Set
            Me.ReportPropertyChanging("HearingState")
            Me._HearingState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingState")
        End Set
    End Property
    Private _HearingState As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingZipCode() As String
        Get
            Return Me._HearingZipCode
        End Get
        Set
            Me.ReportPropertyChanging("HearingZipCode")
            Me._HearingZipCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingZipCode")
        End Set
    End Property
    Private _HearingZipCode As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LocalLegalAidAddress1() As String
        Get
            Return Me._LocalLegalAidAddress1
        End Get
        Set
            Me.ReportPropertyChanging("LocalLegalAidAddress1")
            Me._LocalLegalAidAddress1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LocalLegalAidAddress1")
        End Set
    End Property
    Private _LocalLegalAidAddress1 As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LocalLegalAidAddress2() As String
        Get
            Return Me._LocalLegalAidAddress2
        End Get
        Set
            Me.ReportPropertyChanging("LocalLegalAidAddress2")
            Me._LocalLegalAidAddress2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LocalLegalAidAddress2")
        End Set
    End Property
    Private _LocalLegalAidAddress2 As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LocalLegalAidCity() As String
        Get
            Return Me._LocalLegalAidCity
        End Get
        Set
            Me.ReportPropertyChanging("LocalLegalAidCity")
            Me._LocalLegalAidCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LocalLegalAidCity")
        End Set
    End Property
    Private _LocalLegalAidCity As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LocalLegalAidState() As String
        Get
            Return Me._LocalLegalAidState
        End Get
        Set
            Me.ReportPropertyChanging("LocalLegalAidState")
            Me._LocalLegalAidState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LocalLegalAidState")
        End Set
    End Property
    Private _LocalLegalAidState As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LocalLegalAidZipCode() As String
        Get
            Return Me._LocalLegalAidZipCode
        End Get
        Set
            Me.ReportPropertyChanging("LocalLegalAidZipCode")
            Me._LocalLegalAidZipCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LocalLegalAidZipCode")
        End Set
    End Property
    Private _LocalLegalAidZipCode As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FIPSCountyID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._FIPSCountyID
        End Get
        Set
            Me.ReportPropertyChanging("FIPSCountyID")
            Me._FIPSCountyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FIPSCountyID")
        End Set
    End Property
    Private _FIPSCountyID As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LicContact1() As String
        Get
            Return Me._LicContact1
        End Get
        Set
            Me.ReportPropertyChanging("LicContact1")
            Me._LicContact1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LicContact1")
        End Set
    End Property
    Private _LicContact1 As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LicContact1Phone() As String
        Get
            Return Me._LicContact1Phone
        End Get
        Set
            Me.ReportPropertyChanging("LicContact1Phone")
            Me._LicContact1Phone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LicContact1Phone")
        End Set
    End Property
    Private _LicContact1Phone As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LicContact2() As String
        Get
            Return Me._LicContact2
        End Get
        Set
            Me.ReportPropertyChanging("LicContact2")
            Me._LicContact2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LicContact2")
        End Set
    End Property
    Private _LicContact2 As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LicContact2Phone() As String
        Get
            Return Me._LicContact2Phone
        End Get
        Set
            Me.ReportPropertyChanging("LicContact2Phone")
            Me._LicContact2Phone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LicContact2Phone")
        End Set
    End Property
    Private _LicContact2Phone As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property GAINCoordinator() As String
        Get
            Return Me._GAINCoordinator
        End Get
        Set
            Me.ReportPropertyChanging("GAINCoordinator")
            Me._GAINCoordinator = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("GAINCoordinator")
        End Set
    End Property
    Private _GAINCoordinator As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property GAINCoordinatorPhone() As String
        Get
            Return Me._GAINCoordinatorPhone
        End Get
        Set
            Me.ReportPropertyChanging("GAINCoordinatorPhone")
            Me._GAINCoordinatorPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("GAINCoordinatorPhone")
        End Set
    End Property
    Private _GAINCoordinatorPhone As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AgencyPolicy() As String
        Get
            Return Me._AgencyPolicy
        End Get
        Set
            Me.ReportPropertyChanging("AgencyPolicy")
            Me._AgencyPolicy = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AgencyPolicy")
        End Set
    End Property
    Private _AgencyPolicy As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DelFeePolicy() As String
        Get
            Return Me._DelFeePolicy
        End Get
        Set
            Me.ReportPropertyChanging("DelFeePolicy")
            Me._DelFeePolicy = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DelFeePolicy")
        End Set
    End Property
    Private _DelFeePolicy As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsEmail() As String
        Get
            Return Me._AppealsEmail
        End Get
        Set
            Me.ReportPropertyChanging("AppealsEmail")
            Me._AppealsEmail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsEmail")
        End Set
    End Property
    Private _AppealsEmail As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsFax() As String
        Get
            Return Me._AppealsFax
        End Get
        Set
            Me.ReportPropertyChanging("AppealsFax")
            Me._AppealsFax = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsFax")
        End Set
    End Property
    Private _AppealsFax As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AgencyFeesPolicy() As String
        Get
            Return Me._AgencyFeesPolicy
        End Get
        Set
            Me.ReportPropertyChanging("AgencyFeesPolicy")
            Me._AgencyFeesPolicy = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AgencyFeesPolicy")
        End Set
    End Property
    Private _AgencyFeesPolicy As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DelinqFeesPolicy() As String
        Get
            Return Me._DelinqFeesPolicy
        End Get
        Set
            Me.ReportPropertyChanging("DelinqFeesPolicy")
            Me._DelinqFeesPolicy = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DelinqFeesPolicy")
        End Set
    End Property
    Private _DelinqFeesPolicy As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AgencyFeesPolicySpanish() As String
        Get
            Return Me._AgencyFeesPolicySpanish
        End Get
        Set
            Me.ReportPropertyChanging("AgencyFeesPolicySpanish")
            Me._AgencyFeesPolicySpanish = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AgencyFeesPolicySpanish")
        End Set
    End Property
    Private _AgencyFeesPolicySpanish As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DelinqFeesPolicySpanish() As String
        Get
            Return Me._DelinqFeesPolicySpanish
        End Get
        Set
            Me.ReportPropertyChanging("DelinqFeesPolicySpanish")
            Me._DelinqFeesPolicySpanish = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DelinqFeesPolicySpanish")
        End Set
    End Property
    Private _DelinqFeesPolicySpanish As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepartmentPhone() As String
        Get
            Return Me._DepartmentPhone
        End Get
        Set
            Me.ReportPropertyChanging("DepartmentPhone")
            Me._DepartmentPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepartmentPhone")
        End Set
    End Property
    Private _DepartmentPhone As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepartmentExtension() As String
        Get
            Return Me._DepartmentExtension
        End Get
        Set
            Me.ReportPropertyChanging("DepartmentExtension")
            Me._DepartmentExtension = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepartmentExtension")
        End Set
    End Property
    Private _DepartmentExtension As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EmailAddress() As String
        Get
            Return Me._EmailAddress
        End Get
        Set
            Me.ReportPropertyChanging("EmailAddress")
            Me._EmailAddress = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("EmailAddress")
        End Set
    End Property
    Private _EmailAddress As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingAddress1_ZALDEMEX() As String
        Get
            Return Me._HearingAddress1_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("HearingAddress1_ZALDEMEX")
            Me._HearingAddress1_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingAddress1_ZALDEMEX")
        End Set
    End Property
    Private _HearingAddress1_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingAddress2_ZALDEMEX() As String
        Get
            Return Me._HearingAddress2_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("HearingAddress2_ZALDEMEX")
            Me._HearingAddress2_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingAddress2_ZALDEMEX")
        End Set
    End Property
    Private _HearingAddress2_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingCity_ZALDEMEX() As String
        Get
            Return Me._HearingCity_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("HearingCity_ZALDEMEX")
            Me._HearingCity_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingCity_ZALDEMEX")
        End Set
    End Property
    Private _HearingCity_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingState_ZALDEMEX() As String
        Get
            Return Me._HearingState_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("HearingState_ZALDEMEX")
            Me._HearingState_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingState_ZALDEMEX")
        End Set
    End Property
    Private _HearingState_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingZipCode_ZALDEMEX() As String
        Get
            Return Me._HearingZipCode_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("HearingZipCode_ZALDEMEX")
            Me._HearingZipCode_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingZipCode_ZALDEMEX")
        End Set
    End Property
    Private _HearingZipCode_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Phone_ZALDEMEX() As String
        Get
            Return Me._Phone_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("Phone_ZALDEMEX")
            Me._Phone_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Phone_ZALDEMEX")
        End Set
    End Property
    Private _Phone_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Extension_ZALDEMEX() As String
        Get
            Return Me._Extension_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("Extension_ZALDEMEX")
            Me._Extension_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Extension_ZALDEMEX")
        End Set
    End Property
    Private _Extension_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FaxNumber_ZALDEMEX() As String
        Get
            Return Me._FaxNumber_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("FaxNumber_ZALDEMEX")
            Me._FaxNumber_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FaxNumber_ZALDEMEX")
        End Set
    End Property
    Private _FaxNumber_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EmailAddress_ZALDEMEX() As String
        Get
            Return Me._EmailAddress_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("EmailAddress_ZALDEMEX")
            Me._EmailAddress_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("EmailAddress_ZALDEMEX")
        End Set
    End Property
    Private _EmailAddress_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FIPSCode_ZALDEMEX() As String
        Get
            Return Me._FIPSCode_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("FIPSCode_ZALDEMEX")
            Me._FIPSCode_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FIPSCode_ZALDEMEX")
        End Set
    End Property
    Private _FIPSCode_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Contact_ZALDEMEX() As String
        Get
            Return Me._Contact_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("Contact_ZALDEMEX")
            Me._Contact_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Contact_ZALDEMEX")
        End Set
    End Property
    Private _Contact_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Location_ZALDEMEX() As String
        Get
            Return Me._Location_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("Location_ZALDEMEX")
            Me._Location_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Location_ZALDEMEX")
        End Set
    End Property
    Private _Location_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Website_ZALDEMEX() As String
        Get
            Return Me._Website_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("Website_ZALDEMEX")
            Me._Website_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Website_ZALDEMEX")
        End Set
    End Property
    Private _Website_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsContact_ZALDEMEX() As String
        Get
            Return Me._AppealsContact_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("AppealsContact_ZALDEMEX")
            Me._AppealsContact_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsContact_ZALDEMEX")
        End Set
    End Property
    Private _AppealsContact_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsContactPhone_ZALDEMEX() As String
        Get
            Return Me._AppealsContactPhone_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("AppealsContactPhone_ZALDEMEX")
            Me._AppealsContactPhone_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsContactPhone_ZALDEMEX")
        End Set
    End Property
    Private _AppealsContactPhone_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsContactExtension_ZALDEMEX() As String
        Get
            Return Me._AppealsContactExtension_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("AppealsContactExtension_ZALDEMEX")
            Me._AppealsContactExtension_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsContactExtension_ZALDEMEX")
        End Set
    End Property
    Private _AppealsContactExtension_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsEmail_ZALDEMEX() As String
        Get
            Return Me._AppealsEmail_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("AppealsEmail_ZALDEMEX")
            Me._AppealsEmail_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsEmail_ZALDEMEX")
        End Set
    End Property
    Private _AppealsEmail_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsFax_ZALDEMEX() As String
        Get
            Return Me._AppealsFax_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("AppealsFax_ZALDEMEX")
            Me._AppealsFax_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsFax_ZALDEMEX")
        End Set
    End Property
    Private _AppealsFax_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property GAINCoordinator_ZALDEMEX() As String
        Get
            Return Me._GAINCoordinator_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("GAINCoordinator_ZALDEMEX")
            Me._GAINCoordinator_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("GAINCoordinator_ZALDEMEX")
        End Set
    End Property
    Private _GAINCoordinator_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property GAINCoordinatorPhone_ZALDEMEX() As String
        Get
            Return Me._GAINCoordinatorPhone_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("GAINCoordinatorPhone_ZALDEMEX")
            Me._GAINCoordinatorPhone_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("GAINCoordinatorPhone_ZALDEMEX")
        End Set
    End Property
    Private _GAINCoordinatorPhone_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepartmentPhone_ZALDEMEX() As String
        Get
            Return Me._DepartmentPhone_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("DepartmentPhone_ZALDEMEX")
            Me._DepartmentPhone_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepartmentPhone_ZALDEMEX")
        End Set
    End Property
    Private _DepartmentPhone_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DepartmentExtension_ZALDEMEX() As String
        Get
            Return Me._DepartmentExtension_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("DepartmentExtension_ZALDEMEX")
            Me._DepartmentExtension_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DepartmentExtension_ZALDEMEX")
        End Set
    End Property
    Private _DepartmentExtension_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingAddress1_DALLAFEN() As String
        Get
            Return Me._HearingAddress1_DALLAFEN
        End Get
        Set
            Me.ReportPropertyChanging("HearingAddress1_DALLAFEN")
            Me._HearingAddress1_DALLAFEN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingAddress1_DALLAFEN")
        End Set
    End Property
    Private _HearingAddress1_DALLAFEN As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingAddress2_DALLAFEN() As String
        Get
            Return Me._HearingAddress2_DALLAFEN
        End Get
        Set
            Me.ReportPropertyChanging("HearingAddress2_DALLAFEN")
            Me._HearingAddress2_DALLAFEN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingAddress2_DALLAFEN")
        End Set
    End Property
    Private _HearingAddress2_DALLAFEN As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingCity_DALLAFEN() As String
        Get
            Return Me._HearingCity_DALLAFEN
        End Get
        Set
            Me.ReportPropertyChanging("HearingCity_DALLAFEN")
            Me._HearingCity_DALLAFEN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingCity_DALLAFEN")
        End Set
    End Property
    Private _HearingCity_DALLAFEN As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingState_DALLAFEN() As String
        Get
            Return Me._HearingState_DALLAFEN
        End Get
        Set
            Me.ReportPropertyChanging("HearingState_DALLAFEN")
            Me._HearingState_DALLAFEN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingState_DALLAFEN")
        End Set
    End Property
    Private _HearingState_DALLAFEN As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingZipCode_DALLAFEN() As String
        Get
            Return Me._HearingZipCode_DALLAFEN
        End Get
        Set
            Me.ReportPropertyChanging("HearingZipCode_DALLAFEN")
            Me._HearingZipCode_DALLAFEN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingZipCode_DALLAFEN")
        End Set
    End Property
    Private _HearingZipCode_DALLAFEN As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Phone_DALLAFEN() As String
        Get
            Return Me._Phone_DALLAFEN
        End Get
        Set
            Me.ReportPropertyChanging("Phone_DALLAFEN")
            Me._Phone_DALLAFEN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Phone_DALLAFEN")
        End Set
    End Property
    Private _Phone_DALLAFEN As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Extension_DALLAFEN() As String
        Get
            Return Me._Extension_DALLAFEN
        End Get
        Set
            Me.ReportPropertyChanging("Extension_DALLAFEN")
            Me._Extension_DALLAFEN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Extension_DALLAFEN")
        End Set
    End Property
    Private _Extension_DALLAFEN As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FaxNumber_DALLAFEN() As String
        Get
            Return Me._FaxNumber_DALLAFEN
        End Get
        Set
            Me.ReportPropertyChanging("FaxNumber_DALLAFEN")
            Me._FaxNumber_DALLAFEN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FaxNumber_DALLAFEN")
        End Set
    End Property
    Private _FaxNumber_DALLAFEN As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EmailAddress_DALLAFEN() As String
        Get
            Return Me._EmailAddress_DALLAFEN
        End Get
        Set
            Me.ReportPropertyChanging("EmailAddress_DALLAFEN")
            Me._EmailAddress_DALLAFEN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("EmailAddress_DALLAFEN")
        End Set
    End Property
    Private _EmailAddress_DALLAFEN As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Website_DALLAFEN() As String
        Get
            Return Me._Website_DALLAFEN
        End Get
        Set
            Me.ReportPropertyChanging("Website_DALLAFEN")
            Me._Website_DALLAFEN = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Website_DALLAFEN")
        End Set
    End Property
    Private _Website_DALLAFEN As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StateDepartment() As String
        Get
            Return Me._StateDepartment
        End Get
        Set
            Me.ReportPropertyChanging("StateDepartment")
            Me._StateDepartment = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("StateDepartment")
        End Set
    End Property
    Private _StateDepartment As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StateDivision() As String
        Get
            Return Me._StateDivision
        End Get
        Set
            Me.ReportPropertyChanging("StateDivision")
            Me._StateDivision = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("StateDivision")
        End Set
    End Property
    Private _StateDivision As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StateDepartment_ZALDEMEX() As String
        Get
            Return Me._StateDepartment_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("StateDepartment_ZALDEMEX")
            Me._StateDepartment_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("StateDepartment_ZALDEMEX")
        End Set
    End Property
    Private _StateDepartment_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StateDivision_ZALDEMEX() As String
        Get
            Return Me._StateDivision_ZALDEMEX
        End Get
        Set
            Me.ReportPropertyChanging("StateDivision_ZALDEMEX")
            Me._StateDivision_ZALDEMEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("StateDivision_ZALDEMEX")
        End Set
    End Property
    Private _StateDivision_ZALDEMEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsContactPhone_ZENROVEX() As String
        Get
            Return Me._AppealsContactPhone_ZENROVEX
        End Get
        Set
            Me.ReportPropertyChanging("AppealsContactPhone_ZENROVEX")
            Me._AppealsContactPhone_ZENROVEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsContactPhone_ZENROVEX")
        End Set
    End Property
    Private _AppealsContactPhone_ZENROVEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsContactExtension_ZENROVEX() As String
        Get
            Return Me._AppealsContactExtension_ZENROVEX
        End Get
        Set
            Me.ReportPropertyChanging("AppealsContactExtension_ZENROVEX")
            Me._AppealsContactExtension_ZENROVEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsContactExtension_ZENROVEX")
        End Set
    End Property
    Private _AppealsContactExtension_ZENROVEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsEmail_ZENROVEX() As String
        Get
            Return Me._AppealsEmail_ZENROVEX
        End Get
        Set
            Me.ReportPropertyChanging("AppealsEmail_ZENROVEX")
            Me._AppealsEmail_ZENROVEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsEmail_ZENROVEX")
        End Set
    End Property
    Private _AppealsEmail_ZENROVEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsFax_ZENROVEX() As String
        Get
            Return Me._AppealsFax_ZENROVEX
        End Get
        Set
            Me.ReportPropertyChanging("AppealsFax_ZENROVEX")
            Me._AppealsFax_ZENROVEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsFax_ZENROVEX")
        End Set
    End Property
    Private _AppealsFax_ZENROVEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingAddress1_ZENROVEX() As String
        Get
            Return Me._HearingAddress1_ZENROVEX
        End Get
        Set
            Me.ReportPropertyChanging("HearingAddress1_ZENROVEX")
            Me._HearingAddress1_ZENROVEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingAddress1_ZENROVEX")
        End Set
    End Property
    Private _HearingAddress1_ZENROVEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingAddress2_ZENROVEX() As String
        Get
            Return Me._HearingAddress2_ZENROVEX
        End Get
        Set
            Me.ReportPropertyChanging("HearingAddress2_ZENROVEX")
            Me._HearingAddress2_ZENROVEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingAddress2_ZENROVEX")
        End Set
    End Property
    Private _HearingAddress2_ZENROVEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingCity_ZENROVEX() As String
        Get
            Return Me._HearingCity_ZENROVEX
        End Get
        Set
            Me.ReportPropertyChanging("HearingCity_ZENROVEX")
            Me._HearingCity_ZENROVEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingCity_ZENROVEX")
        End Set
    End Property
    Private _HearingCity_ZENROVEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingZipCode_ZENROVEX() As String
        Get
            Return Me._HearingZipCode_ZENROVEX
        End Get
        Set
            Me.ReportPropertyChanging("HearingZipCode_ZENROVEX")
            Me._HearingZipCode_ZENROVEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingZipCode_ZENROVEX")
        End Set
    End Property
    Private _HearingZipCode_ZENROVEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AppealsContact_ZENROVEX() As String
        Get
            Return Me._AppealsContact_ZENROVEX
        End Get
        Set
            Me.ReportPropertyChanging("AppealsContact_ZENROVEX")
            Me._AppealsContact_ZENROVEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AppealsContact_ZENROVEX")
        End Set
    End Property
    Private _AppealsContact_ZENROVEX As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AgencyHearingName() As String
        Get
            Return Me._AgencyHearingName
        End Get
        Set
            Me.ReportPropertyChanging("AgencyHearingName")
            Me._AgencyHearingName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AgencyHearingName")
        End Set
    End Property
    Private _AgencyHearingName As String
    
    ''' <summary>
    ''' Scalar Property
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HearingState_ZENROVEX() As String
        Get
            Return Me._HearingState_ZENROVEX
        End Get
        Set
            Me.ReportPropertyChanging("HearingState_ZENROVEX")
            Me._HearingState_ZENROVEX = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HearingState_ZENROVEX")
        End Set
    End Property
    Private _HearingState_ZENROVEX As String
    
    ''' <summary>
    ''' Navigation Property
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAgency_tsysFIPSCounty", "County")>  _
    Public Property County() As County
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of County)("CAREData.FK_tblAgency_tsysFIPSCounty", "County").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of County)("CAREData.FK_tblAgency_tsysFIPSCounty", "County").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CountyReference() As EntityReference(Of County)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of County)("CAREData.FK_tblAgency_tsysFIPSCounty", "County")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of County)("CAREData.FK_tblAgency_tsysFIPSCounty", "County", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Navigation Property
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSpecialist_tblAgency", "Specialist")>  _
    Public Property Specialists() As EntityCollection(Of Specialist)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Specialist)("CAREData.FK_tlkpSpecialist_tblAgency", "Specialist")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Specialist)("CAREData.FK_tlkpSpecialist_tblAgency", "Specialist", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Navigation Property
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAgencyImage_tblAgency", "tblAgencyImage")>  _
    Public Property tblAgencyImages() As EntityCollection(Of AgencyImage)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AgencyImage)("CAREData.FK_tblAgencyImage_tblAgency", "tblAgencyImage")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AgencyImage)("CAREData.FK_tblAgencyImage_tblAgency", "tblAgencyImage", value)
            End If
        End Set
    End Property
    
End Class
