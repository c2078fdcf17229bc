' Defines an Entity Framework complex type that holds one family row for the fee adjustment data:
' family and division IDs, the primary contact's names, a division name, a specialist ID with
' first and last name, and a total. Each property setter reports the change before and after
' writing, so a parent's tracker records it. Strings go through StructuralObject.SetValidValue as
' nullable, so none of them reject Nothing. The factory fills only FamilyID and DivisionID, the
' two non-nullable members.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses
''' <summary>
''' The Name given here must match the complex type in the CAREData model. IsReference keeps a
''' shared instance from being written twice by the data-contract serializer.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeAdjustment_Families")>
<DataContract(IsReference:=True)>
Public Class FamilyFeeAdjustment_Families
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyFeeAdjustment_Families object.
    ''' </summary>
    ''' <param name="familyID">Initial value of the FamilyID property.</param>
    ''' <param name="divisionID">Initial value of the DivisionID property.</param>
    Public Shared Function CreateFamilyFeeAdjustment_Families(familyID As Integer, divisionID As Integer) As FamilyFeeAdjustment_Families
        ' Setting through the properties makes the factory raise change notifications just as
        ' later edits do; every string and the Nullable members remain Nothing.
        Dim newFamilies As New FamilyFeeAdjustment_Families()
        newFamilies.FamilyID = familyID
        newFamilies.DivisionID = divisionID
        Return newFamilies
    End Function

    #End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ' The name passed to both report calls must equal the property name or the tracker
            ' cannot match the change to the member.
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryFirstName() As String
        Get
            Return _PrimaryFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryFirstName")
            ' True marks the string as nullable, so assigning Nothing succeeds.
            _PrimaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryFirstName")
        End Set
    End Property
    Private _PrimaryFirstName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryLastName() As String
        Get
            Return _PrimaryLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryLastName")
            ' The primary name fields are stored separately from FirstName and LastName below;
            ' setting one pair leaves the other alone.
            _PrimaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryLastName")
        End Set
    End Property
    Private _PrimaryLastName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DivisionID() As Integer
        Get
            Return _DivisionID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("DivisionID")
            ' Non-nullable Integer, so an object made with New and not the factory reports 0 here.
            _DivisionID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DivisionID")
        End Set
    End Property
    Private _DivisionID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Division() As String
        Get
            Return _Division
        End Get
        Set(value As String)
            ReportPropertyChanging("Division")
            ' Division text and DivisionID are stored independently; changing the ID does not
            ' refresh this name.
            _Division = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Division")
        End Set
    End Property
    Private _Division As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SpecialistID() As Nullable(Of Integer)
        Get
            Return _SpecialistID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SpecialistID")
            ' Nothing is a legal value, distinct from 0.
            _SpecialistID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FirstName() As String
        Get
            Return _FirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("FirstName")
            ' Nullable string; Nothing is accepted without a ConstraintException.
            _FirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FirstName")
        End Set
    End Property
    Private _FirstName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LastName() As String
        Get
            Return _LastName
        End Get
        Set(value As String)
            ReportPropertyChanging("LastName")
            ' Same nullable handling as FirstName.
            _LastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LastName")
        End Set
    End Property
    Private _LastName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Total() As Nullable(Of Decimal)
        Get
            Return _Total
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Total")
            ' Stored as supplied; nothing in this class sums or recomputes it.
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
    Private _Total As Nullable(Of Decimal)

    #End Region

End Class
