' Defines an Entity Framework complex type for one family row in fee entry data, shaped like the
' adjustment family row: family and division IDs, the primary names, a division name, a specialist
' ID with names, and a total. Every setter brackets its write with ReportPropertyChanging and
' ReportPropertyChanged so a parent's change tracking sees each edit. All strings are declared
' nullable and accept Nothing. The factory sets just FamilyID and DivisionID.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses
''' <summary>
''' Binary serialization through Serializable copies the backing fields directly; the data-contract
''' path uses the DataMember properties and so runs the setters.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeEntry_Families")>
<DataContract(IsReference:=True)>
Public Class FamilyFeeEntry_Families
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyFeeEntry_Families object.
    ''' </summary>
    ''' <param name="familyID">Initial value of the FamilyID property.</param>
    ''' <param name="divisionID">Initial value of the DivisionID property.</param>
    Public Shared Function CreateFamilyFeeEntry_Families(familyID As Integer, divisionID As Integer) As FamilyFeeEntry_Families
        ' After this call all other members are still Nothing, so callers fill names and Total
        ' separately.
        Dim newFamilies As New FamilyFeeEntry_Families()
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
            ' Reporting Changing before the assignment lets the tracker save the old value;
            ' reporting Changed afterward commits the new one.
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
            ' Passing True to SetValidValue permits Nothing, so a missing first name is stored
            ' without error.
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
            ' Independent of LastName; neither setter copies into the other.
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
            ' Any Integer, including 0, is stored; no lookup confirms the division exists.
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
            ' Not refreshed when DivisionID changes; both must be set by the caller.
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
            ' Nullable(Of Integer); Nothing and 0 are different values.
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
            ' Nothing is allowed because the member is declared nullable.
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
            ' Same nullable rule as FirstName.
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
            ' Kept as given; no sum over other rows happens here.
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
    ''' <summary>
    ''' Has no value until assigned.
    ''' </summary>
    Private _Total As Nullable(Of Decimal)

    #End Region

End Class
