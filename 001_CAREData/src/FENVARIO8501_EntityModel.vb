' Defines two Entity Framework entity classes for the CAREData model: a report header identified
' by a division and program group pair, and a queue row identified by ID that links to a Family.
' Each scalar property keeps its value in a private field and wraps each write between
' ReportPropertyChanging and ReportPropertyChanged so the EntityObject base class can track the
' change. The queue's Family link has no backing field; both of its navigation properties go
' through the entity's RelationshipManager using the FK_tblFENVARIO8501Queue_tblFamily
' association. The shared Create functions set only key and non-nullable values and leave every
' other property at its default.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityTypeAttribute binds the class to the named entity type in the CAREData conceptual
''' model, and IsReference:=True makes the data contract serializer write each object once and refer
''' back to it, so shared or cyclic graphs survive serialization.
''' </summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FENVARIO8501DORTANORReportHeader")> _
<DataContractAttribute(IsReference:=True)> _
Public Class FENVARIO8501DORTANORReportHeader
    Inherits EntityObject
    ''' <summary>
    ''' Only the two key parts are assigned; for example, passing 3 and 7 returns a header with
    ''' DivisionID 3, ProgramGroupID 7 and all four string properties Nothing.
    ''' </summary>
    Public Shared Function CreateFENVARIO8501DORTANORReportHeader(divisionID As Integer, programGroupID As Integer) As FENVARIO8501DORTANORReportHeader
        Dim header As New FENVARIO8501DORTANORReportHeader
        header.DivisionID = divisionID
        header.ProgramGroupID = programGroupID
        Return header
    End Function
    
    Private _DivisionID As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property DivisionID As Integer
        Get
            Return _DivisionID
        End Get
        Set(ByVal value As Integer)
            ' The key setter raises no change events when the value is unchanged, so passing 0 to
            ' the factory raises nothing because the field already holds 0.
            If _DivisionID <> value Then
                ReportPropertyChanging("DivisionID")
                _DivisionID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    
    Private _AgencyName As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property AgencyName As String
        Get
            Return _AgencyName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AgencyName")
            ' Passing True lets SetValidValue accept Nothing, matching IsNullable:=True; unlike
            ' the key setters, this setter reports a change even when the new string equals the
            ' old one.
            _AgencyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AgencyName")
        End Set
    End Property
    
    Private _County As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property County As String
        Get
            Return _County
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("County")
            _County = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("County")
        End Set
    End Property
    
    Private _VendorCode As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property VendorCode As String
        Get
            Return _VendorCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("VendorCode")
            _VendorCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VendorCode")
        End Set
    End Property
    
    Private _FENVARIOAnalyst As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FENVARIOAnalyst As String
        Get
            Return _FENVARIOAnalyst
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FENVARIOAnalyst")
            _FENVARIOAnalyst = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FENVARIOAnalyst")
        End Set
    End Property
    
    Private _ContractNumber As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ContractNumber As String
        Get
            Return _ContractNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ContractNumber")
            _ContractNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContractNumber")
        End Set
    End Property
    
    Private _ProgramGroupID As Integer
    ''' <summary>
    ''' Together with DivisionID this forms the composite key, so a header is identified only by the
    ''' pair, not by either value alone.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ProgramGroupID As Integer
        Get
            Return _ProgramGroupID
        End Get
        Set(ByVal value As Integer)
            If _ProgramGroupID <> value Then
                ReportPropertyChanging("ProgramGroupID")
                _ProgramGroupID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ProgramGroupID")
            End If
        End Set
    End Property
    
End Class

<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FENVARIO8501Queue")> _
<DataContractAttribute(IsReference:=True)> _
Public Class FENVARIO8501Queue
    Inherits EntityObject
    ''' <summary>
    ''' Sets the key and the required FamilyID; EffectiveDate stays Nothing and the Family
    ''' navigation stays empty until assigned or loaded.
    ''' </summary>
    Public Shared Function CreateFENVARIO8501Queue(id As Integer, familyID As Integer) As FENVARIO8501Queue
        Dim queue As New FENVARIO8501Queue
        queue.ID = id
        queue.FamilyID = familyID
        Return queue
    End Function
    
    Private _ID As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' ID is the sole key of the queue row and follows the same skip-if-equal rule as the
            ' header keys.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    Private _FamilyID As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property FamilyID As Integer
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Integer)
            ' FamilyID cannot be null but is not a key, so this setter notifies on every
            ' assignment, including an unchanged value.
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    
    Private _EffectiveDate As Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EffectiveDate As Nullable(Of Date)
        Get
            Return _EffectiveDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("EffectiveDate")
            ' Nothing passes through SetValidValue for a Nullable(Of Date), so a row without an
            ' effective date is a valid state.
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    
    ''' <summary>
    ''' The related Family is left out of XML and SOAP serialization but kept for data contract
    ''' serialization, where IsReference handles repeated objects.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFENVARIO8501Queue_tblFamily", "Family")> _
    Public Property Family As Family
        Get
            ' Returns the Value of the relationship's EntityReference, which is Nothing when no
            ' related Family is loaded or attached.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFENVARIO8501Queue_tblFamily", "Family").Value
        End Get
        Set(ByVal value As Family)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFENVARIO8501Queue_tblFamily", "Family").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property FamilyReference As EntityReference(Of Family)
        Get
            ' Exposes the EntityReference itself so callers can use members such as Load and
            ' IsLoaded instead of only the related object.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFENVARIO8501Queue_tblFamily", "Family")
        End Get
        Set(ByVal value As EntityReference(Of Family))
            ' An assignment of Nothing is ignored, so it leaves the existing reference in place
            ' rather than clearing it.
            If Not value Is Nothing Then
                ' InitializeRelatedReference attaches the given reference object, such as one
                ' produced by deserialization, to this entity's relationship manager.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFENVARIO8501Queue_tblFamily", "Family", value)
            End If
        End Set
    End Property
    
End Class
