' Maps one template row in the CAREData model to an Entity Framework object whose scalar changes
' are tracked and whose related rows come from the relationship manager. A caller builds it with
' CreateSchoolTrackTemplate or by assigning ID, then sets Name. Each setter wraps the field write
' in ReportPropertyChanging and ReportPropertyChanged so the change tracker sees it. Neither
' collection is held in a field: each get asks the relationship manager for one association's
' collection, and SchoolTrackVacationTemplate reaches back to this class through the same
' association.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' IsReference:=true makes the data-contract serializer write a shared object once and refer to it
''' afterwards, so this template and the vacation templates that point back to it can be serialized
''' despite the cycle.
''' </summary>
<System.Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SchoolTrackTemplate"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class SchoolTrackTemplate
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    Private _ID As Integer
    Private _Name As String
    
    '''''<summary>
    '''''Create a new SchoolTrackTemplate object.
    '''''</summary>
    '''''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateSchoolTrackTemplate(id As Integer) As SchoolTrackTemplate
        Dim schoolTrackTemplate As SchoolTrackTemplate = New SchoolTrackTemplate()
        schoolTrackTemplate.ID = id
        Return schoolTrackTemplate
    End Function

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            ' Only a real change is reported, so reassigning the current key raises no events;
            ' giving a different key to an entity the context already tracks is refused by the
            ' change tracker.
            If (_ID <> Value) Then
               ReportPropertyChanging("ID")
               _ID = StructuralObject.SetValidValue(Value)
               ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set
            ReportPropertyChanging("Name")
            ' The true argument lets Name be Nothing, matching IsNullable:=true; unlike ID, this
            ' setter reports even when the value is unchanged.
            _Name = StructuralObject.SetValidValue(Value, true)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSchoolTrack_tlkpTemplateSchoolTrack", "SchoolTrack"), XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
    Public Property SchoolTracks As EntityCollection(Of SchoolTrack)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SchoolTrack)("CAREData.FK_tlkpSchoolTrack_tlkpTemplateSchoolTrack", "SchoolTrack")
        End Get
        Set
            ' Assigning Nothing is ignored, so the collection cannot be dropped through this
            ' setter; a non-null collection is handed to InitializeRelatedCollection under the
            ' association and role names.
            If (Not (Value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SchoolTrack)("CAREData.FK_tlkpSchoolTrack_tlkpTemplateSchoolTrack", "SchoolTrack", Value)
            End If
        End Set
    End Property

    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpTemplateSchoolTrackVacation_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrackVacation"), XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()> _
    Public Property SchoolTrackVacationTemplates As EntityCollection(Of SchoolTrackVacationTemplate)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SchoolTrackVacationTemplate)("CAREData.FK_tlkpTemplateSchoolTrackVacation_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrackVacation")
        End Get
        Set
            If Not (Value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SchoolTrackVacationTemplate)("CAREData.FK_tlkpTemplateSchoolTrackVacation_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrackVacation", value)
            End If
        End Set
    End Property

End Class
