' Maps one CW115 report header row in the CAREData model to an Entity Framework entity. It holds
' contact details, a county name, a code and an optional date for a single division. DivisionID is
' both the entity key and the foreign key of the FK_tblCW115_Header_tlkpDivision association, so a
' division can have at most one header, and Division links back through its CW115ReportHeaders
' property. Each scalar setter wraps its assignment in ReportPropertyChanging and
' ReportPropertyChanged so that the change tracker and any PropertyChanged listeners see the edit.
' The navigation properties leave all relationship work to the RelationshipManager.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' IsReference:=True makes DataContract serialization write a shared object once and then refer
''' back to it, so the two-way link with Division serializes without looping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CW115ReportHeader"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class CW115ReportHeader
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new CW115ReportHeader object.
    ''' </summary>
    ''' <param name="divisionID">Initial value of DivisionID.</param>
    Public Shared Function CreateCW115ReportHeader(divisionID As Int32) As CW115ReportHeader
        ' Only DivisionID is set because it is the one non-nullable column; the string properties
        ' and HeaderDate start as Nothing. For example, CreateCW115ReportHeader(3) gives a header
        ' keyed to division 3 with no contact data.
        Dim CW115ReportHeader As New CW115ReportHeader()
        CW115ReportHeader.DivisionID = divisionID
        Return CW115ReportHeader
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property DivisionID() As Int32
        Get
            Return _DivisionID
        End Get
        Set
            ' Because of the equality guard, assigning the current key raises no change events.
            ' Entity Framework rejects a key change on an entity it already tracks, so an
            ' assignment that changes nothing must not reach it.
            If _DivisionID <> Value Then
                ReportPropertyChanging("DivisionID")
                _DivisionID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    Private _DivisionID As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ContactPerson() As String
        Get
            Return _ContactPerson
        End Get
        Set
            ReportPropertyChanging("ContactPerson")
            ' Passing True lets SetValidValue accept Nothing. Unlike the key setter, this setter
            ' and the other scalar setters report a change on every assignment, even when the new
            ' value equals the old one.
            _ContactPerson = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("ContactPerson")
        End Set
    End Property
    Private _ContactPerson As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Title() As String
        Get
            Return _Title
        End Get
        Set
            ReportPropertyChanging("Title")
            _Title = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Title")
        End Set
    End Property
    Private _Title As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PhoneNumber() As String
        Get
            Return _PhoneNumber
        End Get
        Set
            ReportPropertyChanging("PhoneNumber")
            _PhoneNumber = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("PhoneNumber")
        End Set
    End Property
    Private _PhoneNumber As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Extension() As String
        Get
            Return _Extension
        End Get
        Set
            ReportPropertyChanging("Extension")
            _Extension = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Extension")
        End Set
    End Property
    Private _Extension As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FaxNumber() As String
        Get
            Return _FaxNumber
        End Get
        Set
            ReportPropertyChanging("FaxNumber")
            _FaxNumber = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("FaxNumber")
        End Set
    End Property
    Private _FaxNumber As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property EMail() As String
        Get
            Return _EMail
        End Get
        Set
            ReportPropertyChanging("EMail")
            _EMail = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("EMail")
        End Set
    End Property
    Private _EMail As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CountyName() As String
        Get
            Return _CountyName
        End Get
        Set
            ReportPropertyChanging("CountyName")
            _CountyName = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("CountyName")
        End Set
    End Property
    Private _CountyName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set
            ReportPropertyChanging("Code")
            _Code = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property HeaderDate() As Global.System.Nullable(Of Date)
        Get
            Return _HeaderDate
        End Get
        Set
            ReportPropertyChanging("HeaderDate")
            ' The Nullable(Of Date) overload passes Nothing through unchanged, which matches
            ' IsNullable:=True on the attribute above.
            _HeaderDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HeaderDate")
        End Set
    End Property
    Private _HeaderDate As Global.System.Nullable(Of Date)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the Division object out of XML and SOAP output, while
    ''' DataMember keeps it in DataContract output. The getter returns Nothing when no related
    ''' Division exists or none has been brought into the context.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCW115_Header_tlkpDivision", "Division")> _
    Public Property Division() As Division
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCW115_Header_tlkpDivision", "Division").Value
        End Get
        Set
            ' Assigning a Division sets an end of the same association that
            ' Division.CW115ReportHeaders reads, so relationship fix-up through the
            ' RelationshipManager updates the other side as well.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCW115_Header_tlkpDivision", "Division").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the raw EntityReference from designer property grids. Callers use it
    ''' to call Load or check IsLoaded without going through Value.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property DivisionReference() As EntityReference(Of Division)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCW115_Header_tlkpDivision", "Division")
        End Get
        Set
            ' Assigning Nothing is ignored, so the existing reference stays in place.
            ' InitializeRelatedReference attaches a reference built elsewhere, for example during
            ' deserialization.
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tblCW115_Header_tlkpDivision", "Division", value)
            End If
        End Set
    End Property

#End Region

End Class
