' Carries one row of a family search as the Entity Framework complex type
' CAREData.SearchFamilyResult: an integer ID plus a set of optional text columns and one optional
' date. ID is the only non-nullable member, so the factory takes just that value, and every other
' member stays Nothing until assigned. Each setter follows the same three steps: announce the
' change, store the value through StructuralObject.SetValidValue, then confirm the change. That
' order lets the ObjectContext change tracker, and any entity that owns this complex value, record
' the old and new values.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' The two serialization attributes let the type go through both data contract and runtime
''' serializers, and IsReference keeps one copy of an instance that appears more than once in a
''' graph.
''' </summary>
<DataContract(IsReference:=True)>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SearchFamilyResult")>
Public Class SearchFamilyResult
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new SearchFamilyResult object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateSearchFamilyResult(id As Integer) As SearchFamilyResult
        ' Only ID is set because it is the sole non-nullable member, so a new instance has every
        ' string member and TermDate equal to Nothing.
        Dim result As New SearchFamilyResult()
        result.ID = id
        Return result
    End Function

    #End Region
    #Region "Simple Properties"

    ''' <summary>
    ''' Complex types carry no key, so EntityKeyProperty is False here and on every other member;
    ''' IsNullable False matches an Integer that cannot hold Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Announcing before the store lets the tracker capture the old value, and
            ' ComplexObject forwards the notice to the owning entity so its complex property is
            ' marked as changing too.
            ReportPropertyChanging("ID")
            ' For an Integer, SetValidValue performs no null check and returns the value as given,
            ' so this is a plain store.
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryFirstName As String
        Get
            Return _PrimaryFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryFirstName")
            ' True allows Nothing, so a row with no first name is stored as Nothing rather than
            ' raising an error; every string member in this class passes the same flag.
            _PrimaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryFirstName")
        End Set
    End Property
    Private _PrimaryFirstName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryLastName As String
        Get
            Return _PrimaryLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryLastName")
            _PrimaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryLastName")
        End Set
    End Property
    Private _PrimaryLastName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryFirstName As String
        Get
            Return _SecondaryFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondaryFirstName")
            _SecondaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryFirstName")
        End Set
    End Property
    Private _SecondaryFirstName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryLastName As String
        Get
            Return _SecondaryLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondaryLastName")
            _SecondaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryLastName")
        End Set
    End Property
    Private _SecondaryLastName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CaseNumber As String
        Get
            Return _CaseNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("CaseNumber")
            _CaseNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CaseNumber")
        End Set
    End Property
    Private _CaseNumber As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimarySSN As String
        Get
            Return _PrimarySSN
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimarySSN")
            ' The value is kept as a string exactly as supplied, so any formatting characters in
            ' it pass through unchanged.
            _PrimarySSN = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimarySSN")
        End Set
    End Property
    Private _PrimarySSN As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondarySSN As String
        Get
            Return _SecondarySSN
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondarySSN")
            _SecondarySSN = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondarySSN")
        End Set
    End Property
    Private _SecondarySSN As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Address1 As String
        Get
            Return _Address1
        End Get
        Set(value As String)
            ReportPropertyChanging("Address1")
            _Address1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Address2 As String
        Get
            Return _Address2
        End Get
        Set(value As String)
            ReportPropertyChanging("Address2")
            _Address2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property City As String
        Get
            Return _City
        End Get
        Set(value As String)
            ReportPropertyChanging("City")
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ZipCode As String
        Get
            Return _ZipCode
        End Get
        Set(value As String)
            ReportPropertyChanging("ZipCode")
            _ZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TermDate As Nullable(Of Date)
        Get
            Return _TermDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("TermDate")
            ' The nullable Date overload passes Nothing straight through, so an absent TermDate
            ' stays Nothing instead of turning into a default date.
            _TermDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TermDate")
        End Set
    End Property
    Private _TermDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Division As String
        Get
            Return _Division
        End Get
        Set(value As String)
            ReportPropertyChanging("Division")
            _Division = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Division")
        End Set
    End Property
    Private _Division As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SpecialistFirstName As String
        Get
            Return _SpecialistFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("SpecialistFirstName")
            ' SpecialistFirstName and SpecialistLastName are set independently, so one can be
            ' Nothing while the other holds a value.
            _SpecialistFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SpecialistFirstName")
        End Set
    End Property
    Private _SpecialistFirstName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SpecialistLastName As String
        Get
            Return _SpecialistLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("SpecialistLastName")
            _SpecialistLastName = StructuralObject.SetValidValue(value, True)
            ' The changed notice comes after the store so any listener reading SpecialistLastName
            ' gets the new value; reporting before the assignment would hand listeners the old
            ' one.
            ReportPropertyChanged("SpecialistLastName")
        End Set
    End Property
    Private _SpecialistLastName As String

    #End Region
End Class
