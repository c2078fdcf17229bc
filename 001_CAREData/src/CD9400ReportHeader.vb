' Maps a per-division header entity, with optional agency name and site text, into the Entity
' Framework model and links it to a Division entity through a named relationship. The scalar
' setters follow the changing/changed notification pattern. The Division link is read and written
' through the entity's RelationshipManager rather than through a field, so tlkpDivision and
' tlkpDivisionReference share one underlying reference.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports CAREData.CaseComment

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CD9400ReportHeader")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class CD9400ReportHeader
    'This is an EF data object created from tblCD9400_Header.
    Inherits EntityObject

    Private _DivisionID As Integer
    Private _AgencyName As String
    Private _Site As String

    ''' <summary>
    ''' The returned instance has AgencyName and Site set to Nothing and no Division link. A
    ''' divisionID of 0 equals the default and raises no change events.
    ''' </summary>
    Public Shared Function CreateCD9400ReportHeader(divisionID As Integer) As CD9400ReportHeader
        Return New CD9400ReportHeader() With {.DivisionID = divisionID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DivisionID() As Integer
        Get
            Return _DivisionID
        End Get
        Set(value As Integer)
            ' Same-value assignments to the key are skipped, so no change is reported for it.
            ' Entity Framework does not permit changing the key of an entity tracked by a context.
            If (_DivisionID <> value) Then
                ReportPropertyChanging("DivisionID")
                _DivisionID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AgencyName() As String
        Get
            Return _AgencyName
        End Get
        Set(value As String)
            ReportPropertyChanging("AgencyName")
            _AgencyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AgencyName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Site() As String
        Get
            Return _Site
        End Get
        Set(value As String)
            ReportPropertyChanging("Site")
            _Site = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Site")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCD9400_Header_tlkpDivision", "Division")>
    Public Property tlkpDivision() As Division
        Get
            ' The string joins the model namespace with the relationship name from the attribute,
            ' and "Division" is the target role; both must match the conceptual model or the
            ' lookup fails. Value is Nothing until the related Division is loaded or assigned.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCD9400_Header_tlkpDivision", "Division").Value
        End Get
        Set(value As Division)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCD9400_Header_tlkpDivision", "Division").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tlkpDivisionReference() As EntityReference(Of Division)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCD9400_Header_tlkpDivision", "Division")
        End Get
        Set(value As EntityReference(Of Division))
            ' A Nothing reference is ignored, so clearing the link has to go through tlkpDivision
            ' instead. A non-null EntityReference, such as one rebuilt by DataContractSerializer
            ' from the DataMember, is attached to this entity's relationship manager under the
            ' same relationship and role.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tblCD9400_Header_tlkpDivision", "Division", value)
            End If
        End Set
    End Property

End Class
