' Holds one row that joins a ProviderRequestForDocumentation to a ProviderRequiredDocument in the
' CAREData model, as an Entity Framework EntityObject. It stores its own key plus the integer IDs
' of the two rows it joins. It exposes each side both as the related entity and as its
' EntityReference, and all of them are resolved through the RelationshipManager by relationship
' name and role. Its link to the parent request uses the same relationship as the parent's
' required-documents collection, so the framework keeps both sides consistent when either one is
' changed. The factory sets all three non-nullable columns.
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


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderRequestForDocumentationRequiredDocument"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class ProviderRequestForDocumentationRequiredDocument
    Inherits EntityObject
    
    ''' <summary>
    ''' Entity key, the only property whose setter compares before reporting.
    ''' </summary>
    Private _ID As Integer
    
    ''' <summary>
    ''' Both joined IDs are non-nullable, so a detail always holds a request number and a document
    ''' number, each 0 until assigned. Nothing in this class stops two details from naming the same
    ''' pair.
    ''' </summary>
    Private _ProviderRequestForDocumentationID As Integer
    
    Private _ProviderRequiredDocumentID As Integer
    
    '''<summary>
    '''Create a new ProviderRequestForDocumentationRequiredDocument object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="providerRequestForDocumentationID">Initial value of the ProviderRequestForDocumentationID property.</param>
    '''<param name="providerRequiredDocumentID">Initial value of the ProviderRequiredDocumentID property.</param>
    Public Shared Function CreateProviderRequestForDocumentationRequiredDocument(ByVal id As Integer, ByVal providerRequestForDocumentationID As Integer, ByVal providerRequiredDocumentID As Integer) As ProviderRequestForDocumentationRequiredDocument
        Dim newRequiredDocument As ProviderRequestForDocumentationRequiredDocument = New ProviderRequestForDocumentationRequiredDocument
        newRequiredDocument.ID = id
        newRequiredDocument.ProviderRequestForDocumentationID = providerRequestForDocumentationID
        newRequiredDocument.ProviderRequiredDocumentID = providerRequiredDocumentID
        ' For example, (0, 7, 3) gives a detail that joins request 7 to required document 3. The
        ' navigation properties stay unresolved until the entity is attached or the related rows
        ' are loaded.
        Return newRequiredDocument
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
            ' Reassigning the same key reports nothing. A different key is refused by the
            ' framework once the context tracks the entity as Unchanged or Modified.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/ProviderRequestForDocumentationID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProviderRequestForDocumentationID() As Integer
        Get
            Return Me._ProviderRequestForDocumentationID
        End Get
        Set
            ' Reports even an unchanged value, so reassigning the same ID on a tracked entity can
            ' mark it as modified.
            Me.ReportPropertyChanging("ProviderRequestForDocumentationID")
            Me._ProviderRequestForDocumentationID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderRequestForDocumentationID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/ProviderRequiredDocumentID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProviderRequiredDocumentID() As Integer
        Get
            Return Me._ProviderRequiredDocumentID
        End Get
        Set
            ' Same unconditional reporting as the request ID. This number and the
            ' ProviderRequiredDocument navigation below describe the same link.
            Me.ReportPropertyChanging("ProviderRequiredDocumentID")
            Me._ProviderRequiredDocumentID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderRequiredDocumentID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/ProviderRequiredDocument in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderRequestDocumentationDetail_tlkpProviderRequiredDocu"& _ 
        "ment", "ProviderRequiredDocument")>  _
    Public Property ProviderRequiredDocument() As ProviderRequiredDocument
        Get
            ' The relationship name is split into two literals, and the joined text must match the
            ' attribute. The result is Nothing until the related document is loaded or attached.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderRequiredDocument)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlkpProviderRequiredDocu"& _ 
                    "ment", "ProviderRequiredDocument").Value
        End Get
        Set
            ' Assigning Value links this detail to the given document, and assigning Nothing
            ' removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderRequiredDocument)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlkpProviderRequiredDocu"& _ 
                    "ment", "ProviderRequiredDocument").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ProviderRequiredDocument in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderRequiredDocumentReference() As EntityReference(Of ProviderRequiredDocument)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderRequiredDocument)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlkpProviderRequiredDocu"& _ 
                    "ment", "ProviderRequiredDocument")
        End Get
        Set
            ' Nothing is ignored. A non-Nothing reference is attached to this entity, as when a
            ' serialized graph is rebuilt.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderRequiredDocument)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlkpProviderRequiredDocu"& _ 
                        "ment", "ProviderRequiredDocument", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/ProviderRequestForDocumentation in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderRequestDocumentationDetail_tlnkProviderRequestDocume"& _ 
        "ntation", "tlnkProviderRequestDocumentation")>  _
    Public Property ProviderRequestForDocumentation() As ProviderRequestForDocumentation
        Get
            ' The role named here is the opposite end of the relationship that the parent's
            ' ProviderRequestForDocumentationRequiredDocuments collection uses, and changing
            ' either string breaks navigation in both classes.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderRequestForDocumentation)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlnkProviderRequestDocume"& _ 
                    "ntation", "tlnkProviderRequestDocumentation").Value
        End Get
        Set
            ' Assigning a different request moves this detail: the framework removes it from the
            ' old request's collection and adds it to the new one.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderRequestForDocumentation)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlnkProviderRequestDocume"& _ 
                    "ntation", "tlnkProviderRequestDocumentation").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ProviderRequestForDocumentation in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderRequestForDocumentationReference() As EntityReference(Of ProviderRequestForDocumentation)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderRequestForDocumentation)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlnkProviderRequestDocume"& _ 
                    "ntation", "tlnkProviderRequestDocumentation")
        End Get
        Set
            ' Nothing is ignored rather than clearing the link to the parent request.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderRequestForDocumentation)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlnkProviderRequestDocume"& _ 
                        "ntation", "tlnkProviderRequestDocumentation", value)
            End If
        End Set
    End Property
    
End Class
