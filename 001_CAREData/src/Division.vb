' Maps a division row of the CAREData model to an Entity Framework entity with an integer key, an
' optional name and code, and two required Boolean flags. Most of the class is navigation.
' Collection properties cover one-to-many associations such as families, users, user-division
' links and history items. Single-reference properties cover report headers, of which a division
' can have at most one of each kind. Every navigation property asks the RelationshipManager for an
' end by association and role string, so those strings must match the model exactly. Scalar
' setters report each change to the change tracker around the assignment.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses
Imports EntityState = System.Data.Entity.EntityState

''' <summary>
''' IsReference:=True lets DataContract serialization handle cycles such as Division to
''' CW115ReportHeader and back, because it writes each object once and refers to it afterwards.
''' </summary>
<DataContract(IsReference:=True), Serializable(), EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Division")> _
Public Class Division
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new Division object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="referenceNumberRequired">Initial value of ReferenceNumberRequired.</param>
    ''' <param name="inactive">Initial value of Inactive.</param>
    Public Shared Function CreateDivision(id As Int32, referenceNumberRequired As Boolean, inactive As Boolean) As Division
        ' Sets the key and both Boolean flags, which are the non-nullable columns; Name and
        ' DivisionCode stay Nothing. For example, CreateDivision(7, True, False) gives division 7
        ' with ReferenceNumberRequired True and Inactive False.
        Dim Division As New Division()
        Division.ID = id
        Division.ReferenceNumberRequired = referenceNumberRequired
        Division.Inactive = inactive
        Return Division
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property ID() As Int32
        Get
            Return _ID
        End Get
        Set
            ' Assigning the same value skips change reporting, so re-setting the key of a tracked
            ' division does not break the rule that a tracked entity's key cannot change.
            If _ID <> Value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set
            ReportPropertyChanging("Name")
            ' Name and DivisionCode accept Nothing because nullability is True. As with the other
            ' scalar setters, a change is reported on every assignment, even when the value is
            ' equal.
            _Name = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ReferenceNumberRequired() As Boolean
        Get
            Return _ReferenceNumberRequired
        End Get
        Set
            ReportPropertyChanging("ReferenceNumberRequired")
            ' The Boolean overload of SetValidValue returns its value unchanged. A division made
            ' with New instead of the factory holds False here and in Inactive until a value is
            ' set.
            _ReferenceNumberRequired = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ReferenceNumberRequired")
        End Set
    End Property
    Private _ReferenceNumberRequired As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DivisionCode() As String
        Get
            Return _DivisionCode
        End Get
        Set
            ReportPropertyChanging("DivisionCode")
            _DivisionCode = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("DivisionCode")
        End Set
    End Property
    Private _DivisionCode As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Inactive() As Boolean
        Get
            Return _Inactive
        End Get
        Set
            ReportPropertyChanging("Inactive")
            _Inactive = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("Inactive")
        End Set
    End Property
    Private _Inactive As Boolean

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' Returns the live EntityCollection that the RelationshipManager keeps for the tblFamily role,
    ''' so adding or removing a Family here changes which families relate to this division. It holds
    ''' only related rows that have been brought into the context.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpDivision", "tblFamily")>
    Public Property Families() As EntityCollection(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpDivision", "tblFamily")
        End Get
        Set
            ' Assigning Nothing is ignored and the existing collection is kept.
            ' InitializeRelatedCollection attaches a collection built elsewhere, such as by a
            ' deserializer, and every collection setter below follows the same pattern.
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpDivision", "tblFamily", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Users are reached through FK_tlkpUser_tlkpDivision, a separate association from the
    ''' UserDivisions link rows below, so the two collections are loaded and changed independently.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpUser_tlkpDivision", "tlkpUser")>
    Public Property Users() As EntityCollection(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of User)("CAREData.FK_tlkpUser_tlkpDivision", "tlkpUser")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of User)("CAREData.FK_tlkpUser_tlkpDivision", "tlkpUser", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds the UserDivision rows of FK_tlnkUserDivision_tlkpDivision that point at this division.
    ''' This is a separate association from Users.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkUserDivision_tlkpDivision", "tlnkUserDivision")>
    Public Property UserDivisions() As EntityCollection(Of UserDivision)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of UserDivision)("CAREData.FK_tlnkUserDivision_tlkpDivision", "tlnkUserDivision")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of UserDivision)("CAREData.FK_tlnkUserDivision_tlkpDivision", "tlnkUserDivision", value)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Despite its plural name, this property holds a single CW115ReportHeader, the other end of
    ''' the association whose Division property points back here. Because that header's key is
    ''' DivisionID, a division has at most one. Value is Nothing when no related header exists or
    ''' none has been brought into the context.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCW115_Header_tlkpDivision", "tblCW115_Header")>
    Public Property CW115ReportHeaders() As CW115ReportHeader
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CW115ReportHeader)("CAREData.FK_tblCW115_Header_tlkpDivision", "tblCW115_Header").Value
        End Get
        Set
            ' Setting Value replaces the related header on this end, and relationship fix-up
            ' updates the header's Division side of the same association.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CW115ReportHeader)("CAREData.FK_tblCW115_Header_tlkpDivision", "tblCW115_Header").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference so callers can check IsLoaded or call Load; Browsable(False)
    ''' hides it from designers. Assigning Nothing is ignored, as in the collection setters.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property CW115ReportHeadersReference() As EntityReference(Of CW115ReportHeader)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CW115ReportHeader)("CAREData.FK_tblCW115_Header_tlkpDivision", "tblCW115_Header")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CW115ReportHeader)("CAREData.FK_tblCW115_Header_tlkpDivision", "tblCW115_Header", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same single-reference pattern as CW115ReportHeaders, here for a
    ''' CalWORKsCaseloadReportHeader. Because it is a reference, the model allows at most one such
    ''' header per division.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCalworksCaseLoad_Header_tlkpDivision", "CalWORKsCaseloadReportHeader")>
    Public Property tblCalworksCaseLoad_Header() As CalWORKsCaseloadReportHeader
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CalWORKsCaseloadReportHeader)("CAREData.FK_tblCalworksCaseLoad_Header_tlkpDivision", "CalWORKsCaseloadReportHeader").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CalWORKsCaseloadReportHeader)("CAREData.FK_tblCalworksCaseLoad_Header_tlkpDivision", "CalWORKsCaseloadReportHeader").Value = value
        End Set
    End Property

    ''' <summary>
    ''' This reference accessor lets callers load the caseload header explicitly. Its role string is
    ''' the entity name CalWORKsCaseloadReportHeader, unlike the tblCW115_Header role used on the
    ''' CW115 association.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tblCalworksCaseLoad_HeaderReference() As EntityReference(Of CalWORKsCaseloadReportHeader)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CalWORKsCaseloadReportHeader)("CAREData.FK_tblCalworksCaseLoad_Header_tlkpDivision", "CalWORKsCaseloadReportHeader")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CalWORKsCaseloadReportHeader)("CAREData.FK_tblCalworksCaseLoad_Header_tlkpDivision", "CalWORKsCaseloadReportHeader", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links at most one CD9400ReportHeader per division through FK_tblCD9400_Header_tlkpDivision.
    ''' The getter and setter read and write Value on the same EntityReference that
    ''' tblCD9400_HeaderReference returns.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCD9400_Header_tlkpDivision", "CD9400ReportHeader")>
    Public Property tblCD9400_Header() As CD9400ReportHeader
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CD9400ReportHeader)("CAREData.FK_tblCD9400_Header_tlkpDivision", "CD9400ReportHeader").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CD9400ReportHeader)("CAREData.FK_tblCD9400_Header_tlkpDivision", "CD9400ReportHeader").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning Nothing here leaves the reference in place. To drop the related header, set
    ''' tblCD9400_Header to Nothing instead, which clears the reference's Value.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tblCD9400_HeaderReference() As EntityReference(Of CD9400ReportHeader)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CD9400ReportHeader)("CAREData.FK_tblCD9400_Header_tlkpDivision", "CD9400ReportHeader")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CD9400ReportHeader)("CAREData.FK_tblCD9400_Header_tlkpDivision", "CD9400ReportHeader", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links a single CD9608BReportHeader, with the same pattern and Nothing handling as the other
    ''' header references.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCD9608B_Header_tlkpDivision", "CD9608BReportHeader")>
    Public Property tblCD9608B_Header() As CD9608BReportHeader
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CD9608BReportHeader)("CAREData.FK_tblCD9608B_Header_tlkpDivision", "CD9608BReportHeader").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CD9608BReportHeader)("CAREData.FK_tblCD9608B_Header_tlkpDivision", "CD9608BReportHeader").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tblCD9608B_HeaderReference() As EntityReference(Of CD9608BReportHeader)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CD9608BReportHeader)("CAREData.FK_tblCD9608B_Header_tlkpDivision", "CD9608BReportHeader")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CD9608BReportHeader)("CAREData.FK_tblCD9608B_Header_tlkpDivision", "CD9608BReportHeader", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links a single CDD801AReportHeader through FK_tblCDD801A_Header_tlkpDivision. Value is
    ''' Nothing when no related header is in the context.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCDD801A_Header_tlkpDivision", "CDD801AReportHeader")>
    Public Property tblCDD801A_Header() As CDD801AReportHeader
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CDD801AReportHeader)("CAREData.FK_tblCDD801A_Header_tlkpDivision", "CDD801AReportHeader").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CDD801AReportHeader)("CAREData.FK_tblCDD801A_Header_tlkpDivision", "CDD801AReportHeader").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other Reference properties, this one is hidden from designers. It is where a caller
    ''' checks IsLoaded or calls Load before reading tblCDD801A_Header.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tblCDD801A_HeaderReference() As EntityReference(Of CDD801AReportHeader)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CDD801AReportHeader)("CAREData.FK_tblCDD801A_Header_tlkpDivision", "CDD801AReportHeader")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CDD801AReportHeader)("CAREData.FK_tblCDD801A_Header_tlkpDivision", "CDD801AReportHeader", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the headers above, FENVARIO8501ReportAccountingEntry is reached through a collection,
    ''' so a division can hold many accounting entries. The collection reflects only the entries
    ''' that have been brought into the context.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFENVARIO8501_Accounting_tlkpDivision", "FENVARIO8501ReportAccountingEntry")>
    Public Property tblFENVARIO8501_Accounting() As EntityCollection(Of FENVARIO8501ReportAccountingEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FENVARIO8501ReportAccountingEntry)("CAREData.FK_tblFENVARIO8501_Accounting_tlkpDivision", "FENVARIO8501ReportAccountingEntry")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FENVARIO8501ReportAccountingEntry)("CAREData.FK_tblFENVARIO8501_Accounting_tlkpDivision", "FENVARIO8501ReportAccountingEntry", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' FENVARIO9500AttendanceReportHeader rows are also a collection, so a division can hold many
    ''' of them, whereas FENVARIO9516DReportHeader below is a single reference.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFENVARIO9500Center_Header_tlkpDivision", "FENVARIO9500AttendanceReportHeader")>
    Public Property tblFENVARIO9500Center_Header() As EntityCollection(Of FENVARIO9500AttendanceReportHeader)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FENVARIO9500AttendanceReportHeader)("CAREData.FK_tblFENVARIO9500Center_Header_tlkpDivision", "FENVARIO9500AttendanceReportHeader")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FENVARIO9500AttendanceReportHeader)("CAREData.FK_tblFENVARIO9500Center_Header_tlkpDivision", "FENVARIO9500AttendanceReportHeader", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links at most one FENVARIO9516DReportHeader per division. Setting Value to Nothing removes
    ''' the relationship on this end, while assigning Nothing to tblFENVARIO9516D_HeaderReference
    ''' has no effect.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFENVARIO9516D_Header_tlkpDivision", "FENVARIO9516DReportHeader")>
    Public Property tblFENVARIO9516D_Header() As FENVARIO9516DReportHeader
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FENVARIO9516DReportHeader)("CAREData.FK_tblFENVARIO9516D_Header_tlkpDivision", "FENVARIO9516DReportHeader").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FENVARIO9516DReportHeader)("CAREData.FK_tblFENVARIO9516D_Header_tlkpDivision", "FENVARIO9516DReportHeader").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tblFENVARIO9516D_HeaderReference() As EntityReference(Of FENVARIO9516DReportHeader)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FENVARIO9516DReportHeader)("CAREData.FK_tblFENVARIO9516D_Header_tlkpDivision", "FENVARIO9516DReportHeader")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FENVARIO9516DReportHeader)("CAREData.FK_tblFENVARIO9516D_Header_tlkpDivision", "FENVARIO9516DReportHeader", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds the FamilyDivisionHistoryItem rows that name this division. They come through an
    ''' association separate from Families, so the two collections are loaded and changed
    ''' independently.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyDivisionHistory_tlkpDivision", "tblFamilyDivisionHistory")>
    Public Property tblFamilyDivisionHistories() As EntityCollection(Of FamilyDivisionHistoryItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyDivisionHistoryItem)("CAREData.FK_tblFamilyDivisionHistory_tlkpDivision", "tblFamilyDivisionHistory")
        End Get
        Set
            If (Not (value Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyDivisionHistoryItem)("CAREData.FK_tblFamilyDivisionHistory_tlkpDivision", "tblFamilyDivisionHistory", value)
            End If
        End Set
    End Property

#End Region

End Class
