' Maps one certificate row for the Entity Framework object context. Scalar properties hold the
' row's columns, and navigation properties reach related schedules, a report type,
' required-document links and images through the entity's relationship manager. Every scalar
' setter follows the same order: it announces the change, stores the value through
' StructuralObject.SetValidValue, then confirms the change, so the change tracker and any
' PropertyChanged listeners see each assignment. Navigation properties keep no fields of their own
' and read and write state held by the relationship manager. CreateCertificate fills every
' property marked IsNullable False and leaves the nullable ones at Nothing.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable and DataContract make the object graph serializable. IsReference True makes the
''' data contract serializer write a shared object once and refer back to it, which the two-way
''' links between certificates, images and report types need so they don't recurse without end.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Certificate")>
<DataContractAttribute(IsReference:=True)>
Public Class Certificate
    Inherits EntityObject

    ''' <summary>
    ''' _ID is the entity key. Each other field backs one column. The Nullable fields (Spanish,
    ''' Amendment, UserID) are three-state, with Nothing standing for a database null. _PrintAddress
    ''' is a Byte, so it holds 0 to 255.
    ''' </summary>
    Private _ID As Integer
    Private _CreationDate As DateTime
    Private _EffectiveDate As DateTime
    Private _RequireActiveSchedule As Boolean
    Private _Notes As String
    Private _CertificateReportTypeID As Integer
    Private _PrintAddress As Byte
    Private _Spanish As Nullable(Of Boolean)
    Private _Amendment As Nullable(Of Boolean)
    Private _UserID As Nullable(Of Integer)
    Private _IncludeAllChildren As Boolean

    ''' <summary>
    ''' Leaves every field at its type default (0, False, Nothing, or the DateTime default). A new
    ''' instance has no related objects until it is attached or assigned.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Example: CreateCertificate(7, d1, d2, True, 3, 1, False) yields ID 7,
    ''' CertificateReportTypeID 3, PrintAddress 1 and IncludeAllChildren False, with Notes, Spanish,
    ''' Amendment and UserID left Nothing. The object is not attached to any context here.
    ''' </summary>
    Public Shared Function CreateCertificate(ByVal id As Integer, ByVal creationDate As DateTime, ByVal effectiveDate As DateTime, ByVal requireActiveSchedule As Boolean, ByVal certificateReportTypeID As Integer, ByVal printAddress As Byte, ByVal includeAllChildren As Boolean) As Certificate
        ' The object-initializer assignments run through the property setters, so each one raises
        ' the same change notices as a later assignment would.
        Return New Certificate() With {.ID = id, .CreationDate = creationDate, .EffectiveDate = effectiveDate, .RequireActiveSchedule = requireActiveSchedule, .CertificateReportTypeID = certificateReportTypeID, .PrintAddress = printAddress, .IncludeAllChildren = includeAllChildren}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Only a different key is reported, so re-assigning the current value does nothing. A
            ' real key change on an attached entity is announced to the tracker, which does not
            ' allow key edits there.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CreationDate() As DateTime
        Get
            Return _CreationDate
        End Get
        Set(ByVal value As DateTime)
            ' Unlike ID, this setter and the other scalar setters report a change even when the
            ' new value equals the old one. Listeners can't take a notice to mean the value
            ' differs.
            ReportPropertyChanging("CreationDate")
            _CreationDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CreationDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EffectiveDate() As DateTime
        Get
            Return _EffectiveDate
        End Get
        Set(ByVal value As DateTime)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RequireActiveSchedule() As Boolean
        Get
            Return _RequireActiveSchedule
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("RequireActiveSchedule")
            _RequireActiveSchedule = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RequireActiveSchedule")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Notes")
            ' Passing True allows Nothing, so Nothing is stored as is. Name in
            ' CertificateReportType passes False and rejects Nothing.
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CertificateReportTypeID() As Integer
        Get
            Return _CertificateReportTypeID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("CertificateReportTypeID")
            _CertificateReportTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CertificateReportTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PrintAddress() As Byte
        Get
            Return _PrintAddress
        End Get
        Set(ByVal value As Byte)
            ReportPropertyChanging("PrintAddress")
            _PrintAddress = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrintAddress")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Spanish() As Nullable(Of Boolean)
        Get
            Return _Spanish
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("Spanish")
            _Spanish = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Spanish")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Amendment() As Nullable(Of Boolean)
        Get
            Return _Amendment
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("Amendment")
            _Amendment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Amendment")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UserID() As Nullable(Of Integer)
        Get
            Return _UserID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IncludeAllChildren() As Boolean
        Get
            Return _IncludeAllChildren
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("IncludeAllChildren")
            _IncludeAllChildren = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncludeAllChildren")
        End Set
    End Property

    ''' <summary>
    ''' XML and SOAP serializers skip this collection, while the data contract serializer includes
    ''' it.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tcertCertificate", "tcertSchedule")>
    Public Property CertificateSchedules() As EntityCollection(Of CertificateSchedule)
        Get
            ' The relationship manager owns the collection and returns the same instance for this
            ' entity and relationship on each call. It holds only the schedules that have been
            ' loaded into it or added to it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tcertCertificate", "tcertSchedule")
        End Get
        Set(ByVal value As EntityCollection(Of CertificateSchedule))
            ' Nothing is ignored, so a serializer that assigns Nothing leaves the existing
            ' collection in place. A non-null collection goes to InitializeRelatedCollection,
            ' which wires it to this entity, as when a serialized graph is restored.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tcertCertificate", "tcertSchedule", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertCertificate_tlkpCertificateType", "CertificateReportType")>
    Public Property CertificateReportType() As CertificateReportType
        Get
            ' Returns Nothing when the related report type has not been loaded or linked, whatever
            ' CertificateReportTypeID holds.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CertificateReportType)("CAREData.FK_tcertCertificate_tlkpCertificateType", "CertificateReportType").Value
        End Get
        Set(ByVal value As CertificateReportType)
            ' Assigning here changes the link in the relationship manager, and assigning Nothing
            ' removes it. This setter does not write _CertificateReportTypeID itself.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CertificateReportType)("CAREData.FK_tcertCertificate_tlkpCertificateType", "CertificateReportType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable False hides the raw reference from property grids and designers.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property CertificateReportTypeReference() As EntityReference(Of CertificateReportType)
        Get
            ' Returns the EntityReference itself, so callers can call Load or read its EntityKey
            ' without reaching the related object through Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CertificateReportType)("CAREData.FK_tcertCertificate_tlkpCertificateType", "CertificateReportType")
        End Get
        Set(ByVal value As EntityReference(Of CertificateReportType))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CertificateReportType)("CAREData.FK_tcertCertificate_tlkpCertificateType", "CertificateReportType", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderNOARequiredDocument_tcertCertificate", "tlnkProviderNOARequiredDocument")>
    Public Property tlnkProviderNOARequiredDocuments() As EntityCollection(Of ScheduleProviderRequiredDocuments)
        Get
            ' Follows the same pattern as CertificateSchedules, over the
            ' FK_tlnkProviderNOARequiredDocument_tcertCertificate relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleProviderRequiredDocuments)("CAREData.FK_tlnkProviderNOARequiredDocument_tcertCertificate", "tlnkProviderNOARequiredDocument")
        End Get
        Set(ByVal value As EntityCollection(Of ScheduleProviderRequiredDocuments))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleProviderRequiredDocuments)("CAREData.FK_tlnkProviderNOARequiredDocument_tcertCertificate", "tlnkProviderNOARequiredDocument", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertCertificateImage_tcertCertificate", "tcertCertificateImage")>
    Public Property tcertCertificateImages() As EntityCollection(Of CertificateImage)
        Get
            ' CertificateImage.Certificate navigates the other end of this relationship. Adding an
            ' image here and setting that image's Certificate to this object change the same link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CertificateImage)("CAREData.FK_tcertCertificateImage_tcertCertificate", "tcertCertificateImage")
        End Get
        Set(ByVal value As EntityCollection(Of CertificateImage))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CertificateImage)("CAREData.FK_tcertCertificateImage_tcertCertificate", "tcertCertificateImage", value)
            End If
        End Set
    End Property

End Class
