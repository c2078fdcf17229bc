Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

' The class representing the FamilyNOA_DALLAFEN_TALREVAN_ST114 entity type.
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_TALREVAN_ST114")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_TALREVAN_ST114
    Inherits EntityObject
    '''<summary>
    ''' Create a new FamilyNOA_DALLAFEN_TALREVAN_ST114 object.
    '''</summary>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="daysHoursChange">Initial value of the DaysHoursChange property.</param>
    '''<param name="ChildCareAuthorization">Initial value of the ChildCareAuthorization property.</param>
    '''<param name="childrenDisqualified">Initial value of the ChildrenDisqualified property.</param>
    '''<param name="ChildCareProvider">Initial value of the ChildCareProvider property.</param>
    '''<param name="licenseExempt">Initial value of the LicenseExempt property.</param>
    '''<param name="Other">Initial value of the Other property.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_TALREVAN_ST114(ByVal familyNOAID As Integer, ByVal daysHoursChange As Boolean, ByVal childCareAuthorization As Boolean, ByVal childrenDisqualified As Boolean, ByVal childCareProvider As Boolean, ByVal licenseExempt As Boolean, ByVal other As Boolean) As FamilyNOA_DALLAFEN_TALREVAN_ST114
        ' Only the key and the non-nullable flags are parameters. All descriptions, names, the
        ' provider text and EffectiveDate stay Nothing. The object is returned detached and is not
        ' saved until it is added to a context.
        Dim newEntity As New FamilyNOA_DALLAFEN_TALREVAN_ST114()
        ' FamilyNOAID is the whole key, so there is at most one ST114 row per notice ID, separate
        ' from any ST113 row with the same ID.
        newEntity.FamilyNOAID = familyNOAID
        newEntity.DaysHoursChange = daysHoursChange
        newEntity.ChildCareAuthorization = childCareAuthorization
        newEntity.ChildrenDisqualified = childrenDisqualified
        newEntity.ChildCareProvider = childCareProvider
        newEntity.LicenseExempt = licenseExempt
        newEntity.Other = other
        Return newEntity
    End Function

    '''<summary>
    ''' There are no comments for Property FamilyNOAID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            ' Reassigning the same key is skipped. A real key change on a tracked entity is
            ' rejected by Entity Framework.
            If _FamilyNOAID <> value Then
                ' The string must match the model's property name, or tracking misses the change.
                ReportPropertyChanging("FamilyNOAID")
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    '''<summary>
    ''' There are no comments for Property EffectiveDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EffectiveDate As Nullable(Of Date)
        Get
            Return _EffectiveDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' No equality check here, so every assignment raises both change events, even with an
            ' unchanged value.
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property DaysHoursChange in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DaysHoursChange As Boolean
        Get
            Return _DaysHoursChange
        End Get
        Set(ByVal value As Boolean)
            ' Changing is reported before the write so the tracker can capture the original value.
            ReportPropertyChanging("DaysHoursChange")
            _DaysHoursChange = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DaysHoursChange")
        End Set
    End Property
    Private _DaysHoursChange As Boolean

    '''<summary>
    ''' There are no comments for Property DaysHoursChangeDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DaysHoursChangeDescription As String
        Get
            Return _DaysHoursChangeDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DaysHoursChangeDescription")
            ' Passing True lets Nothing through, so the description is optional whatever
            ' DaysHoursChange holds.
            _DaysHoursChangeDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DaysHoursChangeDescription")
        End Set
    End Property
    Private _DaysHoursChangeDescription As String

    '''<summary>
    ''' There are no comments for Property ChildCareAuthorization in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildCareAuthorization As Boolean
        Get
            Return _ChildCareAuthorization
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("ChildCareAuthorization")
            _ChildCareAuthorization = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildCareAuthorization")
        End Set
    End Property
    Private _ChildCareAuthorization As Boolean

    '''<summary>
    ''' There are no comments for Property ChildCareAuthorizationDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChildCareAuthorizationDescription As String
        Get
            Return _ChildCareAuthorizationDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ChildCareAuthorizationDescription")
            ' This is free text with no link to any authorization record.
            _ChildCareAuthorizationDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildCareAuthorizationDescription")
        End Set
    End Property
    Private _ChildCareAuthorizationDescription As String

    '''<summary>
    ''' There are no comments for Property ChildrenDisqualified in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildrenDisqualified As Boolean
        Get
            Return _ChildrenDisqualified
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("ChildrenDisqualified")
            ' This single flag covers the whole notice. Which children are meant is recorded only
            ' as text in the two fields below.
            _ChildrenDisqualified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildrenDisqualified")
        End Set
    End Property
    Private _ChildrenDisqualified As Boolean

    '''<summary>
    ''' There are no comments for Property ChildrenDisqualifiedName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChildrenDisqualifiedName As String
        Get
            Return _ChildrenDisqualifiedName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ChildrenDisqualifiedName")
            ' This holds names as free text. Several children may share one string, since no list
            ' or key is used.
            _ChildrenDisqualifiedName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildrenDisqualifiedName")
        End Set
    End Property
    Private _ChildrenDisqualifiedName As String

    '''<summary>
    ''' There are no comments for Property ChildrenDisqualifiedNameDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChildrenDisqualifiedNameDescription As String
        Get
            Return _ChildrenDisqualifiedNameDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ChildrenDisqualifiedNameDescription")
            ' This is separate from ChildrenDisqualifiedName, and either may be set alone.
            _ChildrenDisqualifiedNameDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildrenDisqualifiedNameDescription")
        End Set
    End Property
    Private _ChildrenDisqualifiedNameDescription As String

    '''<summary>
    ''' There are no comments for Property ChildCareProvider in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildCareProvider As Boolean
        Get
            Return _ChildCareProvider
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("ChildCareProvider")
            ' No description field accompanies this flag, so provider details are not stored on
            ' this entity.
            _ChildCareProvider = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildCareProvider")
        End Set
    End Property
    Private _ChildCareProvider As Boolean

    '''<summary>
    ''' There are no comments for Property LicenseExempt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property LicenseExempt As Boolean
        Get
            Return _LicenseExempt
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("LicenseExempt")
            ' This flag and ChildCareProvider are independent, so both may be True.
            _LicenseExempt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LicenseExempt")
        End Set
    End Property
    Private _LicenseExempt As Boolean

    '''<summary>
    ''' There are no comments for Property LicenseExemptProvider in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LicenseExemptProvider As String
        Get
            Return _LicenseExemptProvider
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("LicenseExemptProvider")
            ' This is free text, not a key to a provider record, and it is kept when LicenseExempt
            ' is False.
            _LicenseExemptProvider = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LicenseExemptProvider")
        End Set
    End Property
    Private _LicenseExemptProvider As String

    '''<summary>
    ''' There are no comments for Property Other in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Other As Boolean
        Get
            Return _Other
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Other")
            _Other = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Boolean

    '''<summary>
    ''' There are no comments for Property OtherDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OtherDescription As String
        Get
            Return _OtherDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("OtherDescription")
            ' This may be Nothing or empty regardless of Other.
            _OtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    Private _OtherDescription As String

    '''<summary>
    ''' There are no comments for FamilyNOA in the schema.
    '''</summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST114_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property FamilyNOA As FamilyNOA
        Get
            ' Value is Nothing until the related FamilyNOA is loaded or attached. The relationship
            ' and role strings must match the model's association. XmlIgnore and SoapIgnore keep
            ' those serializers from looping back to the parent.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST114_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            ' Assigning Nothing removes the link to the notice.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST114_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property
    ''' <summary>
    ''' This exposes the EntityReference for IsLoaded and Load.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAReference As EntityReference(Of FamilyNOA)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST114_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' Nothing leaves the current reference unchanged. A non-Nothing value is attached as
            ' the reference, as happens after deserialization.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST114_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

End Class
