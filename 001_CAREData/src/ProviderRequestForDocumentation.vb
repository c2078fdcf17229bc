' Maps one ProviderRequestForDocumentation row of the CAREData model onto an Entity Framework
' EntityObject, using the same tracked-setter pattern: each scalar write is wrapped in
' ReportPropertyChanging and ReportPropertyChanged so the object context can record what changed.
' The request links upward to one Provider through one named relationship and downward to its
' ProviderRequestForDocumentationRequiredDocument rows through another. Both navigation properties
' go through the RelationshipManager rather than fields. CreateProviderRequestForDocumentation
' takes every non-nullable column, so an instance built by it has all required values set before
' it is added to a context.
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


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderRequestForDocumentation"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class ProviderRequestForDocumentation
    Inherits EntityObject
    
    ''' <summary>
    ''' Entity key. Only its setter compares before reporting a change.
    ''' </summary>
    Private _ID As Integer
    
    Private _ProviderID As Integer
    
    ''' <summary>
    ''' CreationDate and EffectiveDate are non-nullable Date values, so an instance built with New
    ''' instead of the factory holds Date.MinValue in both until they are assigned.
    ''' </summary>
    Private _CreationDate As Date
    
    Private _EffectiveDate As Date
    
    Private _Notes As String
    
    ''' <summary>
    ''' Stored as a Byte, so only 0 through 255 fit. This class gives no meaning to the individual
    ''' values.
    ''' </summary>
    Private _PrintAddress As Byte
    
    ''' <summary>
    ''' A three-state flag: True, False or Nothing, and Nothing is written as NULL rather than as
    ''' False.
    ''' </summary>
    Private _Spanish As Nullable(Of Boolean)
    
    Private _UserID As Nullable(Of Integer)
    
    Private _TemplateID As Nullable(Of Integer)
    
    ''' <summary>
    ''' TemplateID and TemplateTypeID are separate nullable values, and nothing here keeps them
    ''' consistent with each other.
    ''' </summary>
    Private _TemplateTypeID As Nullable(Of Integer)
    
    '''<summary>
    '''Create a new ProviderRequestForDocumentation object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="providerID">Initial value of the ProviderID property.</param>
    '''<param name="creationDate">Initial value of the CreationDate property.</param>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    '''<param name="printAddress">Initial value of the PrintAddress property.</param>
    Public Shared Function CreateProviderRequestForDocumentation(ByVal id As Integer, ByVal providerID As Integer, ByVal creationDate As Date, ByVal effectiveDate As Date, ByVal printAddress As Byte) As ProviderRequestForDocumentation
        Dim newRequest As ProviderRequestForDocumentation = New ProviderRequestForDocumentation
        newRequest.ID = id
        newRequest.ProviderID = providerID
        newRequest.CreationDate = creationDate
        newRequest.EffectiveDate = effectiveDate
        ' All five required values go through the setters. For example, (0, 12, Today, Today, 1)
        ' gives a request whose Notes, Spanish, UserID, TemplateID and TemplateTypeID are still
        ' Nothing.
        newRequest.PrintAddress = printAddress
        Return newRequest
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
            ' Skips the change reports when the same key is reassigned. Changing the key of an
            ' entity the context already tracks as Unchanged or Modified is refused by the
            ' framework.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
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
            ' Reports even when the value is unchanged, so reassigning the same ProviderID on a
            ' tracked entity can mark it as modified.
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/CreationDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CreationDate() As Date
        Get
            Return Me._CreationDate
        End Get
        Set
            ' No rule here ties CreationDate to EffectiveDate; either may be earlier than the
            ' other.
            Me.ReportPropertyChanging("CreationDate")
            Me._CreationDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreationDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/EffectiveDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EffectiveDate() As Date
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/Notes in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set
            Me.ReportPropertyChanging("Notes")
            ' True allows a Nothing Notes value, matching the nullable column; with False, Nothing
            ' would raise a ConstraintException.
            Me._Notes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Notes")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/PrintAddress in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PrintAddress() As Byte
        Get
            Return Me._PrintAddress
        End Get
        Set
            Me.ReportPropertyChanging("PrintAddress")
            ' Assigning the Byte cannot fail at this point. An out-of-range number fails earlier,
            ' at the caller's conversion: with Option Strict Off, passing the Integer 300 raises
            ' an OverflowException before this setter runs.
            Me._PrintAddress = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrintAddress")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/Spanish in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Spanish() As Nullable(Of Boolean)
        Get
            Return Me._Spanish
        End Get
        Set
            Me.ReportPropertyChanging("Spanish")
            ' Nothing is stored and reported like True or False, so clearing the flag is a tracked
            ' change too.
            Me._Spanish = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Spanish")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/UserID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserID() As Nullable(Of Integer)
        Get
            Return Me._UserID
        End Get
        Set
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/TemplateID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TemplateID() As Nullable(Of Integer)
        Get
            Return Me._TemplateID
        End Get
        Set
            Me.ReportPropertyChanging("TemplateID")
            Me._TemplateID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TemplateID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/TemplateTypeID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TemplateTypeID() As Nullable(Of Integer)
        Get
            Return Me._TemplateTypeID
        End Get
        Set
            Me.ReportPropertyChanging("TemplateTypeID")
            Me._TemplateTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TemplateTypeID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/Provider in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderRequestDocumentation_tblProvider", "Provider")>  _
    Public Property Provider() As Provider
        Get
            ' Returns the related Provider, or Nothing when it has not been loaded or attached,
            ' whatever ProviderID holds.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderRequestDocumentation_tblProvider", "Provider").Value
        End Get
        Set
            ' Assigning Value links this request to the given Provider, and assigning Nothing
            ' removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderRequestDocumentation_tblProvider", "Provider").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Provider in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderRequestDocumentation_tblProvider", "Provider")
        End Get
        Set
            ' A Nothing reference is ignored. Otherwise the given EntityReference is attached to
            ' this entity, as happens when a serialized graph is rebuilt.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlnkProviderRequestDocumentation_tblProvider", "Provider", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Properties/ProviderRequestForDocumentationRequiredDocuments in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderRequestDocumentationDetail_tlnkProviderRequestDocume" & _ 
        "ntation", "tlnkProviderRequestDocumentationDetail")>  _
    Public Property ProviderRequestForDocumentationRequiredDocuments() As EntityCollection(Of ProviderRequestForDocumentationRequiredDocument)
        Get
            ' The relationship name is split across two literals joined with &, and the joined
            ' text must stay identical to the attribute above.
            ' ProviderRequestForDocumentationRequiredDocument uses the same relationship with the
            ' opposite role, so adding a detail to this collection also sets that detail's link
            ' back to this request.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderRequestForDocumentationRequiredDocument)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlnkProviderRequestDocume"& _ 
                    "ntation", "tlnkProviderRequestDocumentationDetail")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' Nothing is ignored, so this setter cannot clear the details; removing them goes
                ' through the collection the getter returns.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderRequestForDocumentationRequiredDocument)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlnkProviderRequestDocume"& _ 
                        "ntation", "tlnkProviderRequestDocumentationDetail", value)
            End If
        End Set
    End Property
    
End Class
