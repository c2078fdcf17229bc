' Maps a school track for Entity Framework, with a key, a required SchoolID, an optional
' SchoolTrackTemplateID, an optional Name and a required Inactive flag. It has two single-valued
' links, to School and to SchoolTrackTemplate, each exposed both as the related entity and as its
' EntityReference. It also has two collections, ChildSchools and SchoolTrackVacations. All
' relationship members go through the entity's RelationshipManager using a qualified relationship
' name and the target role. The scalar setters report each write to the change tracker. Each id
' property and its matching reference are separate members, and no code here copies one into the
' other.
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SchoolTrack")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class SchoolTrack
    Inherits EntityObject
    
    Private _ID As Integer
    
    ''' <summary>
    ''' Nullable; Nothing means no template id is stored for this track.
    ''' </summary>
    Private _SchoolTrackTemplateID As Global.System.Nullable(Of Integer)
    
    Private _Name As String
    
    ''' <summary>
    ''' Stored as a plain flag; setting it changes no related rows in this class.
    ''' </summary>
    Private _Inactive As Boolean
    
    Private _SchoolID As Integer
    
    '''<summary>
    '''Create a new SchoolTrack object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="inactive">Initial value of the Inactive property.</param>
    '''<param name="schoolID">Initial value of the SchoolID property.</param>
    Public Shared Function CreateSchoolTrack(ByVal id As Integer, ByVal inactive As Boolean, ByVal schoolID As Integer) As SchoolTrack
        ' The factory requires the key, the Inactive flag and SchoolID, while Name and
        ' SchoolTrackTemplateID start as Nothing.
        Dim newSchoolTrack As SchoolTrack = New SchoolTrack()
        newSchoolTrack.ID = id
        newSchoolTrack.Inactive = inactive
        newSchoolTrack.SchoolID = schoolID
        Return newSchoolTrack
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
            ' Key guard: setting ID to its current value skips the notifications entirely.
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
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SchoolTrackTemplateID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._SchoolTrackTemplateID
        End Get
        Set
            ' Nothing is accepted and stored, and the change is reported even when the value is
            ' unchanged.
            Me.ReportPropertyChanging("SchoolTrackTemplateID")
            Me._SchoolTrackTemplateID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SchoolTrackTemplateID")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' True makes Name optional, so Nothing is stored rather than rejected.
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Inactive() As Boolean
        Get
            Return Me._Inactive
        End Get
        Set
            Me.ReportPropertyChanging("Inactive")
            Me._Inactive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Inactive")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SchoolID() As Integer
        Get
            Return Me._SchoolID
        End Get
        Set
            ' This setter itself writes only _SchoolID; School and SchoolReference are separate
            ' relationship members.
            Me.ReportPropertyChanging("SchoolID")
            Me._SchoolID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SchoolID")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSchoolTrack_tblSchool", "tblSchool")>  _
    Public Property School() As School
        Get
            ' Returns the related School through "CAREData.FK_tlkpSchoolTrack_tblSchool" with the
            ' role "tblSchool". It is Nothing when none is related or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of School)("CAREData.FK_tlkpSchoolTrack_tblSchool", "tblSchool").[Value]
        End Get
        Set
            ' Assigning Value relinks the track to another school, and the other end of the
            ' relationship is updated too. Nothing removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of School)("CAREData.FK_tlkpSchoolTrack_tblSchool", "tblSchool").[Value] = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property SchoolReference() As EntityReference(Of School)
        Get
            ' Exposes the EntityReference for Load, IsLoaded and EntityKey. Browsable(False) hides
            ' it from property grids.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of School)("CAREData.FK_tlkpSchoolTrack_tblSchool", "tblSchool")
        End Get
        Set
            ' Nothing is ignored. A non-null reference becomes this entity's end through
            ' InitializeRelatedReference, as during deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of School)("CAREData.FK_tlkpSchoolTrack_tblSchool", "tblSchool", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSchool_tlkpSchoolTrack", "tlnkChildSchool")>  _
    Public Property ChildSchools() As EntityCollection(Of ChildSchool)
        Get
            ' Uses FK_tlnkChildSchool_tlkpSchoolTrack with the role "tlnkChildSchool", which is a
            ' different relationship from SchoolHour.ChildSchools. The two collections therefore
            ' hold ChildSchool rows linked by different relationships.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildSchool)("CAREData.FK_tlnkChildSchool_tlkpSchoolTrack", "tlnkChildSchool")
        End Get
        Set
            ' Nothing is ignored rather than clearing the collection.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildSchool)("CAREData.FK_tlnkChildSchool_tlkpSchoolTrack", "tlnkChildSchool", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSchoolTrack_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrack")>  _
    Public Property SchoolTrackTemplate() As SchoolTrackTemplate
        Get
            ' Same pattern as School, over FK_tlkpSchoolTrack_tlkpTemplateSchoolTrack with the
            ' role "tlkpTemplateSchoolTrack". It is Nothing when the track has no template related
            ' or loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrackTemplate)("CAREData.FK_tlkpSchoolTrack_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrack").[Value]
        End Get
        Set
            ' Setting Nothing unlinks the template; the nullable SchoolTrackTemplateID attribute
            ' shows the link is optional in the model.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrackTemplate)("CAREData.FK_tlkpSchoolTrack_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrack").[Value] = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property SchoolTrackTemplateReference() As EntityReference(Of SchoolTrackTemplate)
        Get
            ' EntityReference for the template link, used to load the template or read its key
            ' without fetching the entity.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrackTemplate)("CAREData.FK_tlkpSchoolTrack_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrack")
        End Get
        Set
            ' Nothing is skipped, leaving the existing reference in place.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SchoolTrackTemplate)("CAREData.FK_tlkpSchoolTrack_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrack", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSchoolTrackVacation_tlkpSchoolTrack", "tlkpSchoolTrackVacation")>  _
    Public Property SchoolTrackVacations() As EntityCollection(Of SchoolTrackVacation)
        Get
            ' Vacations share FK_tlkpSchoolTrackVacation_tlkpSchoolTrack, so adding one here also
            ' sets the vacation's end of that relationship.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SchoolTrackVacation)("CAREData.FK_tlkpSchoolTrackVacation_tlkpSchoolTrack", "tlkpSchoolTrackVacation")
        End Get
        Set
            ' Nothing is ignored; a non-null collection is attached only through
            ' InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SchoolTrackVacation)("CAREData.FK_tlkpSchoolTrackVacation_tlkpSchoolTrack", "tlkpSchoolTrackVacation", value)
            End If
        End Set
    End Property
    
End Class
