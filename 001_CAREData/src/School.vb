' Defines the Entity Framework entity for a school: an integer key, an Inactive flag, a set of
' optional contact and address strings, and an optional SchoolDistrictID. It links to its district
' through a single-valued reference and to SchoolTrack and ChildSchool rows through collections,
' all reached via the relationship manager by association name and role. Each scalar setter
' reports "changing", stores through SetValidValue and then reports "changed", so the change
' tracker captures the old value before it is overwritten. Only ID and Inactive are non-nullable,
' and they are the two values the factory requires.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True preserves object identity in data-contract serialization, so a SchoolDistrict
''' shared by many schools, or a school reached back from its tracks, is written once.
''' </summary>
<DataContract(IsReference:=True), Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="School")> _
Public Class School
    Inherits EntityObject
#Region "Factory Method"
    ''' <summary>
    ''' Create a new School object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="inactive">Initial value of Inactive.</param>
    Public Shared Function CreateSchool(id As Integer, inactive As Boolean) As School
        ' Only ID and Inactive are required because every other scalar is nullable. A new school
        ' therefore has Nothing for Name, all address, phone and contact strings, and
        ' SchoolDistrictID.
        Dim newSchool As New School()
        newSchool.ID = id
        newSchool.Inactive = inactive
        Return newSchool
    End Function
#End Region
#Region "Primitive Properties"
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' The key setter raises notifications only on a real change: 3 to 3 is silent and 3 to
            ' 4 reports Changing then Changed. This matters because a reported key change on an
            ' attached, not-newly-added entity is refused by the change tracker.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' Name is nullable here (True), unlike ScheduleStatus.Name, so a school without a name
            ' is stored without error.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property Address1() As String
        Get
            Return _Address1
        End Get
        Set(value As String)
            ReportPropertyChanging("Address1")
            ' Like the other string columns below, Address1 accepts Nothing and any text, since
            ' SetValidValue with True checks only nullability.
            _Address1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property Address2() As String
        Get
            Return _Address2
        End Get
        Set(value As String)
            ReportPropertyChanging("Address2")
            _Address2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property City() As String
        Get
            Return _City
        End Get
        Set(value As String)
            ReportPropertyChanging("City")
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property State() As String
        Get
            Return _State
        End Get
        Set(value As String)
            ReportPropertyChanging("State")
            _State = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property ZipCode() As String
        Get
            Return _ZipCode
        End Get
        Set(value As String)
            ReportPropertyChanging("ZipCode")
            ' Kept as a string, so a value such as "01234" keeps its leading zero, which an
            ' Integer column would turn into 1234.
            _ZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property Phone() As String
        Get
            Return _Phone
        End Get
        Set(value As String)
            ReportPropertyChanging("Phone")
            ' Phone is free text with no format handling, and the number and its Extension are
            ' stored in separate columns.
            _Phone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Phone")
        End Set
    End Property
    Private _Phone As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property Extension() As String
        Get
            Return _Extension
        End Get
        Set(value As String)
            ReportPropertyChanging("Extension")
            _Extension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Extension")
        End Set
    End Property
    Private _Extension As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property SchoolDistrictID() As Global.System.Nullable(Of Integer)
        Get
            Return _SchoolDistrictID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("SchoolDistrictID")
            ' Nothing means no district ID is stored. This scalar is the plain column, while
            ' SchoolDistrict and SchoolDistrictReference below expose the related entity through
            ' the relationship manager.
            _SchoolDistrictID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SchoolDistrictID")
        End Set
    End Property
    Private _SchoolDistrictID As Global.System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property Inactive() As Boolean
        Get
            Return _Inactive
        End Get
        Set(value As Boolean)
            ' Inactive is non-nullable, so it always holds True or False, and it is the only flag
            ' on the entity.
            ReportPropertyChanging("Inactive")
            _Inactive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Inactive")
        End Set
    End Property
    Private _Inactive As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property Contact() As String
        Get
            Return _Contact
        End Get
        Set(value As String)
            ReportPropertyChanging("Contact")
            _Contact = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Contact")
        End Set
    End Property
    Private _Contact As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property EmailAddress() As String
        Get
            Return _EmailAddress
        End Get
        Set(value As String)
            ReportPropertyChanging("EmailAddress")
            ' SetValidValue checks only nullability here, so the address text is stored as given.
            _EmailAddress = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("EmailAddress")
        End Set
    End Property
    Private _EmailAddress As String

#End Region
#Region "Navigation Properties"

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSchoolTrack_tblSchool", "ChildSchoolTrack")> _
    Public Property SchoolTracks() As EntityCollection(Of SchoolTrack)
        Get
            ' Returns the live SchoolTrack collection for role "ChildSchoolTrack", so adding or
            ' removing items here changes the relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SchoolTrack)("CAREData.FK_tlkpSchoolTrack_tblSchool", "ChildSchoolTrack")
        End Get
        Set(value As EntityCollection(Of SchoolTrack))
            ' Only a non-Nothing collection is attached, as when a deserialized one is supplied;
            ' Nothing keeps the current collection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SchoolTrack)("CAREData.FK_tlkpSchoolTrack_tblSchool", "ChildSchoolTrack", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSchool_tblSchool", "tlnkChildSchool")> _
    Public Property ChildSchools() As EntityCollection(Of ChildSchool)
        Get
            ' ChildSchools is a separate association with role "tlnkChildSchool", so its
            ' membership is independent of SchoolTracks.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildSchool)("CAREData.FK_tlnkChildSchool_tblSchool", "tlnkChildSchool")
        End Get
        Set(value As EntityCollection(Of ChildSchool))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildSchool)("CAREData.FK_tlnkChildSchool_tblSchool", "tlnkChildSchool", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchool_tlkpSchoolDistrict", "tlkpSchoolDistrict")> _
    Public Property SchoolDistrict() As SchoolDistrict
        Get
            ' Gives the SchoolDistrict attached at the other end of this association, or Nothing
            ' when none is attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolDistrict)("CAREData.FK_tblSchool_tlkpSchoolDistrict", "tlkpSchoolDistrict").Value
        End Get
        Set(value As SchoolDistrict)
            ' Assigning a district re-points the association, and assigning Nothing removes the
            ' link without deleting the district.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolDistrict)("CAREData.FK_tblSchool_tlkpSchoolDistrict", "tlkpSchoolDistrict").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), _
     DataMemberAttribute()> _
    Public Property SchoolDistrictReference() As EntityReference(Of SchoolDistrict)
        Get
            ' Browsable(False) hides the raw EntityReference from designers, while DataMember
            ' keeps it serialized so it can be restored.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolDistrict)("CAREData.FK_tblSchool_tlkpSchoolDistrict", "tlkpSchoolDistrict")
        End Get
        Set(value As EntityReference(Of SchoolDistrict))
            ' Nothing is ignored and the existing reference stays; only an actual EntityReference
            ' is attached for this association.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SchoolDistrict)("CAREData.FK_tblSchool_tlkpSchoolDistrict", "tlkpSchoolDistrict", value)
            End If
        End Set
    End Property

#End Region
End Class
