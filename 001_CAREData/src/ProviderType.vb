' Represents one provider type row as an Entity Framework entity object whose setters notify the
' object context's change tracker around each write. CreateProviderType fills the three
' non-nullable columns and leaves the nullable Code at Nothing. The two navigation properties read
' and attach the related Provider and RegionalMarketRate collections through the relationship
' manager, by association name. Data-contract serialization keeps object references (IsReference),
' so a provider type and the providers that point back at it serialize without looping.
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Json
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient

<Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderType"), _
 DataContractAttribute(IsReference:=True)> _
Public Class ProviderType
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ProviderType object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    ''' <param name="exempt">Initial value of the Exempt property.</param>
    Public Shared Function CreateProviderType(id As Integer, name As String, exempt As Boolean) As ProviderType
        ' Values go through the properties rather than the fields, so SetValidValue checks them:
        ' CreateProviderType(3, Nothing, False) throws on Name instead of building an entity whose
        ' required column is null.
        Dim _providerType As New ProviderType()
        _providerType.ID = id
        _providerType.Name = name
        _providerType.Exempt = exempt
        Return _providerType
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' With this equality guard, assigning the key it already holds (ID = 3 when ID is 3)
            ' sends no notification, while the other setters here report every assignment, even of
            ' an unchanged value.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ' The changing and changed calls must bracket the write, so the tracker can see the
            ' old value before it is replaced and mark the property modified afterwards.
            ReportPropertyChanging("Name")
            ' False marks Name as required: SetValidValue rejects Nothing with a constraint
            ' exception, while an empty string is accepted.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            ' True allows Nothing, matching IsNullable:=True on the attribute, so Code may stay
            ' unset.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property Exempt() As Boolean
        Get
            Return _Exempt
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Exempt")
            _Exempt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Exempt")
        End Set
    End Property
    Private _Exempt As Boolean

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related collection out of XML and SOAP output, while
    ''' DataMember still includes it in data-contract serialization.
    ''' </summary>
    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpProviderType", "Provider")> _
    Public Property Providers() As EntityCollection(Of Provider)
        Get
            ' The association and role strings must match the conceptual model exactly, because a
            ' mismatch only shows up at run time when the relationship manager looks them up.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpProviderType", "Provider")
        End Get
        Set(value As EntityCollection(Of Provider))
            ' Assigning Nothing is ignored rather than detaching anything, so the getter keeps
            ' returning the manager's existing collection.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpProviderType", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRegionalMarketRate_tlkpProviderType", "tlkpRegionalMarketRate")> _
    Public Property tlkpRegionalMarketRates() As EntityCollection(Of RegionalMarketRate)
        Get
            ' The role name here is tlkpRegionalMarketRate, not the RegionalMarketRate class name.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RegionalMarketRate)("CAREData.FK_tlkpRegionalMarketRate_tlkpProviderType", "tlkpRegionalMarketRate")
        End Get
        Set(value As EntityCollection(Of RegionalMarketRate))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RegionalMarketRate)("CAREData.FK_tlkpRegionalMarketRate_tlkpProviderType", "tlkpRegionalMarketRate", value)
            End If
        End Set
    End Property

#End Region

End Class
