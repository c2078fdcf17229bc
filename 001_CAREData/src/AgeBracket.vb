' Defines an Entity Framework entity for an age bracket with a byte key, a required name and
' optional lower and upper age bounds, plus the regional market rates linked to it through a
' foreign-key relationship. Each scalar setter wraps its assignment in change notifications so an
' object context tracking the instance records the edit. The navigation property reads and
' attaches rates through the entity's relationship manager rather than holding a field of its own.
Imports System
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AgeBracket")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class AgeBracket
    Inherits EntityObject
    ''' <summary>
    ''' Builds a bracket with only the key and the required name set, so MinAge and MaxAge stay
    ''' Nothing until assigned. A Nothing name fails in the Name setter, which validates the value
    ''' as non-nullable.
    ''' </summary>
    Public Shared Function CreateAgeBracket(id As Byte, name As String) As AgeBracket
        Dim __result As AgeBracket = New AgeBracket
        __result.ID = id
        __result.Name = name
        Return __result
    End Function
    ''' <summary>
    ''' No documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID() As Byte
        Get
            Return _ID
        End Get
        Set(ByVal value As Byte)
            ' When the keys are equal, notification is skipped entirely, so assigning 3 over an
            ' existing 3 raises no change events.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte
    ''' <summary>
    ''' No documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ' Unlike ID, Name raises both notifications even when the new value equals the old
            ' one.
            ReportPropertyChanging("Name")
            ' The False argument marks the value as non-nullable, so Nothing is rejected here
            ' instead of being stored.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    ''' <summary>
    ''' No documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property MinAge() As Nullable(Of Decimal)
        Get
            Return _MinAge
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("MinAge")
            ' Nothing is accepted and stored as-is, matching IsNullable:=True on the attribute
            ' above.
            _MinAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MinAge")
        End Set
    End Property
    Private _MinAge As Nullable(Of Decimal)
    ''' <summary>
    ''' No documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property MaxAge() As Nullable(Of Decimal)
        Get
            Return _MaxAge
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("MaxAge")
            _MaxAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MaxAge")
        End Set
    End Property
    Private _MaxAge As Nullable(Of Decimal)

    ''' <summary>
    ''' The property is left out of XML and SOAP serialization but kept for data contract
    ''' serialization, where IsReference on the class lets references between brackets and rates
    ''' round-trip.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRegionalMarketRate_tlkpAgeBracket", "tlkpRegionalMarketRate")> _
    Public Property tlkpRegionalMarketRates() As EntityCollection(Of RegionalMarketRate)
        Get
            ' Each read asks the relationship manager for the collection under the
            ' FK_tlkpRegionalMarketRate_tlkpAgeBracket relationship, at its tlkpRegionalMarketRate
            ' end.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RegionalMarketRate)("CAREData.FK_tlkpRegionalMarketRate_tlkpAgeBracket", "tlkpRegionalMarketRate")
        End Get
        Set(ByVal value As EntityCollection(Of RegionalMarketRate))
            ' Assigning Nothing is ignored and leaves the current collection attached, while a
            ' non-null collection is handed to the relationship manager to initialize this end.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RegionalMarketRate)("CAREData.FK_tlkpRegionalMarketRate_tlkpAgeBracket", "tlkpRegionalMarketRate", value)
            End If
        End Set
    End Property

End Class
