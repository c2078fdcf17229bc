' Describes a required-document row as an Entity Framework EntityObject, with a code, an English
' and a Spanish name, a portal code and an Inactive flag. Scalar writes are wrapped in
' ReportPropertyChanging and ReportPropertyChanged, so the ObjectContext tracks them. The shared
' factory sets only the two non-nullable columns. FamilyNOARequiredDocuments exposes, through the
' RelationshipManager, the tlnkFamilyNOARequiredDocument entities on the other side of
' FK_tlnkFamilyNOARequiredDocument_tlkpRequiredDocument.
Option Strict On

Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyRequiredDocument"),
 Serializable(),
 DataContract(IsReference:=True)>
Public Class FamilyRequiredDocument
    Inherits EntityObject

    ''' <summary>
    ''' ID and Inactive are the only columns marked IsNullable:=False, so they are the only factory
    ''' parameters. Code, Name, NameSpanish and PortalCode start as Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyRequiredDocument(id As Integer, inactive As Boolean) As FamilyRequiredDocument
        Dim familyRequiredDocument As New FamilyRequiredDocument With {.ID = id, .Inactive = inactive}
        Return familyRequiredDocument
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Reporting only on a real change keeps repeated assignments of the same key from
            ' reaching the change tracker. A differing key on a tracked, non-Added entity is
            ' rejected by Entity Framework.
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set(value As String)
            ' Code, Name, NameSpanish and PortalCode all pass True as isNullable, so each accepts
            ' Nothing. None is trimmed, length-checked or checked for uniqueness here.
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property NameSpanish() As String
        Get
            Return Me._NameSpanish
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("NameSpanish")
            Me._NameSpanish = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NameSpanish")
        End Set
    End Property
    Private _NameSpanish As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property PortalCode() As String
        Get
            Return Me._PortalCode
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("PortalCode")
            Me._PortalCode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PortalCode")
        End Set
    End Property
    Private _PortalCode As String

    ''' <summary>
    ''' Non-nullable, so a plain New yields False. This class only stores the flag and applies no
    ''' filtering by it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Inactive() As Boolean
        Get
            Return Me._Inactive
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Inactive")
            Me._Inactive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Inactive")
        End Set
    End Property
    Private _Inactive As Boolean

    ''' <summary>
    ''' The collection comes from the RelationshipManager, so adding to it links a
    ''' tlnkFamilyNOARequiredDocument to this row. Reading it does not load the linked entities.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOARequiredDocument_tlkpRequiredDocument", "tlnkFamilyNOARequiredDocument")>
    Public Property FamilyNOARequiredDocuments() As EntityCollection(Of tlnkFamilyNOARequiredDocument)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of tlnkFamilyNOARequiredDocument)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlkpRequiredDocument", "tlnkFamilyNOARequiredDocument")
        End Get
        Set(value As EntityCollection(Of tlnkFamilyNOARequiredDocument))
            ' Nothing is ignored. Otherwise the supplied collection is bound through
            ' InitializeRelatedCollection, as when the serializer assigns this DataMember.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of tlnkFamilyNOARequiredDocument)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlkpRequiredDocument", "tlnkFamilyNOARequiredDocument", value)
            End If
        End Set
    End Property

End Class
