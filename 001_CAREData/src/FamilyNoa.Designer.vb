Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' There are no comments for FamilyNOA_DALLAFEN_ELRATIA_ST113 in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_ELRATIA_ST113"),
 Serializable(),
 DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_ELRATIA_ST113
    Inherits EntityObject

    '''<summary>
    ''' Create a new FamilyNOA_DALLAFEN_ELRATIA_ST113 object.
    '''</summary>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="welfareToWorkSanctioned">Initial value of the WelfareToWorkSanctioned property.</param>
    '''<param name="welfareToWorkNonCompliance">Initial value of the WelfareToWorkNonCompliance property.</param>
    '''<param name="calWORKsEnded">Initial value of the CalWORKsEnded property.</param>
    '''<param name="moved">Initial value of the Moved property.</param>
    '''<param name="stopPayment">Initial value of the StopPayment property.</param>
    '''<param name="overAgeLimit">Initial value of the OverAgeLimit property.</param>
    '''<param name="requestAnotherAgency">Initial value of the RequestAnotherAgency property.</param>
    '''<param name="noInformation">Initial value of the NoInformation property.</param>
    '''<param name="other">Initial value of the Other property.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_ELRATIA_ST113(ByVal familyNOAID As Integer, ByVal welfareToWorkSanctioned As Boolean, ByVal welfareToWorkNonCompliance As Boolean, ByVal calWORKsEnded As Boolean, ByVal moved As Boolean, ByVal stopPayment As Boolean, ByVal overAgeLimit As Boolean, ByVal requestAnotherAgency As Boolean, ByVal noInformation As Boolean, ByVal other As Boolean) As FamilyNOA_DALLAFEN_ELRATIA_ST113
        Dim FamilyNOA_DALLAFEN_ELRATIA_ST113 As New FamilyNOA_DALLAFEN_ELRATIA_ST113()
        FamilyNOA_DALLAFEN_ELRATIA_ST113.FamilyNOAID = familyNOAID
        FamilyNOA_DALLAFEN_ELRATIA_ST113.WelfareToWorkSanctioned = welfareToWorkSanctioned
        FamilyNOA_DALLAFEN_ELRATIA_ST113.WelfareToWorkNonCompliance = welfareToWorkNonCompliance
        FamilyNOA_DALLAFEN_ELRATIA_ST113.CalWORKsEnded = calWORKsEnded
        FamilyNOA_DALLAFEN_ELRATIA_ST113.Moved = moved
        FamilyNOA_DALLAFEN_ELRATIA_ST113.StopPayment = stopPayment
        FamilyNOA_DALLAFEN_ELRATIA_ST113.OverAgeLimit = overAgeLimit
        FamilyNOA_DALLAFEN_ELRATIA_ST113.RequestAnotherAgency = requestAnotherAgency
        FamilyNOA_DALLAFEN_ELRATIA_ST113.NoInformation = noInformation
        FamilyNOA_DALLAFEN_ELRATIA_ST113.Other = other
        Return FamilyNOA_DALLAFEN_ELRATIA_ST113
    End Function

    '''<summary>
    ''' There are no comments for Property FamilyNOAID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     DataMemberAttribute()>
    Public Property FamilyNOAID() As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            If (Me._FamilyNOAID <> value) Then
                Me.ReportPropertyChanging("FamilyNOAID")
                Me._FamilyNOAID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    '''<summary>
    ''' There are no comments for Property EffectiveDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property EffectiveDate() As Nullable(Of Date)
        Get
            Return Me._EffectiveDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property WelfareToWorkSanctioned in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property WelfareToWorkSanctioned() As Boolean
        Get
            Return Me._WelfareToWorkSanctioned
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("WelfareToWorkSanctioned")
            Me._WelfareToWorkSanctioned = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WelfareToWorkSanctioned")
        End Set
    End Property
    Private _WelfareToWorkSanctioned As Boolean

    '''<summary>
    ''' There are no comments for Property WelfareToWorkNonCompliance in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property WelfareToWorkNonCompliance() As Boolean
        Get
            Return Me._WelfareToWorkNonCompliance
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("WelfareToWorkNonCompliance")
            Me._WelfareToWorkNonCompliance = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WelfareToWorkNonCompliance")
        End Set
    End Property
    Private _WelfareToWorkNonCompliance As Boolean

    '''<summary>
    ''' There are no comments for Property CalWORKsEnded in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property CalWORKsEnded() As Boolean
        Get
            Return Me._CalWORKsEnded
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("CalWORKsEnded")
            Me._CalWORKsEnded = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CalWORKsEnded")
        End Set
    End Property
    Private _CalWORKsEnded As Boolean

    '''<summary>
    ''' There are no comments for Property Moved in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property Moved() As Boolean
        Get
            Return Me._Moved
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("Moved")
            Me._Moved = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Moved")
        End Set
    End Property
    Private _Moved As Boolean

    '''<summary>
    ''' There are no comments for Property County in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property County() As String
        Get
            Return Me._County
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("County")
            Me._County = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("County")
        End Set
    End Property
    Private _County As String

    '''<summary>
    ''' There are no comments for Property StopPayment in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property StopPayment() As Boolean
        Get
            Return Me._StopPayment
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("StopPayment")
            Me._StopPayment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopPayment")
        End Set
    End Property
    Private _StopPayment As Boolean

    '''<summary>
    ''' There are no comments for Property OverAgeLimit in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property OverAgeLimit() As Boolean
        Get
            Return Me._OverAgeLimit
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("OverAgeLimit")
            Me._OverAgeLimit = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OverAgeLimit")
        End Set
    End Property
    Private _OverAgeLimit As Boolean

    '''<summary>
    ''' There are no comments for Property OverAgeLimitChildName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property OverAgeLimitChildName() As String
        Get
            Return Me._OverAgeLimitChildName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("OverAgeLimitChildName")
            Me._OverAgeLimitChildName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OverAgeLimitChildName")
        End Set
    End Property
    Private _OverAgeLimitChildName As String

    '''<summary>
    ''' There are no comments for Property OverAgeLimitChildAge in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property OverAgeLimitChildAge() As Nullable(Of Decimal)
        Get
            Return Me._OverAgeLimitChildAge
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("OverAgeLimitChildAge")
            Me._OverAgeLimitChildAge = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OverAgeLimitChildAge")
        End Set
    End Property
    Private _OverAgeLimitChildAge As Nullable(Of Decimal)

    '''<summary>
    ''' There are no comments for Property RequestAnotherAgency in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property RequestAnotherAgency() As Boolean
        Get
            Return Me._RequestAnotherAgency
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("RequestAnotherAgency")
            Me._RequestAnotherAgency = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RequestAnotherAgency")
        End Set
    End Property
    Private _RequestAnotherAgency As Boolean

    '''<summary>
    ''' There are no comments for Property ForwardedDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property ForwardedDate() As Nullable(Of Date)
        Get
            Return Me._ForwardedDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("ForwardedDate")
            Me._ForwardedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ForwardedDate")
        End Set
    End Property
    Private _ForwardedDate As Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property ForwardedAgency in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property ForwardedAgency() As String
        Get
            Return Me._ForwardedAgency
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ForwardedAgency")
            Me._ForwardedAgency = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ForwardedAgency")
        End Set
    End Property
    Private _ForwardedAgency As String

    '''<summary>
    ''' There are no comments for Property AgencyPhoneNumber in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property AgencyPhoneNumber() As String
        Get
            Return Me._AgencyPhoneNumber
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("AgencyPhoneNumber")
            Me._AgencyPhoneNumber = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AgencyPhoneNumber")
        End Set
    End Property
    Private _AgencyPhoneNumber As String

    '''<summary>
    ''' There are no comments for Property NoInformation in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property NoInformation() As Boolean
        Get
            Return Me._NoInformation
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("NoInformation")
            Me._NoInformation = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NoInformation")
        End Set
    End Property
    Private _NoInformation As Boolean

    '''<summary>
    ''' There are no comments for Property NoInformationDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property NoInformationDescription() As String
        Get
            Return Me._NoInformationDescription
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NoInformationDescription")
            Me._NoInformationDescription = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NoInformationDescription")
        End Set
    End Property
    Private _NoInformationDescription As String

    '''<summary>
    ''' There are no comments for Property Other in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property Other() As Boolean
        Get
            Return Me._Other
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("Other")
            Me._Other = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Boolean

    '''<summary>
    ''' There are no comments for Property OtherDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property OtherDescription() As String
        Get
            Return Me._OtherDescription
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("OtherDescription")
            Me._OtherDescription = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    Private _OtherDescription As String

    <XmlIgnore(),
     SoapIgnore(),
     DataMemberAttribute(),
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST113_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property FamilyNOA() As FamilyNOA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST113_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST113_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property

    <BrowsableAttribute(False),
     DataMemberAttribute()>
    Public Property FamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST113_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST113_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' There are no comments for FamilyNOA_DALLAFEN_ELRATIA_ST114 in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_ELRATIA_ST114"),
 Serializable(),
 DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_ELRATIA_ST114
    Inherits EntityObject

    '''<summary>
    ''' Create a new FamilyNOA_DALLAFEN_ELRATIA_ST114 object.
    '''</summary>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="children">Initial value of the Children property.</param>
    '''<param name="daysHoursChange">Initial value of the DaysHoursChange property.</param>
    '''<param name="childCareAuthorization">Initial value of the ChildCareAuthorization property.</param>
    '''<param name="childrenDisqualified">Initial value of the ChildrenDisqualified property.</param>
    '''<param name="childCareProvider">Initial value of the ChildCareProvider property.</param>
    '''<param name="licenseExempt">Initial value of the LicenseExempt property.</param>
    '''<param name="other">Initial value of the Other property.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_ELRATIA_ST114(ByVal familyNOAID As Integer, ByVal children As Boolean, ByVal daysHoursChange As Boolean, ByVal childCareAuthorization As Boolean, ByVal childrenDisqualified As Boolean, ByVal childCareProvider As Boolean, ByVal licenseExempt As Boolean, ByVal other As Boolean) As FamilyNOA_DALLAFEN_ELRATIA_ST114
        Dim FamilyNOA_DALLAFEN_ELRATIA_ST114 As New FamilyNOA_DALLAFEN_ELRATIA_ST114()
        FamilyNOA_DALLAFEN_ELRATIA_ST114.FamilyNOAID = familyNOAID
        FamilyNOA_DALLAFEN_ELRATIA_ST114.Children = children
        FamilyNOA_DALLAFEN_ELRATIA_ST114.DaysHoursChange = daysHoursChange
        FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildCareAuthorization = childCareAuthorization
        FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildrenDisqualified = childrenDisqualified
        FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildCareProvider = childCareProvider
        FamilyNOA_DALLAFEN_ELRATIA_ST114.LicenseExempt = licenseExempt
        FamilyNOA_DALLAFEN_ELRATIA_ST114.Other = other
        Return FamilyNOA_DALLAFEN_ELRATIA_ST114
    End Function

    '''<summary>
    ''' There are no comments for Property FamilyNOAID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     DataMemberAttribute()>
    Public Property FamilyNOAID() As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            If (Me._FamilyNOAID <> value) Then
                Me.ReportPropertyChanging("FamilyNOAID")
                Me._FamilyNOAID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    '''<summary>
    ''' There are no comments for Property EffectiveDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property EffectiveDate() As Nullable(Of Date)
        Get
            Return Me._EffectiveDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property Children in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property Children() As Boolean
        Get
            Return Me._Children
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("Children")
            Me._Children = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Children")
        End Set
    End Property
    Private _Children As Boolean

    '''<summary>
    ''' There are no comments for Property DaysHoursChange in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property DaysHoursChange() As Boolean
        Get
            Return Me._DaysHoursChange
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("DaysHoursChange")
            Me._DaysHoursChange = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DaysHoursChange")
        End Set
    End Property
    Private _DaysHoursChange As Boolean

    '''<summary>
    ''' There are no comments for Property DaysHoursChangeDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property DaysHoursChangeDescription() As String
        Get
            Return Me._DaysHoursChangeDescription
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("DaysHoursChangeDescription")
            Me._DaysHoursChangeDescription = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("DaysHoursChangeDescription")
        End Set
    End Property
    Private _DaysHoursChangeDescription As String

    '''<summary>
    ''' There are no comments for Property ChildCareAuthorization in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property ChildCareAuthorization() As Boolean
        Get
            Return Me._ChildCareAuthorization
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("ChildCareAuthorization")
            Me._ChildCareAuthorization = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildCareAuthorization")
        End Set
    End Property
    Private _ChildCareAuthorization As Boolean

    '''<summary>
    ''' There are no comments for Property ChildCareAuthorizationDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property ChildCareAuthorizationDescription() As String
        Get
            Return Me._ChildCareAuthorizationDescription
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ChildCareAuthorizationDescription")
            Me._ChildCareAuthorizationDescription = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ChildCareAuthorizationDescription")
        End Set
    End Property
    Private _ChildCareAuthorizationDescription As String

    '''<summary>
    ''' There are no comments for Property ChildrenDisqualified in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property ChildrenDisqualified() As Boolean
        Get
            Return Me._ChildrenDisqualified
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("ChildrenDisqualified")
            Me._ChildrenDisqualified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildrenDisqualified")
        End Set
    End Property
    Private _ChildrenDisqualified As Boolean

    '''<summary>
    ''' There are no comments for Property ChildrenDisqualifiedName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property ChildrenDisqualifiedName() As String
        Get
            Return Me._ChildrenDisqualifiedName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ChildrenDisqualifiedName")
            Me._ChildrenDisqualifiedName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ChildrenDisqualifiedName")
        End Set
    End Property
    Private _ChildrenDisqualifiedName As String

    '''<summary>
    ''' There are no comments for Property ChildrenDisqualifiedNameDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property ChildrenDisqualifiedNameDescription() As String
        Get
            Return Me._ChildrenDisqualifiedNameDescription
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ChildrenDisqualifiedNameDescription")
            Me._ChildrenDisqualifiedNameDescription = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ChildrenDisqualifiedNameDescription")
        End Set
    End Property
    Private _ChildrenDisqualifiedNameDescription As String

    '''<summary>
    ''' There are no comments for Property ChildCareProvider in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property ChildCareProvider() As Boolean
        Get
            Return Me._ChildCareProvider
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("ChildCareProvider")
            Me._ChildCareProvider = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildCareProvider")
        End Set
    End Property
    Private _ChildCareProvider As Boolean

    '''<summary>
    ''' There are no comments for Property LicenseExempt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property LicenseExempt() As Boolean
        Get
            Return Me._LicenseExempt
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("LicenseExempt")
            Me._LicenseExempt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LicenseExempt")
        End Set
    End Property
    Private _LicenseExempt As Boolean

    '''<summary>
    ''' There are no comments for Property LicenseExemptProvider in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property LicenseExemptProvider() As String
        Get
            Return Me._LicenseExemptProvider
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("LicenseExemptProvider")
            Me._LicenseExemptProvider = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("LicenseExemptProvider")
        End Set
    End Property
    Private _LicenseExemptProvider As String

    '''<summary>
    ''' There are no comments for Property Other in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     DataMemberAttribute()>
    Public Property Other() As Boolean
        Get
            Return Me._Other
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("Other")
            Me._Other = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Boolean

    '''<summary>
    ''' There are no comments for Property OtherDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     DataMemberAttribute()>
    Public Property OtherDescription() As String
        Get
            Return Me._OtherDescription
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("OtherDescription")
            Me._OtherDescription = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    Private _OtherDescription As String

    <XmlIgnore(),
     SoapIgnore(),
     DataMemberAttribute(),
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST114_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property FamilyNOA() As FamilyNOA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST114_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST114_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property

    <BrowsableAttribute(False),
     DataMemberAttribute()>
    Public Property FamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST114_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST114_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

End Class
