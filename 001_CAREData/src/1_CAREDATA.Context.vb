Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

#Region "End User Data"

#Region "Case Details"

''' <summary>
''' Reason that can be recorded on a child's case. IsReference on the data contract keeps one
''' instance per object when serialized, so the reason and its children can refer back to each
''' other without looping.
''' </summary>
<Serializable(), EdmEntityType(Name:="CD9608Reason", NamespaceName:="CAREData"), DataContract(IsReference:=True)>
Public Class CD9608Reason
    Inherits EntityObject

#Region "Contructors"

    '''<summary>
    ''' Create a new CD9608Reason object.
    '''</summary>
    '''<param name="id">Initial value of ID.</param>
    '''<param name="name">Initial value of Name.</param>
    '''<param name="code">Initial value of Code.</param>
    Public Shared Function CreateCD9608Reason(id As Integer, name As String, code As String) As CD9608Reason
        ' Name and Code are required, so passing Nothing for either throws a
        ' ConstraintException here.
        Dim reason As New CD9608Reason
        reason.ID = id
        reason.Name = name
        reason.Code = code
        Return reason
    End Function

#End Region
#Region "Primitive Properties"

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), DataMember()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' ID is the entity key. Skipping an unchanged value lets the same key be
            ' reassigned without raising change notifications, which the change tracker
            ' rejects for a key on an attached entity.
            If (_ID <> value) Then
                ' Changing must come before the field is written and Changed after it. The
                ' tracker records the original value on Changing and marks the entity modified
                ' on Changed.
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    '''<summary>
    ''' There are no comments for Property Name in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ' Unlike the key, this has no equality check, so assigning the same name still
            ' goes through change notification.
            ReportPropertyChanging("Name")
            ' False means not nullable: Nothing throws instead of being stored.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    '''<summary>
    ''' There are no comments for Property Code in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()> _
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Code")
            ' Same rule as Name: Nothing throws, and every assignment is reported as a change.
            _Code = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String


#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' There are no comments for Child in the schema.
    '''</summary>
    <XmlIgnore(), SoapIgnore(), DataMember(), EdmRelationshipNavigationProperty("CAREData", "FK_tblChild_tlkpCD9608Reason", "Child")> _
    Public Property Children() As EntityCollection(Of Child)
        Get
            ' The relationship and role names must match the model exactly. A mismatch only
            ' shows up as a runtime error when the property is read.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Child)("CAREData.FK_tblChild_tlkpCD9608Reason", "Child")
        End Get
        Set(ByVal value As EntityCollection(Of Child))
            ' Assigning Nothing is ignored and the existing collection is kept. A collection
            ' can only be set this way while it is not yet tied to another relationship.
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Child)("CAREData.FK_tblChild_tlkpCD9608Reason", "Child", value)
            End If
        End Set
    End Property

#End Region
End Class

#End Region

#End Region

#Region "Report Header"

#Region "CD9608B Report Header"

''' <summary>
''' Report header details for one division. The key is DivisionID, so each division has at most
''' one header of this kind.
''' </summary>
<Serializable(), EdmEntityType(Name:="CD9608BReportHeader", NamespaceName:="CAREData"), DataContract(IsReference:=True)>
Public Class CD9608BReportHeader
    Inherits EntityObject

#Region "Contructors"

    ''' <summary> Create a new CD9608BReportHeader object. </summary>
    ''' <param name="divisionID">Initial value of DivisionID.</param>
    Public Shared Function CreateCD9608BReportHeader(divisionID As Integer) As CD9608BReportHeader
        Dim header As New CD9608BReportHeader
        header.DivisionID = divisionID
        Return header
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary> There are no comments for Property DivisionID in the schema. </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), DataMember()> _
    Public Property DivisionID() As Integer
        Get
            Return _DivisionID
        End Get
        Set(ByVal value As Integer)
            ' DivisionID is the key, so an unchanged value is skipped for the same reason as
            ' ID on the reason entity.
            If (_DivisionID <> value) Then
                ReportPropertyChanging("DivisionID")
                _DivisionID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    Private _DivisionID As Integer

    ''' <summary> There are no comments for Property AgencyName in the schema. </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()> _
    Public Property AgencyName() As String
        Get
            Return _AgencyName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AgencyName")
            ' True means the header fields may be Nothing, so report code reading them must
            ' allow for a missing value.
            _AgencyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AgencyName")
        End Set
    End Property
    Private _AgencyName As String

    ''' <summary> There are no comments for Property VendorNumber in the schema. </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()> _
    Public Property VendorNumber() As String
        Get
            Return _VendorNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("VendorNumber")
            _VendorNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VendorNumber")
        End Set
    End Property
    Private _VendorNumber As String

    ''' <summary> There are no comments for Property AgencyContact in the schema. </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()> _
    Public Property AgencyContact() As String
        Get
            Return _AgencyContact
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AgencyContact")
            _AgencyContact = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AgencyContact")
        End Set
    End Property
    Private _AgencyContact As String

    ''' <summary> There are no comments for Property TelephoneNumber in the schema. </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()> _
    Public Property TelephoneNumber() As String
        Get
            Return _TelephoneNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("TelephoneNumber")
            _TelephoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TelephoneNumber")
        End Set
    End Property
    Private _TelephoneNumber As String

#End Region
#Region "Navigation Properties"

    ''' <summary> There are no comments for tlkpDivision in the schema. </summary>
    <XmlIgnore(), SoapIgnore(), DataMember(), EdmRelationshipNavigationProperty("CAREData", "FK_tblCD9608B_Header_tlkpDivision", "Division")> _
    Public Property tlkpDivision As Division
        Get
            ' Returns Nothing when the division is not loaded or not set.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCD9608B_Header_tlkpDivision", "Division").Value
        End Get
        Set
            ' Assigning Nothing removes the link to the division rather than being ignored.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCD9608B_Header_tlkpDivision", "Division").Value = value
        End Set
    End Property

    ''' <summary> There are no comments for tlkpDivisionReference in the schema. </summary>
    <BrowsableAttribute(False), DataMember()> _
    Public Property tlkpDivisionReference() As EntityReference(Of Division)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCD9608B_Header_tlkpDivision", "Division")
        End Get
        Set
            ' Unlike tlkpDivision, Nothing is ignored here and the current reference object is
            ' kept.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tblCD9608B_Header_tlkpDivision", "Division", value)
            End If
        End Set
    End Property

#End Region
End Class

#End Region

#Region "CDD801A Report Header"

''' <summary>
''' Report header for the other report, keyed by division in the same way. It carries only the
''' vendor number.
''' </summary>
<Serializable(), EdmEntityType(Name:="CDD801AReportHeader", NamespaceName:="CAREData"), DataContract(IsReference:=True)>
Public Class CDD801AReportHeader
    Inherits EntityObject

#Region "Contructors"

    ''' <summary> Create a new CDD801AReportHeader object. </summary>
    ''' <param name="divisionID">Initial value of DivisionID.</param>
    Public Shared Function CreateCDD801AReportHeader(divisionID As Integer) As CDD801AReportHeader
        Dim header As New CDD801AReportHeader
        header.DivisionID = divisionID
        Return header
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary> There are no comments for Property DivisionID in the schema. </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), DataMember()> _
    Public Property DivisionID() As Integer
        Get
            Return _DivisionID
        End Get
        Set(ByVal value As Integer)
            ' Key property: an unchanged value is skipped so the tracked key is not reported
            ' as modified.
            If (_DivisionID <> value) Then
                ReportPropertyChanging("DivisionID")
                _DivisionID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    Private _DivisionID As Integer

    ''' <summary> There are no comments for Property VendorNumber in the schema. </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()> _
    Public Property VendorNumber() As String
        Get
            Return _VendorNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("VendorNumber")
            _VendorNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VendorNumber")
        End Set
    End Property
    Private _VendorNumber As String

#End Region
#Region "Navigation Properties"

    ''' <summary> There are no comments for tlkpDivision in the schema. </summary>
    <XmlIgnore(), SoapIgnore(), DataMember(), EdmRelationshipNavigationProperty("CAREData", "FK_tblCDD801A_Header_tlkpDivision", "Division")> _
    Public Property tlkpDivision As Division
        Get
            ' Uses its own relationship name, separate from the other header. Each header type
            ' keeps its own link to the division.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCDD801A_Header_tlkpDivision", "Division").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCDD801A_Header_tlkpDivision", "Division").Value = value
        End Set
    End Property

    ''' <summary> There are no comments for tlkpDivisionReference in the schema. </summary>
    <BrowsableAttribute(False), DataMember()> _
    Public Property tlkpDivisionReference() As EntityReference(Of Division)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCDD801A_Header_tlkpDivision", "Division")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tblCDD801A_Header_tlkpDivision", "Division", value)
            End If
        End Set
    End Property

#End Region
End Class

#End Region

#End Region
