' Maps one header row keyed by DivisionID for the Entity Framework object context, with five
' optional text columns and a link to a Division through the
' FK_tblFENVARIO9516D_Header_tlkpDivision relationship. The string setters accept Nothing, so
' CreateFENVARIO9516DReportHeader needs only the key, and every other column starts as Nothing.
' Each scalar setter announces, stores through StructuralObject.SetValidValue and confirms the
' change, so tracking and PropertyChanged listeners see it. DivisionID alone skips this when the
' value is unchanged.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FENVARIO9516DReportHeader")>
<DataContractAttribute(IsReference:=True)>
Public Class FENVARIO9516DReportHeader
    Inherits EntityObject

    ''' <summary>
    ''' DivisionID is the only key column. As an Integer it defaults to 0, so an object built with
    ''' New and never assigned carries key 0.
    ''' </summary>
    Private _DivisionID As Integer
    Private _AgencyName As String
    Private _County As String
    Private _VendorCode As String
    Private _FENVARIOAnalyst As String
    Private _ContractNumber As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Example: CreateFENVARIO9516DReportHeader(4) gives DivisionID 4 and leaves AgencyName,
    ''' County, VendorCode, FENVARIOAnalyst and ContractNumber as Nothing. No Division object is
    ''' linked yet.
    ''' </summary>
    Public Shared Function CreateFENVARIO9516DReportHeader(ByVal divisionID As Integer) As FENVARIO9516DReportHeader
        Return New FENVARIO9516DReportHeader() With {.DivisionID = divisionID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DivisionID() As Integer
        Get
            Return _DivisionID
        End Get
        Set(ByVal value As Integer)
            ' Equal values skip the notices. A different key on an attached entity is announced to
            ' the tracker, which does not allow key changes there.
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
        Set(ByVal value As String)
            ReportPropertyChanging("AgencyName")
            ' Passing True allows Nothing, so a column is cleared by assigning Nothing. The same
            ' holds for the four string setters below.
            _AgencyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AgencyName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property County() As String
        Get
            Return _County
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("County")
            _County = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("County")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property VendorCode() As String
        Get
            Return _VendorCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("VendorCode")
            _VendorCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VendorCode")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FENVARIOAnalyst() As String
        Get
            Return _FENVARIOAnalyst
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FENVARIOAnalyst")
            _FENVARIOAnalyst = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FENVARIOAnalyst")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ContractNumber() As String
        Get
            Return _ContractNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ContractNumber")
            _ContractNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContractNumber")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFENVARIO9516D_Header_tlkpDivision", "Division")>
    Public Property tlkpDivision() As Division
        Get
            ' Reads the related Division from the relationship manager, or Nothing if it has not
            ' been loaded or set.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFENVARIO9516D_Header_tlkpDivision", "Division").Value
        End Get
        Set(ByVal value As Division)
            ' Assigning here, including Nothing, changes the link in the relationship manager.
            ' This setter does not itself write _DivisionID.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFENVARIO9516D_Header_tlkpDivision", "Division").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable False hides this from designers. It exposes the EntityReference, so callers can
    ''' Load the Division or read its EntityKey.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tlkpDivisionReference() As EntityReference(Of Division)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFENVARIO9516D_Header_tlkpDivision", "Division")
        End Get
        Set(ByVal value As EntityReference(Of Division))
            ' Nothing is ignored, so a serializer passing Nothing leaves the existing reference in
            ' place. A non-null reference is wired in through InitializeRelatedReference.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tblFENVARIO9516D_Header_tlkpDivision", "Division", value)
            End If
        End Set
    End Property

End Class
