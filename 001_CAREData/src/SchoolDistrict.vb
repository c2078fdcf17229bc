' Maps a school district row for Entity Framework's ObjectContext change tracking, holding a key,
' a required name and two navigation collections. The scalar setters wrap each write in
' ReportPropertyChanging and ReportPropertyChanged, so the change tracker and any PropertyChanged
' listeners see the edit. The collections are resolved through the entity's RelationshipManager by
' relationship name and role. The vacation collection uses the same relationship as
' SchoolDistrictVacation.SchoolDistrict, so adding a vacation on one end is reflected on the
' other.
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SchoolDistrict")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class SchoolDistrict
    Inherits EntityObject
    
    Private _ID As Integer
    
    Private _Name As String
    
    '''<summary>
    '''Create a new SchoolDistrict object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateSchoolDistrict(ByVal id As Integer, ByVal name As String) As SchoolDistrict
        ' Values go through the property setters rather than the fields, so the required name is
        ' checked at creation; passing Nothing for name fails here.
        Dim newSchoolDistrict As SchoolDistrict = New SchoolDistrict()
        newSchoolDistrict.ID = id
        newSchoolDistrict.Name = name
        Return newSchoolDistrict
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Assigning the current key again does nothing: setting ID to 5 when it is already 5
            ' raises no notifications and leaves the tracked state alone.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' False marks the name as required, so SetValidValue rejects Nothing with an
            ' exception, and by then ReportPropertyChanging has already fired. Unlike ID, this
            ' setter reports a change even when the same string is assigned.
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchool_tlkpSchoolDistrict", "School")>  _
    Public Property Schools() As EntityCollection(Of School)
        Get
            ' The qualified name joins the attribute's namespace "CAREData" and relationship name
            ' with a dot. That name and the role "School" must match the model for the
            ' RelationshipManager to find this end.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of School)("CAREData.FK_tblSchool_tlkpSchoolDistrict", "School")
        End Get
        Set
            ' Nothing is ignored, so assigning Nothing never detaches or clears the existing
            ' collection. A non-null value is handed to InitializeRelatedCollection, which is how
            ' a deserialized collection gets attached.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of School)("CAREData.FK_tblSchool_tlkpSchoolDistrict", "School", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSchoolDistrictVacation_tlkpSchoolDistrict", "tlkpSchoolDistrictVacation")>  _
    Public Property SchoolDistrictVacations() As EntityCollection(Of SchoolDistrictVacation)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SchoolDistrictVacation)("CAREData.FK_tlkpSchoolDistrictVacation_tlkpSchoolDistrict", "tlkpSchoolDistrictVacation")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SchoolDistrictVacation)("CAREData.FK_tlkpSchoolDistrictVacation_tlkpSchoolDistrict", "tlkpSchoolDistrictVacation", value)
            End If
        End Set
    End Property
    
End Class
