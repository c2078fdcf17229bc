' Maps one task row under a family compliance record onto an Entity Framework ObjectContext
' entity, linking it to its family compliance record, a compliance task and a family reminder.
' Scalar values live in private fields behind properties whose setters call ReportPropertyChanging
' before each write and ReportPropertyChanged after it, so the change tracker sees the old value
' and then the new one. Relationship properties keep no fields of their own. They read and write
' through the RelationshipManager, passing the relationship name and target role given in their
' model attributes. CreateFamilyComplianceTask fills only the non-nullable scalars of a new
' instance.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<Serializable()>  _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyComplianceTask")>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class FamilyComplianceTask
    Inherits EntityObject
    
    ''' <summary>
    ''' Backing field for the entity key, and only the ID setter writes it.
    ''' </summary>
    Private _ID As Integer
    
    ''' <summary>
    ''' Holds Nothing while no completion date is stored, which matches the nullable column declared
    ''' on the property.
    ''' </summary>
    Private _CompletionDate As Nullable(Of Date)
    
    Private _Memo As String
    
    Private _FamilyComplianceID As Integer
    
    Private _ComplianceTaskID As Integer
    
    ''' <summary>
    ''' Sets only the three non-nullable scalars. CompletionDate and Memo stay Nothing, and no
    ''' related entity is attached, so callers link FamilyCompliance, ComplianceTask or
    ''' FamilyReminder separately. For example, CreateFamilyComplianceTask(0, 5, 3) returns an
    ''' unattached task with ID 0, FamilyComplianceID 5 and ComplianceTaskID 3.
    ''' </summary>
    Public Shared Function CreateFamilyComplianceTask(id As Integer, familyComplianceID As Integer, complianceTaskID As Integer) As FamilyComplianceTask
        Dim familyComplianceTask As New FamilyComplianceTask
        familyComplianceTask.ID = id
        familyComplianceTask.FamilyComplianceID = familyComplianceID
        familyComplianceTask.ComplianceTaskID = complianceTaskID
        Return familyComplianceTask
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Assigning the key's current value does nothing and raises no notifications. The
            ' other setters in this class raise both notifications even when the value is
            ' unchanged.
            If (Me._ID <> value) Then
                ' The order Changing, write, Changed must hold, because the tracker captures the
                ' original value on Changing and the new one on Changed.
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property CompletionDate() As Nullable(Of Date)
        Get
            Return Me._CompletionDate
        End Get
        Set
            ' There is no equality check here, so assigning the date already stored still raises
            ' both change notifications.
            Me.ReportPropertyChanging("CompletionDate")
            Me._CompletionDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompletionDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property Memo() As String
        Get
            Return Me._Memo
        End Get
        Set
            Me.ReportPropertyChanging("Memo")
            ' The second argument, true, lets Nothing through, matching IsNullable:=true on this
            ' property. A non-nullable string would reject Nothing instead.
            Me._Memo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Memo")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()>  _
    Public Property FamilyComplianceID() As Integer
        Get
            Return Me._FamilyComplianceID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyComplianceID")
            Me._FamilyComplianceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyComplianceID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()>  _
    Public Property ComplianceTaskID() As Integer
        Get
            Return Me._ComplianceTaskID
        End Get
        Set
            Me.ReportPropertyChanging("ComplianceTaskID")
            Me._ComplianceTaskID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ComplianceTaskID")
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyComplianceTask_tblFamilyCompliance", "tblFamilyCompliance")>  _
    Public Property FamilyCompliance() As FamilyCompliance
        Get
            ' Returns the FamilyCompliance held by this relationship's reference, or Nothing when
            ' no related entity is set.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyCompliance)("CAREData.FK_tblFamilyComplianceTask_tblFamilyCompliance", "tblFamilyCompliance").Value
        End Get
        Set
            ' Replaces the related FamilyCompliance. Assigning Nothing removes the relationship.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyCompliance)("CAREData.FK_tblFamilyComplianceTask_tblFamilyCompliance", "tblFamilyCompliance").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyComplianceReference() As EntityReference(Of FamilyCompliance)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyCompliance)("CAREData.FK_tblFamilyComplianceTask_tblFamilyCompliance", "tblFamilyCompliance")
        End Get
        Set
            ' Nothing is ignored, so this setter can never clear the reference. A non-null
            ' reference is handed to InitializeRelatedReference, which lets a reference restored
            ' from its DataMember value be attached to this entity.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyCompliance)("CAREData.FK_tblFamilyComplianceTask_tblFamilyCompliance", "tblFamilyCompliance", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyComplianceTask_tlkpComplianceTask", "tlkpComplianceTask")>  _
    Public Property ComplianceTask() As ComplianceTask
        Get
            ' Works the same way as FamilyCompliance but follows the compliance task relationship.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ComplianceTask)("CAREData.FK_tblFamilyComplianceTask_tlkpComplianceTask", "tlkpComplianceTask").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ComplianceTask)("CAREData.FK_tblFamilyComplianceTask_tlkpComplianceTask", "tlkpComplianceTask").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ComplianceTaskReference() As EntityReference(Of ComplianceTask)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ComplianceTask)("CAREData.FK_tblFamilyComplianceTask_tlkpComplianceTask", "tlkpComplianceTask")
        End Get
        Set
            ' Like FamilyComplianceReference, this ignores Nothing and initializes only with a
            ' non-null reference.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ComplianceTask)("CAREData.FK_tblFamilyComplianceTask_tlkpComplianceTask", "tlkpComplianceTask", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyComplianceTask_tlnkFamilyReminder", "tlnkFamilyReminder")>  _
    Public Property FamilyReminder() As FamilyReminder
        Get
            ' No scalar ID field for the reminder exists in this class, so this navigation
            ' property is the only way to reach the linked FamilyReminder.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyReminder)("CAREData.FK_tblFamilyComplianceTask_tlnkFamilyReminder", "tlnkFamilyReminder").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyReminder)("CAREData.FK_tblFamilyComplianceTask_tlnkFamilyReminder", "tlnkFamilyReminder").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyReminderReference() As EntityReference(Of FamilyReminder)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyReminder)("CAREData.FK_tblFamilyComplianceTask_tlnkFamilyReminder", "tlnkFamilyReminder")
        End Get
        Set
            ' Nothing is ignored here as well, so the reminder link can be cleared only through
            ' the FamilyReminder property.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyReminder)("CAREData.FK_tblFamilyComplianceTask_tlnkFamilyReminder", "tlnkFamilyReminder", value)
            End If
        End Set
    End Property
    
End Class
