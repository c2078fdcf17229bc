Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleCompliance")>
<Serializable()>
<DataContractAttribute(IsReference:=true)>
Public Class ScheduleCompliance
    Inherits EntityObject

    ''' <summary>
    ''' There are no comments for ScheduleCompliance in the schema.
    ''' </summary>
    Public Shared Function CreateScheduleCompliance(id As Integer, scheduleID As Integer, dueDate As Date) As ScheduleCompliance
        Dim newScheduleCompliance As New ScheduleCompliance()
        newScheduleCompliance.ID = id
        newScheduleCompliance.ScheduleID = scheduleID
        newScheduleCompliance.DueDate = dueDate
        Return newScheduleCompliance
    End Function

    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set
            If Not (Me._ID = Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' There are no comments for Property SourceScheduleComplianceID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SourceScheduleComplianceID As Global.System.Nullable(Of Integer)
        Get
            Return Me._SourceScheduleComplianceID
        End Get
        Set
            Me.ReportPropertyChanging("SourceScheduleComplianceID")
            Me._SourceScheduleComplianceID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("SourceScheduleComplianceID")
        End Set
    End Property
    Private _SourceScheduleComplianceID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property ScheduleID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ScheduleID As Integer
        Get
            Return Me._ScheduleID
        End Get
        Set
            Me.ReportPropertyChanging("ScheduleID")
            Me._ScheduleID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Integer

    ''' <summary>
    ''' There are no comments for Property SpecialistID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SpecialistID As Global.System.Nullable(Of Integer)
        Get
            Return Me._SpecialistID
        End Get
        Set
            Me.ReportPropertyChanging("SpecialistID")
            Me._SpecialistID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property DueDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DueDate As Date
        Get
            Return Me._DueDate
        End Get
        Set
            Me.ReportPropertyChanging("DueDate")
            Me._DueDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("DueDate")
        End Set
    End Property
    Private _DueDate As Date

    ''' <summary>
    ''' There are no comments for Property CompletionDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CompletionDate As Global.System.Nullable(Of Date)
        Get
            Return Me._CompletionDate
        End Get
        Set
            Me.ReportPropertyChanging("CompletionDate")
            Me._CompletionDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("CompletionDate")
        End Set
    End Property
    Private _CompletionDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property UpdateUserID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID As Global.System.Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property UpdateDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate As Global.System.Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property EntryUserID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID As Global.System.Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property EntryDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate As Global.System.Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Schedule in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleCompliance_tblSchedule", "Schedule")>
    Public Property Schedule As Schedule
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblScheduleCompliance_tblSchedule", "Schedule").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblScheduleCompliance_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for Schedule in the schema.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ScheduleReference As EntityReference(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblScheduleCompliance_tblSchedule", "Schedule")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblScheduleCompliance_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for Specialist in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleCompliance_tlkpSpecialist", "Specialist")>
    Public Property Specialist As Specialist
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblScheduleCompliance_tlkpSpecialist", "Specialist").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblScheduleCompliance_tlkpSpecialist", "Specialist").Value = value
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for Specialist in the schema.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property SpecialistReference As EntityReference(Of Specialist)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblScheduleCompliance_tlkpSpecialist", "Specialist")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Specialist)("CAREData.FK_tblScheduleCompliance_tlkpSpecialist", "Specialist", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for tblScheduleComplianceTask in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleComplianceTask_tblScheduleCompliance", "tblScheduleComplianceTask")>
    Public Property ScheduleComplianceTasks As EntityCollection(Of ScheduleComplianceTask)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleComplianceTask)("CAREData.FK_tblScheduleComplianceTask_tblScheduleCompliance", "tblScheduleComplianceTask")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleComplianceTask)("CAREData.FK_tblScheduleComplianceTask_tblScheduleCompliance", "tblScheduleComplianceTask", value)
            End If
        End Set
    End Property

End Class
