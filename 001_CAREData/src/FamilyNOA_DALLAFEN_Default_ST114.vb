' Maps one row of the CAREData model type FamilyNOA_DALLAFEN_Default_ST114 onto an Entity
' Framework EntityObject keyed by FamilyNOAID: seven required Boolean flags, several followed by
' optional text fields, and an optional EffectiveDate. The shared factory fills the key and every
' required flag, and the optional fields are then set through their properties. Every setter wraps
' its write in ReportPropertyChanging and ReportPropertyChanged, so an ObjectContext that tracks
' the object records the change for SaveChanges. tlnkFamilyNOA and tlnkFamilyNOAReference reach
' the same relationship end through the RelationshipManager, so a change made through one shows
' through the other.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' DataContract with IsReference keeps object identity when serializing, so an object reached twice
''' in a graph, for example through tlnkFamilyNOA, is written once and referenced after that.
''' EdmEntityType binds the class to the model type by name, so the name here must match the model.
''' </summary>
<Serializable>
<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_Default_ST114")>
<DataContract(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_Default_ST114
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Builds a detached entity with the key and all seven non-nullable Boolean columns set.
    ''' EffectiveDate and every String field stay Nothing. For example, passing 12, then True for
    ''' children and False for the rest, gives FamilyNOAID 12, Children True, the other six flags
    ''' False, and DaysHoursChangeDescription Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_DALLAFEN_Default_ST114(familyNOAID As Integer, children As Boolean, daysHoursChange As Boolean, childCareAuthorization As Boolean, childrenDisqualified As Boolean, childCareProvider As Boolean, licenseExempt As Boolean, other As Boolean) As FamilyNOA_DALLAFEN_Default_ST114
        ' The With initializer runs each property setter in turn, so the change reports fire, but
        ' no context tracks the new object yet.
        Dim newEntity As New FamilyNOA_DALLAFEN_Default_ST114() With
        {
            .FamilyNOAID = familyNOAID,
            .Children = children,
            .DaysHoursChange = daysHoursChange,
            .ChildCareAuthorization = childCareAuthorization,
            .ChildrenDisqualified = childrenDisqualified,
            .ChildCareProvider = childCareProvider,
            .LicenseExempt = licenseExempt,
            .Other = other
        }
        Return newEntity
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' FamilyNOAID is the only key member, so the entity set holds at most one of these records per
    ''' FamilyNOAID.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            ' Unlike the other setters, the key setter reports only a real change, and assigning
            ' the current value passes silently. Entity Framework rejects a key change on an
            ' entity it tracks as Unchanged or Modified, so change the key only before attaching
            ' or while the entity is Added.
            If (_FamilyNOAID <> value) Then
                ReportPropertyChanging("FamilyNOAID")
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    ''' <summary>
    ''' EffectiveDate is optional in the model; assigning Nothing clears it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EffectiveDate() As Nullable(Of Date)
        Get
            Return _EffectiveDate
        End Get
        Set(value As Nullable(Of Date))
            ' Non-key setters have no equality check, so every assignment raises both
            ' notifications, even an assignment of the current value.
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Nullable(Of Date)

    ''' <summary>
    ''' Required Booleans read False on a newly constructed object until the factory or this setter
    ''' assigns them.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Children() As Boolean
        Get
            Return _Children
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Children")
            _Children = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Children")
        End Set
    End Property
    Private _Children As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DaysHoursChange() As Boolean
        Get
            Return _DaysHoursChange
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("DaysHoursChange")
            _DaysHoursChange = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DaysHoursChange")
        End Set
    End Property
    Private _DaysHoursChange As Boolean

    ''' <summary>
    ''' Nothing in this class ties DaysHoursChangeDescription to DaysHoursChange, so a description
    ''' may be stored while the flag is False, and the flag may be True with no description. No
    ''' length is checked here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DaysHoursChangeDescription() As String
        Get
            Return _DaysHoursChangeDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("DaysHoursChangeDescription")
            ' The True argument tells SetValidValue that the column allows null, so Nothing is
            ' stored instead of raising a constraint error.
            _DaysHoursChangeDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DaysHoursChangeDescription")
        End Set
    End Property
    Private _DaysHoursChangeDescription As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChildCareAuthorization() As Boolean
        Get
            Return _ChildCareAuthorization
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ChildCareAuthorization")
            _ChildCareAuthorization = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildCareAuthorization")
        End Set
    End Property
    Private _ChildCareAuthorization As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChildCareAuthorizationDescription() As String
        Get
            Return _ChildCareAuthorizationDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildCareAuthorizationDescription")
            _ChildCareAuthorizationDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildCareAuthorizationDescription")
        End Set
    End Property
    Private _ChildCareAuthorizationDescription As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChildrenDisqualified() As Boolean
        Get
            Return _ChildrenDisqualified
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ChildrenDisqualified")
            _ChildrenDisqualified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildrenDisqualified")
        End Set
    End Property
    Private _ChildrenDisqualified As Boolean

    ''' <summary>
    ''' ChildrenDisqualified is followed by two optional text fields, a name and a description of
    ''' that name, each set on its own and independent of the flag.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChildrenDisqualifiedName() As String
        Get
            Return _ChildrenDisqualifiedName
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildrenDisqualifiedName")
            _ChildrenDisqualifiedName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildrenDisqualifiedName")
        End Set
    End Property
    Private _ChildrenDisqualifiedName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChildrenDisqualifiedNameDescription() As String
        Get
            Return _ChildrenDisqualifiedNameDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildrenDisqualifiedNameDescription")
            _ChildrenDisqualifiedNameDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildrenDisqualifiedNameDescription")
        End Set
    End Property
    Private _ChildrenDisqualifiedNameDescription As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChildCareProvider() As Boolean
        Get
            Return _ChildCareProvider
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ChildCareProvider")
            _ChildCareProvider = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildCareProvider")
        End Set
    End Property
    Private _ChildCareProvider As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property LicenseExempt() As Boolean
        Get
            Return _LicenseExempt
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("LicenseExempt")
            _LicenseExempt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LicenseExempt")
        End Set
    End Property
    Private _LicenseExempt As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property LicenseExemptProvider() As String
        Get
            Return _LicenseExemptProvider
        End Get
        Set(value As String)
            ReportPropertyChanging("LicenseExemptProvider")
            _LicenseExemptProvider = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LicenseExemptProvider")
        End Set
    End Property
    Private _LicenseExemptProvider As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Other() As Boolean
        Get
            Return _Other
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Other")
            _Other = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property OtherDescription() As String
        Get
            Return _OtherDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("OtherDescription")
            _OtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    Private _OtherDescription As String

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related FamilyNOA out of XML and SOAP output. DataMember
    ''' keeps it in DataContract output, where IsReference on the class handles shared objects.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST114_tlnkFamilyNOA", "FamilyNOA")>
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            ' Looks up the end by its model-qualified relationship name and the target role
            ' FamilyNOA, and returns the related FamilyNOA or Nothing when there is none.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST114_tlnkFamilyNOA", "FamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            ' Writes the same end that tlnkFamilyNOAReference exposes; assigning Nothing removes
            ' the relationship and does not delete the FamilyNOA.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST114_tlnkFamilyNOA", "FamilyNOA").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself for Load, IsLoaded or EntityKey work; Browsable(False)
    ''' hides it from designers and property grids.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property tlnkFamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST114_tlnkFamilyNOA", "FamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' Nothing is ignored and the existing end is kept. A non-null reference is wired into
            ' this object's RelationshipManager, which is how a deserialized reference is
            ' reconnected.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST114_tlnkFamilyNOA", "FamilyNOA", value)
            End If
        End Set
    End Property

#End Region

End Class
