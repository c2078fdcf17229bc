' Defines the audit log action lookup entity as an Entity Framework EntityObject: an integer key,
' a required name, and the audit log entries that point at the action. Each scalar setter reports
' the change to the owning context before and after storing it, so the context can record the
' edit. The entries collection has no backing field; it comes from the relationship manager, so
' its contents are whatever the context has loaded or attached.
Option Strict On
Option Explicit On

Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' There are no comments for CAREData.AuditLogAction in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AuditLogAction"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class AuditLogAction
    Inherits EntityObject
    
    ''' <summary>
    ''' Builds a detached action from both required values. A Nothing name throws inside the Name
    ''' setter, so CreateAuditLogAction(4, Nothing) never returns an entity.
    ''' </summary>
    Public Shared Function CreateAuditLogAction(id As Integer, name As String) As AuditLogAction
        Dim entity As New AuditLogAction()
        entity.ID = id
        entity.Name = name
        Return entity
    End Function

    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true), DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Only a real change reaches the notifications, so assigning the key its current value
            ' does nothing at all.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' There are no comments for Property Name in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' The false argument marks the string as non-nullable, so Nothing is rejected here
            ' instead of at save time.
            _Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' There are no comments for AuditLogEntries in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tlkpAuditLogAction", "tblAuditLog")> _
    Public Property AuditLogEntries() As EntityCollection(Of AuditLogEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tlkpAuditLogAction", "tblAuditLog")
        End Get
        Set(value As EntityCollection(Of AuditLogEntry))
            ' A Nothing collection is ignored, and the one the relationship manager already holds
            ' stays in place.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tlkpAuditLogAction", "tblAuditLog", value)
            End If
        End Set
    End Property

End Class
