' Represents a QRIS participation status lookup row as an Entity Framework entity whose setters
' report each change to the object context. Both Code and Name are required here, so the factory
' takes all three values, and a Nothing passed for either of those strings fails inside its
' setter. The single navigation property returns the providers linked through the
' tblProvider-to-tlkpQRISParticipation association.
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Json
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient

<Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="QRISParticipationStatus"), _
 DataContractAttribute(IsReference:=True)> _
Public Class QRISParticipationStatus
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new QRISParticipationStatus object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="code">Initial value of the Code property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateQRISParticipationStatus(id As Integer, code As String, name As String) As QRISParticipationStatus
        ' The assignments run in order through validating setters, so
        ' CreateQRISParticipationStatus(1, "A", Nothing) sets ID and Code and then throws on Name,
        ' and no instance is returned.
        Dim _qRISParticipationStatus As New QRISParticipationStatus()
        _qRISParticipationStatus.ID = id
        _qRISParticipationStatus.Code = code
        _qRISParticipationStatus.Name = name
        Return _qRISParticipationStatus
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
            ' Only the key setter skips notification when the value is unchanged. Code and Name
            ' report every assignment.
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
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            ' Code is required: Nothing raises a constraint exception, but empty text passes.
            _Code = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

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
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpQRISParticipation", "Provider")> _
    Public Property Providers() As EntityCollection(Of Provider)
        Get
            ' The association name ends in tlkpQRISParticipation rather than the class name, and
            ' it must stay in step with the model's mapping.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpQRISParticipation", "Provider")
        End Get
        Set(value As EntityCollection(Of Provider))
            ' Assigning Nothing leaves the current related collection in place.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpQRISParticipation", "Provider", value)
            End If
        End Set
    End Property

#End Region

End Class
