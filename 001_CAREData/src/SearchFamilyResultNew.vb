' Carries one row of a family search as the Entity Framework complex type
' CAREData.SearchFamilyResultNew, with the same members as SearchFamilyResult plus two
' non-nullable numbers, RowNum as a Long and NumberOfRows as an Integer. Because the model marks
' ID, RowNum and NumberOfRows non-nullable, the factory requires all three, while the text members
' and TermDate start as Nothing. Every setter places a StructuralObject.SetValidValue store
' between the changing and changed notices, so the ObjectContext and any owning entity track each
' edit.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' IsReference makes serializers write a shared instance once and refer to it afterwards, which
''' keeps identity across a graph of results.
''' </summary>
<DataContract(IsReference:=True)>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SearchFamilyResultNew")>
Public Class SearchFamilyResultNew
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new SearchFamilyResultNew object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="rowNum">Initial value of the RowNum property.</param>
    ''' <param name="numberOfRows">Initial value of the NumberOfRows property.</param>
    Public Shared Function CreateSearchFamilyResultNew(id As Integer, rowNum As Long, numberOfRows As Integer) As SearchFamilyResultNew
        ' The factory assigns through the public setters, so even initial values raise change
        ' notices and pass through SetValidValue.
        Dim result As New SearchFamilyResultNew()
        result.ID = id
        ' rowNum is a Long, so an Integer argument widens implicitly; the value is stored as given
        ' with no range check.
        result.RowNum = rowNum
        ' No code ties NumberOfRows to RowNum, so for example RowNum 50 with NumberOfRows 20 is
        ' accepted as is.
        result.NumberOfRows = numberOfRows
        Return result
    End Function

    #End Region
    #Region "Simple Properties"

    ''' <summary>
    ''' Complex types have no key, so EntityKeyProperty is False; IsNullable False reflects an
    ''' Integer that cannot be Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' The changing notice goes out before the store so the tracker can record the old ID,
            ' and ComplexObject passes it on to the owning entity.
            ReportPropertyChanging("ID")
            ' SetValidValue on an Integer has nothing to check and returns the value, so any
            ' Integer, including zero or a negative number, is stored.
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
            ' True lets SetValidValue accept Nothing, so a row with no first name loads without
            ' error; every string member here uses the same flag.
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
            ' The string is stored exactly as supplied, with no trimming or reformatting, so
            ' callers see the raw value from the query.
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
            ' Nothing passes through the nullable Date overload unchanged, so an absent TermDate
            ' stays Nothing rather than becoming a default date.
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
            ' The changed notice follows the store so listeners that read SpecialistLastName see
            ' the new value rather than the old one.
            _SpecialistLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SpecialistLastName")
        End Set
    End Property
    Private _SpecialistLastName As String

    ''' <summary>
    ''' RowNum is a non-nullable Long, so a result row always carries a number here, defaulting to 0
    ''' when the instance is built without the factory.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RowNum As Long
        Get
            Return _RowNum
        End Get
        Set(value As Long)
            ReportPropertyChanging("RowNum")
            ' The Long overload of SetValidValue returns its argument, so values beyond the
            ' Integer range are kept without loss.
            _RowNum = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RowNum")
        End Set
    End Property
    Private _RowNum As Long

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property NumberOfRows As Integer
        Get
            Return _NumberOfRows
        End Get
        Set(value As Integer)
            ReportPropertyChanging("NumberOfRows")
            ' NumberOfRows is non-nullable, so the factory must supply it, and a plain New
            ' instance holds 0 until it is set.
            _NumberOfRows = StructuralObject.SetValidValue(value)
            ' As with the other setters, this notice closes the pair begun by
            ' ReportPropertyChanging, so the tracker records the new NumberOfRows.
            ReportPropertyChanged("NumberOfRows")
        End Set
    End Property
    Private _NumberOfRows As Integer

    #End Region
End Class
