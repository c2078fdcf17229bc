' AccreditationStatus is an Entity Framework entity for accreditation states, holding an integer
' ID key, a required Code and a required Name. It also exposes the Providers that refer to it.
' Setters pass values through StructuralObject.SetValidValue between change notifications, and the
' Providers collection comes from the entity's RelationshipManager.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AccreditationStatus"), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class AccreditationStatus
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new AccreditationStatus object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="code">Initial value of the Code property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateAccreditationStatus(ByVal id As Integer, ByVal code As String, ByVal name As String) As AccreditationStatus
        ' Both strings are required, so passing Nothing for code or name makes the matching setter
        ' throw ConstraintException before the object is returned.
        Dim accreditationStatus As New AccreditationStatus()
        accreditationStatus.ID = id
        accreditationStatus.Code = code
        accreditationStatus.Name = name
        Return accreditationStatus
    End Function

#End Region
#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Equal key values skip the notifications. Setting ID to the value it already holds,
            ' for example 0 on a new instance, raises no events.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Code")
            ' Code is declared IsNullable:=False, so SetValidValue is called with False and
            ' rejects Nothing, whereas AbsenceType.Code accepts it.
            _Code = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpAccreditation", "Provider")> _
    Public Property Providers() As EntityCollection(Of Provider)
        Get
            ' The RelationshipManager owns this collection for the Provider end of
            ' FK_tblProvider_tlkpAccreditation. Adding a Provider here links that provider to this
            ' status.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpAccreditation", "Provider")
        End Get
        Set(ByVal value As EntityCollection(Of Provider))
            ' Assigning Nothing leaves the existing collection in place rather than clearing it.
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpAccreditation", "Provider", value)
            End If
        End Set
    End Property

#End Region

End Class
