Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="MELRATIA9600"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class MELRATIA9600
    Inherits EntityObject
    
    '''<summary>
    '''Create a new MELRATIA9600 object.
    '''</summary>
    '''<param name="iD">Initial value of the ID property.</param>
    '''<param name="familyID">Initial value of the FamilyID property.</param>
    Public Shared Function CreateMELRATIA9600(ByVal iD As Integer, ByVal familyID As Integer) As MELRATIA9600
        ' The factory requires ID and FamilyID. All dates, flags and status bytes start as
        ' Nothing.
        Dim newReport As MELRATIA9600 = New MELRATIA9600()
        newReport.ID = iD
        newReport.FamilyID = familyID
        Return newReport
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
            ' The key is reported as changed only when it differs, since a reported key change on
            ' a tracked entity throws.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property FamilyID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set
            ' FamilyID cannot be Nothing. A report built with New instead of the factory carries
            ' FamilyID 0 until it is assigned.
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer
    
    '''<summary>
    '''There are no comments for Property EffectiveDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EffectiveDate() As Nullable(Of Date)
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property ApplicationType in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ApplicationType() As Nullable(Of Byte)
        Get
            Return Me._ApplicationType
        End Get
        Set
            Me.ReportPropertyChanging("ApplicationType")
            ' ApplicationType, PrintAddress and SectionVIIEligibilityStatus each hold 0 to 255 or
            ' Nothing, and Nothing is stored as distinct from 0.
            Me._ApplicationType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ApplicationType")
        End Set
    End Property
    Private _ApplicationType As Nullable(Of Byte)
    
    '''<summary>
    '''There are no comments for Property PrintAddress in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PrintAddress() As Nullable(Of Byte)
        Get
            Return Me._PrintAddress
        End Get
        Set
            Me.ReportPropertyChanging("PrintAddress")
            Me._PrintAddress = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrintAddress")
        End Set
    End Property
    Private _PrintAddress As Nullable(Of Byte)
    
    '''<summary>
    '''There are no comments for Property SectionVIIEligibilityStatus in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIIEligibilityStatus() As Nullable(Of Byte)
        Get
            Return Me._SectionVIIEligibilityStatus
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIIEligibilityStatus")
            Me._SectionVIIEligibilityStatus = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIIEligibilityStatus")
        End Set
    End Property
    Private _SectionVIIEligibilityStatus As Nullable(Of Byte)
    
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
    '''There are no comments for Property SignedInPortal in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SignedInPortal() As Nullable(Of Boolean)
        Get
            Return Me._SignedInPortal
        End Get
        Set
            ' These Boolean flags have three states: Nothing, False and True. Code that needs a
            ' definite answer must decide how to treat Nothing.
            Me.ReportPropertyChanging("SignedInPortal")
            Me._SignedInPortal = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SignedInPortal")
        End Set
    End Property
    Private _SignedInPortal As Nullable(Of Boolean)
    
    '''<summary>
    '''There are no comments for Property SignedByStaff in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SignedByStaff() As Nullable(Of Boolean)
        Get
            Return Me._SignedByStaff
        End Get
        Set
            Me.ReportPropertyChanging("SignedByStaff")
            Me._SignedByStaff = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SignedByStaff")
        End Set
    End Property
    Private _SignedByStaff As Nullable(Of Boolean)
    
    '''<summary>
    '''There are no comments for Property ExcludePrivateScheduleHours in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ExcludePrivateScheduleHours() As Nullable(Of Boolean)
        Get
            Return Me._ExcludePrivateScheduleHours
        End Get
        Set
            Me.ReportPropertyChanging("ExcludePrivateScheduleHours")
            ' Like the other non-key setters, this reports a change even when the value is
            ' unchanged.
            Me._ExcludePrivateScheduleHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ExcludePrivateScheduleHours")
        End Set
    End Property
    Private _ExcludePrivateScheduleHours As Nullable(Of Boolean)
    
    '''<summary>
    '''There are no comments for MELRATIA9600ReportImage in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tbl9600ReportImage_tbl9600Report", "tbl9600ReportImage")>  _
    Public Property MELRATIA9600ReportImage() As EntityCollection(Of MELRATIA9600Image)
        Get
            ' This is the other end of the MELRATIA9600Image.MELRATIA9600Report relationship. Adding an
            ' image here links that image to this report on its side as well. XmlSerializer and
            ' SOAP skip this collection.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of MELRATIA9600Image)("CAREData.FK_tbl9600ReportImage_tbl9600Report", "tbl9600ReportImage")
        End Get
        Set
            ' Nothing is ignored, so an absent collection never clears the images already related.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of MELRATIA9600Image)("CAREData.FK_tbl9600ReportImage_tbl9600Report", "tbl9600ReportImage", value)
            End If
        End Set
    End Property
End Class
