' Defines the Entity Framework entity for a compliance task lookup row: a key, an optional name
' and code, and three flags saying whether the task applies to families, providers and schedules.
' Scalar setters bracket each assignment with change reports, so the inherited EntityObject
' tracker sees every edit. Three collection navigation properties expose the family, provider and
' schedule task rows that point at this task. Those collections live in the relationship manager,
' looked up by relationship and role name, and are not stored in fields of this class.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ComplianceTask")>
<DataContractAttribute(IsReference:=True)>
Public Class ComplianceTask
    Inherits EntityObject

    Private _ID As Integer
    Private _Name As String
    Private _Family As Boolean
    Private _Provider As Boolean
    Private _Schedule As Boolean
    Private _Code As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Only the key and the three non-nullable flags are set, and Name and Code stay Nothing, which
    ''' their mapping permits.
    ''' </summary>
    Public Shared Function CreateComplianceTask(id As Integer, family As Boolean, provider As Boolean, schedule As Boolean) As ComplianceTask
        Return New ComplianceTask() With {.ID = id, .Family = family, .Provider = provider, .Schedule = schedule}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Notification is skipped when the key value is unchanged; every other setter here
            ' reports even when the value is the same.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' SetValidValue with isNullable True accepts Nothing, matching the IsNullable:=True
            ' mapping, so Name may be cleared.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Family() As Boolean
        Get
            Return _Family
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Family")
            ' Family, Provider and Schedule are set independently, so a single task can carry any
            ' combination of the three flags.
            _Family = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Family")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Provider() As Boolean
        Get
            Return _Provider
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Provider")
            _Provider = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Provider")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Schedule() As Boolean
        Get
            Return _Schedule
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Schedule")
            _Schedule = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Schedule")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the live EntityCollection owned by the relationship manager. Adding or
    ''' removing items on it changes relationships that the context tracks, and the XmlIgnore and
    ''' SoapIgnore attributes keep the collection out of XML and SOAP output.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyComplianceTask_tlkpComplianceTask", "tblFamilyComplianceTask")>
    Public Property FamilyComplianceTasks() As EntityCollection(Of FamilyComplianceTask)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyComplianceTask)("CAREData.FK_tblFamilyComplianceTask_tlkpComplianceTask", "tblFamilyComplianceTask")
        End Get
        Set(value As EntityCollection(Of FamilyComplianceTask))
            ' Assigning Nothing does nothing. A non-null collection is attached through
            ' InitializeRelatedCollection rather than merged item by item, which lets a
            ' deserialized collection rejoin this entity.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyComplianceTask)("CAREData.FK_tblFamilyComplianceTask_tlkpComplianceTask", "tblFamilyComplianceTask", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderComplianceTask_tlkpComplianceTask", "tblProviderComplianceTask")>
    Public Property ProviderComplianceTasks() As EntityCollection(Of ProviderComplianceTask)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderComplianceTask)("CAREData.FK_tblProviderComplianceTask_tlkpComplianceTask", "tblProviderComplianceTask")
        End Get
        Set(value As EntityCollection(Of ProviderComplianceTask))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderComplianceTask)("CAREData.FK_tblProviderComplianceTask_tlkpComplianceTask", "tblProviderComplianceTask", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleComplianceTask_tlkpComplianceTask", "tblScheduleComplianceTask")>
    Public Property tblScheduleComplianceTasks() As EntityCollection(Of ScheduleComplianceTask)
        Get
            ' The relationship and role strings must match the model exactly, and the property
            ' name is kept as declared.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleComplianceTask)("CAREData.FK_tblScheduleComplianceTask_tlkpComplianceTask", "tblScheduleComplianceTask")
        End Get
        Set(value As EntityCollection(Of ScheduleComplianceTask))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleComplianceTask)("CAREData.FK_tblScheduleComplianceTask_tlkpComplianceTask", "tblScheduleComplianceTask", value)
            End If
        End Set
    End Property
End Class
