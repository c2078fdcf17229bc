' Maps one vacation template row in the CAREData model, which SchoolTrackVacation rows can
' reference through their optional template link. It carries the same name and date scalars as
' SchoolTrackVacation, but its parent link, SchoolTrackTemplateID, is required, so
' CreateSchoolTrackVacationTemplate takes it alongside ID. Setters report each write to the change
' tracker around the field assignment, and only ID skips unchanged values. One association leads
' up to a SchoolTrackTemplate and another leads down to SchoolTrackVacations; the relationship
' manager resolves each on demand, and neither is stored here.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<System.Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", [Name]:="SchoolTrackVacationTemplate"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class SchoolTrackVacationTemplate
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    ''' <summary>
    ''' Both fields are non-nullable integers, so a new object holds 0 for each until it is set; the
    ''' factory sets them together.
    ''' </summary>
    Private _ID, _SchoolTrackTemplateID As Integer
    Private _Name As String
    Private _StartDate, _StopDate As _
        Nullable(Of Date)
    
    '''''<summary>
    '''''Create a new SchoolTrackVacationTemplate object.
    '''''</summary>
    '''''<param name="id">Initial value of the ID property.</param>
    '''''<param name="schoolTrackTemplateID">Initial value of the SchoolTrackTemplateID property.</param>
    Public Shared Function CreateSchoolTrackVacationTemplate(id As Integer, schoolTrackTemplateID As Integer) As SchoolTrackVacationTemplate
        ' For example, CreateSchoolTrackVacationTemplate(3, 1) yields ID 3 under
        ' SchoolTrackTemplateID 1, with Name and both dates Nothing.
        Dim schoolTrackVacationTemplate As SchoolTrackVacationTemplate = New SchoolTrackVacationTemplate()
        schoolTrackVacationTemplate.ID = id
        schoolTrackVacationTemplate.SchoolTrackTemplateID = schoolTrackTemplateID
        Return schoolTrackVacationTemplate
    End Function
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            ' When the ID is unchanged no events are raised, so repeated assignments leave the
            ' tracker alone.
            If (_ID <> Value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property SchoolTrackTemplateID() As Integer
        Get
            Return _SchoolTrackTemplateID
        End Get
        Set
            ' Unlike SchoolTrackVacation.SchoolTrackVacationTemplateID, this parent ID is an
            ' Integer: assigning Nothing stores 0, so a missing parent reads as 0.
            ReportPropertyChanging("SchoolTrackTemplateID")
            _SchoolTrackTemplateID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SchoolTrackTemplateID")
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>
    Public Property [Name]() As String
        Get
            Return _Name
        End Get
        Set
            ReportPropertyChanging("Name")
            ' The true argument keeps Nothing legal for this optional name.
            _Name = StructuralObject.SetValidValue(Value, true)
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
            ' The date passes through SetValidValue without any range check or comparison with
            ' StopDate.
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
    
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSchoolTrackVacation_tlkpTemplateSchoolTrackVacation", "tlkpSchoolTrackVacation"),  _
     System.Xml.Serialization.XmlIgnoreAttribute,  _
     System.Runtime.Serialization.DataMemberAttribute,  _
     SoapIgnoreAttribute>  _
    Public Property SchoolTrackVacations As EntityCollection(Of SchoolTrackVacation)
        Get
            ' Lists every SchoolTrackVacation whose template end of
            ' FK_tlkpSchoolTrackVacation_tlkpTemplateSchoolTrackVacation is this object; it is the
            ' inverse of SchoolTrackVacation.SchoolTrackVacationTemplate, so the context keeps the
            ' two sides in step when either is changed.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SchoolTrackVacation)("CAREData.FK_tlkpSchoolTrackVacation_tlkpTemplateSchoolTrackVacation", "tlkpSchoolTrackVacation")
        End Get
        Set
            ' Nothing is ignored; only a non-null collection is attached.
            If Not (Value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SchoolTrackVacation)("CAREData.FK_tlkpSchoolTrackVacation_tlkpTemplateSchoolTrackVacation", "tlkpSchoolTrackVacation", Value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is the association that SchoolTrackTemplate.SchoolTrackVacationTemplates uses, seen
    ''' from this end with the role name tlkpTemplateSchoolTrack.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpTemplateSchoolTrackVacation_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrack"),  _
     System.Xml.Serialization.XmlIgnoreAttribute,  _
     System.Runtime.Serialization.DataMemberAttribute,  _
     SoapIgnoreAttribute>  _
    Public Property SchoolTrackTemplate() As SchoolTrackTemplate
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrackTemplate)("CAREData.FK_tlkpTemplateSchoolTrackVacation_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrack").Value
        End Get
        Set
            ' Assigning Value changes the parent through the relationship manager, and assigning
            ' Nothing removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrackTemplate)("CAREData.FK_tlkpTemplateSchoolTrackVacation_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrack").Value = value
        End Set
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     DataMemberAttribute()> _
    Public Property SchoolTrackTemplateReference() As EntityReference(Of SchoolTrackTemplate)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrackTemplate)("CAREData.FK_tlkpTemplateSchoolTrackVacation_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrack")
        End Get
        Set
            ' A non-null reference is attached under the tlkpTemplateSchoolTrack role; Nothing
            ' leaves the current reference as it is.
            If (Not (Value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SchoolTrackTemplate)("CAREData.FK_tlkpTemplateSchoolTrackVacation_tlkpTemplateSchoolTrack", "tlkpTemplateSchoolTrack", Value)
            End If
        End Set
    End Property
    
End Class
