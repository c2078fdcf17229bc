' Maps one image row that belongs to a certificate, for the Entity Framework object context.
' CertificateID holds the owner's key as a plain column. Certificate and CertificateReference
' reach that owner through the FK_tcertCertificateImage_tcertCertificate relationship, whose other
' end is Certificate.tcertCertificateImages. Scalar setters announce, validate and confirm each
' change for the tracker and PropertyChanged listeners, and only ID skips this when the value is
' unchanged.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CertificateImage")>
<DataContractAttribute(IsReference:=True)>
Public Class CertificateImage
    Inherits EntityObject

    ''' <summary>
    ''' Image, FamilyImage and ProviderImage are strings, so any image content must already be in
    ''' text form when it is assigned. EntryDate and EntryUserID stay Nothing until they are set.
    ''' </summary>
    Private _ID As Integer
    Private _CertificateID As Integer
    Private _Image As String
    Private _EntryDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _FamilyImage As String
    Private _ProviderImage As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Fills only the two non-nullable columns. Example: CreateCertificateImage(5, 12) gives ID 5
    ''' and CertificateID 12, with all three image strings, EntryDate and EntryUserID left Nothing.
    ''' No Certificate object is linked, so the Certificate property reads Nothing until the owner
    ''' is loaded or assigned.
    ''' </summary>
    Public Shared Function CreateCertificateImage(ByVal id As Integer, ByVal certificateID As Integer) As CertificateImage
        Return New CertificateImage() With {.ID = id, .CertificateID = certificateID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Equal values skip the change notices, so setting the key to its current value has no
            ' effect on tracking.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CertificateID() As Integer
        Get
            Return _CertificateID
        End Get
        Set(ByVal value As Integer)
            ' This setter only stores the number. It does not itself load or reassign the
            ' Certificate navigation property.
            ReportPropertyChanging("CertificateID")
            _CertificateID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CertificateID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Image() As String
        Get
            Return _Image
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Image")
            ' Passing True lets Nothing through unchanged, and an empty string stays distinct from
            ' Nothing.
            _Image = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Image")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate() As Nullable(Of DateTime)
        Get
            Return _EntryDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyImage() As String
        Get
            Return _FamilyImage
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FamilyImage")
            _FamilyImage = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyImage")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderImage() As String
        Get
            Return _ProviderImage
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProviderImage")
            _ProviderImage = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderImage")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertCertificateImage_tcertCertificate", "Certificate")>
    Public Property Certificate() As Certificate
        Get
            ' Reads the owner from the relationship manager, or Nothing if the owner has not been
            ' loaded or linked.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Certificate)("CAREData.FK_tcertCertificateImage_tcertCertificate", "Certificate").Value
        End Get
        Set(ByVal value As Certificate)
            ' Setting another certificate moves this image into that certificate's
            ' tcertCertificateImages and out of the previous owner's, because both sides share one
            ' relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Certificate)("CAREData.FK_tcertCertificateImage_tcertCertificate", "Certificate").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property CertificateReference() As EntityReference(Of Certificate)
        Get
            ' Gives callers the reference object, so they can Load the owner or read its
            ' EntityKey.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Certificate)("CAREData.FK_tcertCertificateImage_tcertCertificate", "Certificate")
        End Get
        Set(ByVal value As EntityReference(Of Certificate))
            ' Nothing is ignored. A non-null reference is adopted through
            ' InitializeRelatedReference, as when a serialized graph is restored.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Certificate)("CAREData.FK_tcertCertificateImage_tcertCertificate", "Certificate", value)
            End If
        End Set
    End Property

End Class
