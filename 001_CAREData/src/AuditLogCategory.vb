' Defines the audit log category lookup entity as an Entity Framework EntityObject: an integer
' key, a required name and the audit log items grouped under the category. The scalar setters
' report each change to the owning context around the store. The items collection is resolved
' through the relationship manager by association and role name, and it pairs with the category
' reference on AuditLogItem.
Option Strict On
Option Explicit On

Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' There are no comments for CAREData.AuditLogCategory in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AuditLogCategory"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class AuditLogCategory
    Inherits EntityObject
    
    ''' <summary>
    ''' Returns a new category with its key and name set; the context only tracks it once it is
    ''' added or attached.
    ''' </summary>
    Public Shared Function CreateAuditLogCategory(id As Integer, name As String) As AuditLogCategory
        Dim entity As New AuditLogCategory()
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
            ' The equality check skips both notifications when the key is reassigned unchanged.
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
            ' Passing false makes SetValidValue throw on Nothing, which matches the
            ' IsNullable:=false attribute above.
            _Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' There are no comments for AuditLogItems in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpAuditLogItem_tlkpAuditLogCategory", "tlkpAuditLogItem")> _
    Public Property AuditLogItems() As EntityCollection(Of AuditLogItem)
        Get
            ' The association and role strings must match the CAREData model exactly; a mismatch
            ' fails at run time, not at compile time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AuditLogItem)("CAREData.FK_tlkpAuditLogItem_tlkpAuditLogCategory", "tlkpAuditLogItem")
        End Get
        Set(value As EntityCollection(Of AuditLogItem))
            ' Nothing is ignored, so an existing related collection is never cleared through this
            ' setter.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AuditLogItem)("CAREData.FK_tlkpAuditLogItem_tlkpAuditLogCategory", "tlkpAuditLogItem", value)
            End If
        End Set
    End Property

End Class
