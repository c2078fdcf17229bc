' Maps one ProviderReminder row of the CAREData entity model onto an Entity Framework
' EntityObject, so that an ObjectContext can track it, save it and serialize it. Each scalar
' setter wraps its write between ReportPropertyChanging and ReportPropertyChanged, and that is how
' a tracked entity learns its original and current values. Provider, Specialist and
' ProviderComplianceTasks hold no fields of their own. They read and write the RelationshipManager
' by relationship name and role, so those strings must match the model exactly.
' CreateProviderReminder fills only the three non-nullable columns and leaves every other value
' Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity
Imports System.Data.Entity.Core
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderReminder"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class ProviderReminder
    Inherits EntityObject
    
    ''' <summary>
    ''' Entity key of the row. Its setter is the only one in this class that skips the change
    ''' reports when the new value equals the stored one.
    ''' </summary>
    Private _ID As Integer
    
    Private _ProviderID As Integer
    
    ''' <summary>
    ''' Nullable backing fields such as this one stay Nothing until they are set, because the
    ''' factory does not take them; Nothing is stored as a database NULL.
    ''' </summary>
    Private _SpecialistID As Nullable(Of Integer)
    
    Private _DueDate As Nullable(Of Date)
    
    Private _CompletionDate As Nullable(Of Date)
    
    Private _Description As String
    
    ''' <summary>
    ''' A non-nullable Boolean, so a new instance holds False until the factory or the setter
    ''' assigns it.
    ''' </summary>
    Private _ComplianceEntry As Boolean
    
    ''' <summary>
    ''' The update and entry user and date fields are plain nullable columns with no logic in this
    ''' class, and nothing here fills them automatically, so callers must set them.
    ''' </summary>
    Private _UpdateUserID As Nullable(Of Integer)
    
    Private _UpdateDate As Nullable(Of Date)
    
    Private _EntryUserID As Nullable(Of Integer)
    
    Private _EntryDate As Nullable(Of Date)
    
    '''<summary>
    '''Create a new ProviderReminder object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="providerID">Initial value of the ProviderID property.</param>
    '''<param name="complianceEntry">Initial value of the ComplianceEntry property.</param>
    Public Shared Function CreateProviderReminder(ByVal id As Integer, ByVal providerID As Integer, ByVal complianceEntry As Boolean) As ProviderReminder
        ' The new object is not attached to any context. Assigning through the public setters
        ' below still raises the change reports, which has no tracking effect until the entity is
        ' attached.
        Dim newReminder As ProviderReminder = New ProviderReminder
        newReminder.ID = id
        newReminder.ProviderID = providerID
        ' Only ID, ProviderID and ComplianceEntry are assigned. For example,
        ' CreateProviderReminder(0, 12, False) returns a reminder whose DueDate, Description,
        ' SpecialistID and the other nullable values are Nothing.
        newReminder.ComplianceEntry = complianceEntry
        Return newReminder
    End Function
    
    '''<summary>
    '''There are no comments for Properties/ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Comparing first means that assigning the key its current value, such as setting ID
            ' to 5 when it is already 5, reports nothing. The framework rejects a key change on an
            ' entity the context tracks as Unchanged or Modified, so a different ID should be
            ' assigned only before the entity is attached or while it is Added.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                ' For a value type, SetValidValue returns the value as given; the call keeps every
                ' setter on the same pattern.
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/ProviderID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set
            ' Unlike ID, this setter reports even when the value is unchanged, so reassigning the
            ' same ProviderID on a tracked entity can still mark the property as modified.
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/SpecialistID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SpecialistID() As Nullable(Of Integer)
        Get
            Return Me._SpecialistID
        End Get
        Set
            ' Nothing passes through, because the nullable overload of SetValidValue accepts it
            ' for this IsNullable:=true column.
            Me.ReportPropertyChanging("SpecialistID")
            Me._SpecialistID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/DueDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DueDate() As Nullable(Of Date)
        Get
            Return Me._DueDate
        End Get
        Set
            ' DueDate and CompletionDate are independent values, and nothing in this class
            ' requires CompletionDate to be set after DueDate or to fall on or after it.
            Me.ReportPropertyChanging("DueDate")
            Me._DueDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DueDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/CompletionDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CompletionDate() As Nullable(Of Date)
        Get
            Return Me._CompletionDate
        End Get
        Set
            Me.ReportPropertyChanging("CompletionDate")
            Me._CompletionDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompletionDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/Description in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            ' The second argument, True, lets SetValidValue accept Nothing, matching
            ' IsNullable:=true on the attribute. With False, a Nothing string would raise a
            ' ConstraintException instead of being stored.
            Me._Description = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/ComplianceEntry in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ComplianceEntry() As Boolean
        Get
            Return Me._ComplianceEntry
        End Get
        Set
            ' Both True and False are written and reported; there is no Nothing state for this
            ' column.
            Me.ReportPropertyChanging("ComplianceEntry")
            Me._ComplianceEntry = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ComplianceEntry")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/UpdateUserID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/UpdateDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/EntryUserID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/EntryDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EntryDate() As Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set
            ' The date is stored exactly as given, time part included; nothing here rounds it or
            ' supplies a default.
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/Provider in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderReminder_tblProvider", "Provider")>  _
    Public Property Provider() As Provider
        Get
            ' Returns the Value of the EntityReference for this relationship and role. It is
            ' Nothing when the related Provider has not been loaded or attached, even if
            ' ProviderID holds a number.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderReminder_tblProvider", "Provider").Value
        End Get
        Set
            ' Assigning Value makes the RelationshipManager link this reminder to the given
            ' Provider, and assigning Nothing removes the link. The name must be in the same
            ' namespace-qualified form the getter uses.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderReminder_tblProvider", "Provider").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Provider in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderReminder_tblProvider", "Provider")
        End Get
        Set
            ' A Nothing reference is ignored, so it does not clear the relationship.
            ' InitializeRelatedReference attaches an existing EntityReference to this entity,
            ' which happens when a serialized graph is rebuilt through this DataMember property.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlnkProviderReminder_tblProvider", "Provider", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/Specialist in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderReminder_tlkpSpecialist", "Specialist")>  _
    Public Property Specialist() As Specialist
        Get
            ' Nothing is possible here for two reasons: SpecialistID is nullable, and the related
            ' Specialist may simply not be loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkProviderReminder_tlkpSpecialist", "Specialist").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkProviderReminder_tlkpSpecialist", "Specialist").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Specialist in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property SpecialistReference() As EntityReference(Of Specialist)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkProviderReminder_tlkpSpecialist", "Specialist")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Specialist)("CAREData.FK_tlnkProviderReminder_tlkpSpecialist", "Specialist", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/ProviderComplianceTasks in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderComplianceTask_tlnkProviderReminder", "ProviderComplianceTask")>  _
    Public Property ProviderComplianceTasks() As EntityCollection(Of ProviderComplianceTask)
        Get
            ' Returns the collection held by the RelationshipManager, so adding or removing a
            ' ProviderComplianceTask here changes the relationship that the context will save.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderComplianceTask)("CAREData.FK_tblProviderComplianceTask_tlnkProviderReminder", "ProviderComplianceTask")
        End Get
        Set
            ' As with the references, Nothing is ignored, so this setter cannot empty the
            ' collection; emptying is done with Remove or Clear on the collection the getter
            ' returns.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderComplianceTask)("CAREData.FK_tblProviderComplianceTask_tlnkProviderReminder", "ProviderComplianceTask", value)
            End If
        End Set
    End Property
    
End Class
