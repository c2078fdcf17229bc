Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="MELRATIA9600Image"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class MELRATIA9600Image
    Inherits EntityObject
    
    '''<summary>
    '''Create a new MELRATIA9600Image object.
    '''</summary>
    '''<param name="iD">Initial value of the ID property.</param>
    '''<param name="c9600ReportID">Initial value of the C9600ReportID property.</param>
    Public Shared Function CreateMELRATIA9600Image(ByVal iD As Integer, ByVal c9600ReportID As Integer) As MELRATIA9600Image
        ' Only ID and C9600ReportID are non-nullable, so the factory takes just those two. Every
        ' other field, and the MELRATIA9600Report link, stays Nothing until it is set.
        Dim newImage As MELRATIA9600Image = New MELRATIA9600Image()
        newImage.ID = iD
        newImage.C9600ReportID = c9600ReportID
        Return newImage
    End Function
    
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' The key is reported as changed only when the value really differs. Entity Framework
            ' throws when a key property of a tracked entity reports a change, so this check lets
            ' a same-value assignment, as during deserialization, pass without error.
            If (Me._ID <> value) Then
                ' Changing must be raised before the field is written so the state manager can
                ' capture the old value as the original. Raising it after would record the new
                ' value as original, and the change would not be saved.
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property C9600ReportID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property C9600ReportID() As Integer
        Get
            Return Me._C9600ReportID
        End Get
        Set
            ' Unlike ID, this setter reports a change even when the value is the same. That marks
            ' the column modified, so it is included in the next update.
            Me.ReportPropertyChanging("C9600ReportID")
            Me._C9600ReportID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("C9600ReportID")
        End Set
    End Property
    Private _C9600ReportID As Integer
    
    '''<summary>
    '''There are no comments for Property Image in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Image() As String
        Get
            Return Me._Image
        End Get
        Set
            Me.ReportPropertyChanging("Image")
            ' Passing true lets Nothing through, so the image text may be absent.
            Me._Image = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Image")
        End Set
    End Property
    Private _Image As String
    
    '''<summary>
    '''There are no comments for Property EntryDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EntryDate() As Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property EntryUserID in the schema.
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
    Private _EntryUserID As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property IPAddress in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IPAddress() As String
        Get
            Return Me._IPAddress
        End Get
        Set
            Me.ReportPropertyChanging("IPAddress")
            Me._IPAddress = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("IPAddress")
        End Set
    End Property
    Private _IPAddress As String
    
    '''<summary>
    '''There are no comments for Property FamilyImage in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FamilyImage() As String
        Get
            Return Me._FamilyImage
        End Get
        Set
            Me.ReportPropertyChanging("FamilyImage")
            Me._FamilyImage = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FamilyImage")
        End Set
    End Property
    Private _FamilyImage As String
    
    '''<summary>
    '''There are no comments for Property ParentASignatureDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ParentASignatureDate() As Nullable(Of Date)
        Get
            Return Me._ParentASignatureDate
        End Get
        Set
            Me.ReportPropertyChanging("ParentASignatureDate")
            Me._ParentASignatureDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ParentASignatureDate")
        End Set
    End Property
    Private _ParentASignatureDate As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property ParentBSignatureDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ParentBSignatureDate() As Nullable(Of Date)
        Get
            Return Me._ParentBSignatureDate
        End Get
        Set
            Me.ReportPropertyChanging("ParentBSignatureDate")
            Me._ParentBSignatureDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ParentBSignatureDate")
        End Set
    End Property
    Private _ParentBSignatureDate As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property ParentBSignature in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ParentBSignature() As String
        Get
            Return Me._ParentBSignature
        End Get
        Set
            Me.ReportPropertyChanging("ParentBSignature")
            Me._ParentBSignature = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ParentBSignature")
        End Set
    End Property
    Private _ParentBSignature As String
    
    '''<summary>
    '''There are no comments for Property ParentInitials in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ParentInitials() As String
        Get
            Return Me._ParentInitials
        End Get
        Set
            Me.ReportPropertyChanging("ParentInitials")
            Me._ParentInitials = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ParentInitials")
        End Set
    End Property
    Private _ParentInitials As String
    
    '''<summary>
    '''There are no comments for MELRATIA9600Report in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tbl9600ReportImage_tbl9600Report", "tbl9600Report")>  _
    Public Property MELRATIA9600Report() As MELRATIA9600
        Get
            ' This may be Nothing until the related report is set or loaded through
            ' MELRATIA9600ReportReference. XmlSerializer and SOAP skip this link, so only
            ' data-contract serialization carries it. IsReference on the class lets the
            ' report-image cycle serialize without endless recursion.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MELRATIA9600)("CAREData.FK_tbl9600ReportImage_tbl9600Report", "tbl9600Report").Value
        End Get
        Set
            ' Assigning Nothing removes this image's link to its report in the relationship
            ' manager.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MELRATIA9600)("CAREData.FK_tbl9600ReportImage_tbl9600Report", "tbl9600Report").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for MELRATIA9600Report in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property MELRATIA9600ReportReference() As EntityReference(Of MELRATIA9600)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MELRATIA9600)("CAREData.FK_tbl9600ReportImage_tbl9600Report", "tbl9600Report")
        End Get
        Set
            ' Nothing is ignored, so a caller or deserializer that supplies no reference leaves
            ' the existing one in place rather than clearing it.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MELRATIA9600)("CAREData.FK_tbl9600ReportImage_tbl9600Report", "tbl9600Report", value)
            End If
        End Set
    End Property
End Class
