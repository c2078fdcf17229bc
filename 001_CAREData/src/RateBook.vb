' Represents a rate book as an Entity Framework entity with a required name and an optional
' provider ID. Two separate associations link it to Provider. FK_tblRateBook_tblProvider gives
' this book a single provider, exposed both as the Provider entity and as the ProviderReference
' wrapper. FK_tblProvider_tblRateBook gives the providers that point at this book. RateBookDetails
' holds the detail rows related to the book. All navigation goes through the relationship manager
' by association and role name, so those strings must track the conceptual model.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Json
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient

<Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="RateBook"), _
 DataContractAttribute(IsReference:=True)> _
Public Class RateBook
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new RateBook object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateRateBook(id As Integer, name As String) As RateBook
        ' Only the key and the required Name are set, so ProviderID stays Nothing after
        ' CreateRateBook.
        Dim _rateBook As New RateBook()
        _rateBook.ID = id
        _rateBook.Name = name
        Return _rateBook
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
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return _ProviderID
        End Get
        Set(value As Nullable(Of Integer))
            ' The Nullable(Of Integer) overload passes Nothing through, so clearing the provider
            ' ID is a valid write that still raises notifications.
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

#End Region

#Region "Navigation Properties"

    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tblRateBook", "Provider")> _
    Public Property Providers() As EntityCollection(Of Provider)
        Get
            ' This collection follows FK_tblProvider_tblRateBook, the opposite direction from the
            ' Provider property below. Swapping the two association names would return the wrong
            ' providers.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tblRateBook", "Provider")
        End Get
        Set(value As EntityCollection(Of Provider))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tblRateBook", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblRateBook_tblProvider", "Provider")> _
    Public Property Provider() As Provider
        Get
            ' Value is Nothing when no provider is related or the reference has not been loaded
            ' yet. For an attached entity, calling Load on ProviderReference fetches it.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblRateBook_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            ' Unlike the collection setters, this setter does not ignore Nothing: assigning
            ' Nothing clears the related provider on this association.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblRateBook_tblProvider", "Provider").Value = value
        End Set
    End Property

    ''' <summary>
    ''' BrowsableAttribute(False) hides the wrapper from designer property grids, while DataMember
    ''' keeps it in data-contract serialization.
    ''' </summary>
    <BrowsableAttribute(False), _
     DataMemberAttribute()> _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblRateBook_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            ' A Nothing reference is skipped, so the existing EntityReference stays with the
            ' relationship manager.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblRateBook_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblRateBookDetail_tblRateBook", "tblRateBookDetail")> _
    Public Property RateBookDetails() As EntityCollection(Of RateBookDetail)
        Get
            ' The role name here is tblRateBookDetail. Adding a detail to this collection relates
            ' it to this book through FK_tblRateBookDetail_tblRateBook.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RateBookDetail)("CAREData.FK_tblRateBookDetail_tblRateBook", "tblRateBookDetail")
        End Get
        Set(value As EntityCollection(Of RateBookDetail))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RateBookDetail)("CAREData.FK_tblRateBookDetail_tblRateBook", "tblRateBookDetail", value)
            End If
        End Set
    End Property

#End Region

End Class
