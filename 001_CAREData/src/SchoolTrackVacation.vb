' Holds one vacation period of a school track as an Entity Framework object, with optional name,
' start and stop dates and an optional link to a vacation template. CreateSchoolTrackVacation sets
' only the two required integers, ID and SchoolTrackID, and leaves the nullable members Nothing.
' Every setter reports the change before and after writing its field so the change tracker records
' it; only ID skips this when the value is unchanged. The two navigation pairs share no fields:
' each pair looks up the same EntityReference through the relationship manager by association and
' role name.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<System.Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", [Name]:="SchoolTrackVacation"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class SchoolTrackVacation
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    Private _ID As Integer
    ''' <summary>
    ''' Nullable to match IsNullable:=true on its property, so Nothing means no template ID is set,
    ''' while SchoolTrackID below is required.
    ''' </summary>
    Private _SchoolTrackVacationTemplateID As Nullable(Of Integer)
    Private _SchoolTrackID As Integer
    Private _Name As String
    ''' <summary>
    ''' Either date may be Nothing on its own, and neither setter checks one date against the other.
    ''' </summary>
    Private _StartDate, _StopDate As _
        Nullable(Of Date)
    
    '''''<summary>
    '''''Create a new SchoolTrackVacation object.
    '''''</summary>
    '''''<param name="id">Initial value of the ID property.</param>
    '''''<param name="schoolTrackID">Initial value of the SchoolTrackID property.</param>
    Public Shared Function CreateSchoolTrackVacation(id As Integer, schoolTrackID As Integer) As SchoolTrackVacation
        ' Only the non-nullable scalars are parameters; for example, CreateSchoolTrackVacation(5,
        ' 2) gives ID 5 and SchoolTrackID 2, with every other member Nothing.
        Dim schoolTrackVacation As SchoolTrackVacation = New SchoolTrackVacation()
        schoolTrackVacation.ID = id
        schoolTrackVacation.SchoolTrackID = schoolTrackID
        Return schoolTrackVacation
    End Function
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            ' Reports only a real change, so setting ID to its current value does not touch the
            ' change tracker.
            If (_ID <> Value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()> _
    Public Property SchoolTrackVacationTemplateID() As Nullable(Of Integer)
        Get
            Return _SchoolTrackVacationTemplateID
        End Get
        Set
            ReportPropertyChanging("SchoolTrackVacationTemplateID")
            _SchoolTrackVacationTemplateID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SchoolTrackVacationTemplateID")
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property SchoolTrackID() As Integer
        Get
            Return _SchoolTrackID
        End Get
        Set
            ' There is no equality guard here: writing the same track ID still raises both events,
            ' which can mark the property modified.
            ReportPropertyChanging("SchoolTrackID")
            _SchoolTrackID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SchoolTrackID")
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()> _
    Public Property [Name]() As String
        Get
            Return _Name
        End Get
        Set
            ReportPropertyChanging("Name")
            ' The true argument permits Nothing; with false, as the string key setters in
            ' SearchFormControl use, a Nothing name would throw.
            _Name = StructuralObject.SetValidValue(Value,true)
            ReportPropertyChanged("Name")
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()> _
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()> _
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSchoolTrackVacation_tlkpSchoolTrack", "SchoolTrack"),  _
     System.Xml.Serialization.XmlIgnoreAttribute,  _
     System.Runtime.Serialization.DataMemberAttribute,  _
     SoapIgnoreAttribute>  _
    Public Property SchoolTrack() As SchoolTrack
        Get
            ' Returns the reference's Value, which is Nothing until the related track is loaded or
            ' attached, so SchoolTrackReference.IsLoaded tells an empty link from an unloaded one.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrack)("CAREData.FK_tlkpSchoolTrackVacation_tlkpSchoolTrack", "SchoolTrack").Value
        End Get
        Set
            ' Writing Value re-points the association to another track, and writing Nothing
            ' removes it.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrack)("CAREData.FK_tlkpSchoolTrackVacation_tlkpSchoolTrack", "SchoolTrack").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable(false) hides the raw reference from property grids, while DataMember keeps it in
    ''' data-contract output so the reference and its key survive a round trip.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     DataMemberAttribute()> _
    Public Property SchoolTrackReference() As EntityReference(Of SchoolTrack)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrack)("CAREData.FK_tlkpSchoolTrackVacation_tlkpSchoolTrack", "SchoolTrack")
        End Get
        Set
            ' Nothing is ignored; a non-null reference is attached through
            ' InitializeRelatedReference under the same association and role as the SchoolTrack
            ' property.
            If (Not (Value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SchoolTrack)("CAREData.FK_tlkpSchoolTrackVacation_tlkpSchoolTrack", "SchoolTrack", Value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The template end of this association has the role name tlkpTemplateSchoolTrackVacation, and
    ''' SchoolTrackVacationTemplate names the other end tlkpSchoolTrackVacation; both strings must
    ''' match the model exactly or the lookup fails.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSchoolTrackVacation_tlkpTemplateSchoolTrackVacation", "tlkpTemplateSchoolTrackVacation"),  _
     System.Xml.Serialization.XmlIgnoreAttribute,  _
     System.Runtime.Serialization.DataMemberAttribute,  _
     SoapIgnoreAttribute>  _
    Public Property SchoolTrackVacationTemplate() As SchoolTrackVacationTemplate
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrackVacationTemplate)("CAREData.FK_tlkpSchoolTrackVacation_tlkpTemplateSchoolTrackVacation", "tlkpTemplateSchoolTrackVacation").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrackVacationTemplate)("CAREData.FK_tlkpSchoolTrackVacation_tlkpTemplateSchoolTrackVacation", "tlkpTemplateSchoolTrackVacation").Value = value
        End Set
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     DataMemberAttribute()> _
    Public Property SchoolTrackVacationTemplateReference() As EntityReference(Of SchoolTrackVacationTemplate)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrackVacationTemplate)("CAREData.FK_tlkpSchoolTrackVacation_tlkpTemplateSchoolTrackVacation", "tlkpTemplateSchoolTrackVacation")
        End Get
        Set
            If (Not (Value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SchoolTrackVacationTemplate)("CAREData.FK_tlkpSchoolTrackVacation_tlkpTemplateSchoolTrackVacation", "tlkpTemplateSchoolTrackVacation", Value)
            End If
        End Set
    End Property
    
End Class
