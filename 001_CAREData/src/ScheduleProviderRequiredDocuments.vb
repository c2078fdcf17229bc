' Defines the Entity Framework entity that links one Certificate to one ProviderRequiredDocument
' under its own integer key. It holds CertificateID and ProviderRequiredDocumentID as plain
' integers and also exposes each related entity through a navigation property and its raw
' EntityReference. All scalar setters report "changing" before storing through SetValidValue and
' "changed" after, so the change tracker sees the old and new values in that order. The two
' associations are separate, and each is reached by its own association name and role through the
' relationship manager.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True keeps object identity during data-contract serialization, so a Certificate
''' shared by several links is written once.
''' </summary>
<DataContract(IsReference:=True), Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleProviderRequiredDocuments")> _
Public Class ScheduleProviderRequiredDocuments
    Inherits EntityObject
#Region "Factory Method"
    ''' <summary>
    ''' Create a new ScheduleProviderRequiredDocuments object.
    ''' </summary>
    ''' <param name="providerNOARequiredDocumentID">Initial value of ProviderNOARequiredDocumentID.</param>
    ''' <param name="certificateID">Initial value of CertificateID.</param>
    ''' <param name="providerRequiredDocumentID">Initial value of ProviderRequiredDocumentID.</param>
    Public Shared Function CreateScheduleProviderRequiredDocuments(providerNOARequiredDocumentID As Integer, certificateID As Integer, providerRequiredDocumentID As Integer) As ScheduleProviderRequiredDocuments
        ' All three scalars are non-nullable integers and all are set here, so a new link starts
        ' with its key and both foreign-key values filled. The related entities themselves are not
        ' loaded or attached.
        Dim newScheduleProviderRequiredDocuments As New ScheduleProviderRequiredDocuments()
        newScheduleProviderRequiredDocuments.ProviderNOARequiredDocumentID = providerNOARequiredDocumentID
        newScheduleProviderRequiredDocuments.CertificateID = certificateID
        newScheduleProviderRequiredDocuments.ProviderRequiredDocumentID = providerRequiredDocumentID
        Return newScheduleProviderRequiredDocuments
    End Function
#End Region
#Region "Primitive Properties"
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property ProviderNOARequiredDocumentID() As Integer
        Get
            Return _ProviderNOARequiredDocumentID
        End Get
        Set(value As Integer)
            ' Only a different value is reported, because the change tracker rejects a reported
            ' change to a key property on an attached entity that is not newly added.
            ' Re-assigning, say, 12 over 12 does nothing.
            If _ProviderNOARequiredDocumentID <> value Then
                ReportPropertyChanging("ProviderNOARequiredDocumentID")
                _ProviderNOARequiredDocumentID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ProviderNOARequiredDocumentID")
            End If
        End Set
    End Property
    Private _ProviderNOARequiredDocumentID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property CertificateID() As Integer
        Get
            Return _CertificateID
        End Get
        Set(value As Integer)
            ' No equality check: writing the same CertificateID again still raises both
            ' notifications.
            ReportPropertyChanging("CertificateID")
            _CertificateID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CertificateID")
        End Set
    End Property
    Private _CertificateID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property ProviderRequiredDocumentID() As Integer
        Get
            Return _ProviderRequiredDocumentID
        End Get
        Set(value As Integer)
            ' ProviderRequiredDocumentID is a separate column from the key
            ' ProviderNOARequiredDocumentID, and the two are never compared or synchronised here.
            ReportPropertyChanging("ProviderRequiredDocumentID")
            _ProviderRequiredDocumentID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderRequiredDocumentID")
        End Set
    End Property
    Private _ProviderRequiredDocumentID As Integer

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related Certificate out of XML and SOAP output, while
    ''' DataMember keeps it in data-contract output.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderNOARequiredDocument_tcertCertificate", "Certificate")> _
    Public Property tcertCertificate() As Certificate
        Get
            ' Gives the Certificate now attached at the other end of this association, or Nothing
            ' when there is none.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Certificate)("CAREData.FK_tlnkProviderNOARequiredDocument_tcertCertificate", "Certificate").Value
        End Get
        Set(value As Certificate)
            ' Setting a Certificate re-points the association, and setting Nothing removes the
            ' relationship without deleting the Certificate.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Certificate)("CAREData.FK_tlnkProviderNOARequiredDocument_tcertCertificate", "Certificate").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designers by Browsable(False), but still public and serialized so the
    ''' EntityReference object itself can be used and restored.
    ''' </summary>
    <BrowsableAttribute(False), _
     DataMemberAttribute()> _
    Public Property tcertCertificateReference() As EntityReference(Of Certificate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Certificate)("CAREData.FK_tlnkProviderNOARequiredDocument_tcertCertificate", "Certificate")
        End Get
        Set(value As EntityReference(Of Certificate))
            ' Nothing is ignored, so the current reference survives; any other value is attached
            ' as this association's reference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Certificate)("CAREData.FK_tlnkProviderNOARequiredDocument_tcertCertificate", "Certificate", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A second, independent association that uses its own name and the role
    ''' "ProviderRequiredDocument", so changing the Certificate leaves this end untouched.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderNOARequiredDocument_tlkpProviderRequiredDocument", "ProviderRequiredDocument")> _
    Public Property tlkpProviderRequiredDocument() As ProviderRequiredDocument
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderRequiredDocument)("CAREData.FK_tlnkProviderNOARequiredDocument_tlkpProviderRequiredDocument", "ProviderRequiredDocument").Value
        End Get
        Set(value As ProviderRequiredDocument)
            ' Nothing detaches the document from this link; a document replaces whatever was
            ' attached.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderRequiredDocument)("CAREData.FK_tlnkProviderNOARequiredDocument_tlkpProviderRequiredDocument", "ProviderRequiredDocument").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), _
     DataMemberAttribute()> _
    Public Property tlkpProviderRequiredDocumentReference() As EntityReference(Of ProviderRequiredDocument)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderRequiredDocument)("CAREData.FK_tlnkProviderNOARequiredDocument_tlkpProviderRequiredDocument", "ProviderRequiredDocument")
        End Get
        Set(value As EntityReference(Of ProviderRequiredDocument))
            ' As with the Certificate reference, only a non-Nothing EntityReference is attached
            ' and Nothing leaves the current one in place.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderRequiredDocument)("CAREData.FK_tlnkProviderNOARequiredDocument_tlkpProviderRequiredDocument", "ProviderRequiredDocument", value)
            End If
        End Set
    End Property

#End Region
End Class
