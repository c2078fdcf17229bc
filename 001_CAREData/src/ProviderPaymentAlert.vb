Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' There are no comments for ProviderPaymentAlert in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderPaymentAlert"),
Serializable(),
DataContractAttribute(IsReference:=true)> _
Partial Public Class ProviderPaymentAlert
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new ProviderPaymentAlert object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="providerID">Initial value of ProviderID.</param>
    Public Shared Function CreateProviderPaymentAlert(id As Integer, providerID As Integer) As ProviderPaymentAlert
        ' Only ID and ProviderID are required. StartDate, StopDate and Description stay Nothing
        ' until they are set.
        Dim newProviderPaymentAlert As New ProviderPaymentAlert()
        newProviderPaymentAlert.ID = id
        newProviderPaymentAlert.ProviderID = providerID
        Return newProviderPaymentAlert
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),
    DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            ' Only a real change is reported, so reassigning the current key raises no change
            ' notification.
            If _ID <> Value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' There are no comments for Property ProviderID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
    DataMemberAttribute()> _
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set
            ' ProviderID is a plain scalar, and this setter does not touch the tblProvider
            ' navigation property.
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    ''' <summary>
    ''' There are no comments for Property StartDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
    DataMemberAttribute()> _
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set
            ReportPropertyChanging("StartDate")
            ' Nothing is accepted for both dates, and no order between StartDate and StopDate is
            ' enforced here.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property StopDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
    DataMemberAttribute()> _
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property Description in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
    DataMemberAttribute()> _
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set
            ReportPropertyChanging("Description")
            ' True permits Nothing, matching IsNullable:=true. An empty string is stored as given.
            _Description = StructuralObject.SetValidValue(value, true)
            ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' There are no comments for tblProvider in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),
    SoapIgnoreAttribute(),
    DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderPaymentAlert_tblProvider", "Provider")> _
    Public Property tblProvider() As Provider
        Get
            ' Value is Nothing when the provider is not loaded or not related, so callers must
            ' check before using it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderPaymentAlert_tblProvider", "Provider").Value
        End Get
        Set
            ' Assigning Nothing here clears the relationship rather than being ignored, unlike the
            ' reference setter below.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderPaymentAlert_tblProvider", "Provider").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designers. It exposes the reference object itself, so callers can load it or
    ''' inspect its state without going through Value.
    ''' </summary>
    <Browsable(false),
    DataMemberAttribute()> _
    Public Property tblProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderPaymentAlert_tblProvider", "Provider")
        End Get
        Set
            ' Nothing is ignored and the current reference is kept.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlnkProviderPaymentAlert_tblProvider", "Provider", value)
            End If
        End Set
    End Property

#End Region

End Class
