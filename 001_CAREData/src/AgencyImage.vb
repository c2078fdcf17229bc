' Entity for tblAgencyImage (an agency's logo and two signature images); columns as the mapping views give them.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The EDM attribute ties this class to the CAREData.AgencyImage entity type, which the mapping
''' matches by that namespace and name. IsReference on the data contract makes a serializer write an
''' entity that appears twice in one object graph only once, and refer to it afterwards.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AgencyImage"),  _
 DataContract(IsReference:=true)>  _
Public Class AgencyImage
    Inherits EntityObject
    
    ''' <summary>
    ''' ID is the entity key. The setter compares first and reports a change only when the value
    ''' differs, because Entity Framework rejects a change report on the key of an attached entity.
    ''' Assigning the current ID again does nothing, while assigning a different ID to a tracked
    ''' entity throws.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AgencyID() As Integer
        Get
            Return Me._AgencyID
        End Get
        Set
            ' Unlike ID, the non-key setters do not compare. Every assignment, even of the current
            ' value, goes through the changing/changed pair.
            Me.ReportPropertyChanging("AgencyID")
            Me._AgencyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AgencyID")
        End Set
    End Property
    Private _AgencyID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ImageType() As String
        Get
            Return Me._ImageType
        End Get
        Set
            Me.ReportPropertyChanging("ImageType")
            ' Passing true lets Nothing through; any other string, empty included, is kept as
            ' given.
            Me._ImageType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ImageType")
        End Set
    End Property
    Private _ImageType As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Image() As Byte()
        Get
            ' GetValidValue hands back a copy of the stored array, so editing the bytes of what
            ' the getter returns leaves the entity unchanged. To replace the image, assign a whole
            ' new array.
            Return StructuralObject.GetValidValue(Me._Image)
        End Get
        Set
            Me.ReportPropertyChanging("Image")
            Me._Image = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Image")
        End Set
    End Property
    Private _Image As Byte()
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Signature1Type() As String
        Get
            Return Me._Signature1Type
        End Get
        Set
            Me.ReportPropertyChanging("Signature1Type")
            Me._Signature1Type = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Signature1Type")
        End Set
    End Property
    Private _Signature1Type As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Signature2Type() As String
        Get
            Return Me._Signature2Type
        End Get
        Set
            Me.ReportPropertyChanging("Signature2Type")
            Me._Signature2Type = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Signature2Type")
        End Set
    End Property
    Private _Signature2Type As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Signature1() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._Signature1)
        End Get
        Set
            Me.ReportPropertyChanging("Signature1")
            ' Each image and its Type string are set separately, and nothing in this class keeps
            ' them consistent. A signature can therefore be stored with no type, or a type with no
            ' signature.
            Me._Signature1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Signature1")
        End Set
    End Property
    Private _Signature1 As Byte()
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Signature2() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._Signature2)
        End Get
        Set
            Me.ReportPropertyChanging("Signature2")
            Me._Signature2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Signature2")
        End Set
    End Property
    Private _Signature2 As Byte()
End Class
