Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleComplianceTask")>
<Serializable()>
<DataContractAttribute(IsReference:=true)>
Public Class ScheduleComplianceTask
    Inherits EntityObject

    ''' <summary>
    ''' There are no comments for ScheduleComplianceTask in the schema.
    ''' </summary>
    Public Shared Function CreateScheduleComplianceTask(scheduleComplianceTaskID As Integer, scheduleComplianceID As Integer, complianceTaskID As Integer) As ScheduleComplianceTask
        Dim newScheduleComplianceTask As New ScheduleComplianceTask()
        newScheduleComplianceTask.ScheduleComplianceTaskID = scheduleComplianceTaskID
        newScheduleComplianceTask.ScheduleComplianceID = scheduleComplianceID
        newScheduleComplianceTask.ComplianceTaskID = complianceTaskID
        Return newScheduleComplianceTask
    End Function

    ''' <summary>
    ''' There are no comments for Property ScheduleComplianceTaskID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ScheduleComplianceTaskID As Integer
        Get
            Return Me._ScheduleComplianceTaskID
        End Get
        Set
            If (Me._ScheduleComplianceTaskID <> value) Then
                Me.ReportPropertyChanging("ScheduleComplianceTaskID")
                Me._ScheduleComplianceTaskID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ScheduleComplianceTaskID")
            End If
        End Set
    End Property
    Private _ScheduleComplianceTaskID As Integer

    ''' <summary>
    ''' There are no comments for Property ScheduleComplianceID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ScheduleComplianceID As Integer
        Get
            Return Me._ScheduleComplianceID
        End Get
        Set
            Me.ReportPropertyChanging("ScheduleComplianceID")
            Me._ScheduleComplianceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleComplianceID")
        End Set
    End Property
    Private _ScheduleComplianceID As Integer

    ''' <summary>
    ''' There are no comments for Property ComplianceTaskID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ComplianceTaskID As Integer
        Get
            Return Me._ComplianceTaskID
        End Get
        Set
            Me.ReportPropertyChanging("ComplianceTaskID")
            Me._ComplianceTaskID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ComplianceTaskID")
        End Set
    End Property
    Private _ComplianceTaskID As Integer

    ''' <summary>
    ''' There are no comments for Property Memo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Memo As String
        Get
            Return Me._Memo
        End Get
        Set
            Me.ReportPropertyChanging("Memo")
            Me._Memo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Memo")
        End Set
    End Property
    Private _Memo As String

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
            Me._CompletionDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompletionDate")
        End Set
    End Property
    Private _CompletionDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for tblScheduleCompliance in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleComplianceTask_tblScheduleCompliance", "tblScheduleCompliance")>
    Public Property ScheduleCompliance As ScheduleCompliance
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleCompliance)("CAREData.FK_tblScheduleComplianceTask_tblScheduleCompliance", "tblScheduleCompliance").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleCompliance)("CAREData.FK_tblScheduleComplianceTask_tblScheduleCompliance", "tblScheduleCompliance").Value = value
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for tblScheduleCompliance in the schema.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ScheduleComplianceReference As EntityReference(Of ScheduleCompliance)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleCompliance)("CAREData.FK_tblScheduleComplianceTask_tblScheduleCompliance", "tblScheduleCompliance")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleCompliance)("CAREData.FK_tblScheduleComplianceTask_tblScheduleCompliance", "tblScheduleCompliance", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for tlkpComplianceTask in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleComplianceTask_tlkpComplianceTask", "ComplianceTask")>
    Public Property ComplianceTask As ComplianceTask
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ComplianceTask)("CAREData.FK_tblScheduleComplianceTask_tlkpComplianceTask", "ComplianceTask").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ComplianceTask)("CAREData.FK_tblScheduleComplianceTask_tlkpComplianceTask", "ComplianceTask").Value = value
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for tlkpComplianceTask in the schema.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ComplianceTaskReference As EntityReference(Of ComplianceTask)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ComplianceTask)("CAREData.FK_tblScheduleComplianceTask_tlkpComplianceTask", "ComplianceTask")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ComplianceTask)("CAREData.FK_tblScheduleComplianceTask_tlkpComplianceTask", "ComplianceTask", value)
            End If
        End Set
    End Property

End Class
