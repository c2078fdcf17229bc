' Maps a lookup row of certificate report types: a key, a required name and a Show flag. Its
' Certificates collection is the other end of the relationship that
' Certificate.CertificateReportType uses. The setters follow the announce, validate, confirm
' order, so changes reach the Entity Framework tracker and PropertyChanged listeners, and ID skips
' the notices when unchanged.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CertificateReportType")>
<DataContractAttribute(IsReference:=True)>
Public Class CertificateReportType
    Inherits EntityObject

    Private _ID As Integer
    Private _Name As String
    Private _Show As Boolean

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Example: CreateCertificateReportType(2, Nothing, True) throws while assigning Name, because
    ''' that setter rejects Nothing. An empty string passes.
    ''' </summary>
    Public Shared Function CreateCertificateReportType(ByVal id As Integer, ByVal name As String, ByVal show As Boolean) As CertificateReportType
        Return New CertificateReportType() With {.ID = id, .Name = name, .Show = show}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            ' Passing False marks the column non-nullable, so SetValidValue throws a
            ' ConstraintException for Nothing and _Name keeps its old value.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Show() As Boolean
        Get
            Return _Show
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Show")
            _Show = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Show")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertCertificate_tlkpCertificateType", "Certificate")>
    Public Property Certificates() As EntityCollection(Of Certificate)
        Get
            ' Holds the certificates linked to this type that have been loaded or added. Adding
            ' one here links that certificate's CertificateReportType to this object through the
            ' shared relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Certificate)("CAREData.FK_tcertCertificate_tlkpCertificateType", "Certificate")
        End Get
        Set(ByVal value As EntityCollection(Of Certificate))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Certificate)("CAREData.FK_tcertCertificate_tlkpCertificateType", "Certificate", value)
            End If
        End Set
    End Property

End Class
