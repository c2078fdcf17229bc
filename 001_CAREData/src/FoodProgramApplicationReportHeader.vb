' Holds the header values for a food program application report as a keyed Entity Framework
' entity: a division ID plus nullable text fields for center name, phone, address, city and zip
' code. Each setter raises change notifications around its store so the context can track edits.
' The factory requires only the key.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FoodProgramApplicationReportHeader")>
<DataContractAttribute(IsReference:=True)>
Public Class FoodProgramApplicationReportHeader
    Inherits EntityObject

    ''' <summary>
    ''' Backing field for the key. The factory sets it, while every text field starts as Nothing.
    ''' </summary>
    Private _DivisionID As Integer
    Private _CenterName As String
    Private _PhoneNumber As String
    Private _Address As String
    Private _City As String
    Private _ZipCode As String

    ''' <summary>
    ''' Only DivisionID is required, because every other column is nullable.
    ''' </summary>
    Public Shared Function CreateFoodProgramApplicationReportHeader(divisionID As Integer) As FoodProgramApplicationReportHeader
        Return New FoodProgramApplicationReportHeader() With {.DivisionID = divisionID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DivisionID() As Integer
        Get
            Return _DivisionID
        End Get
        Set(value As Integer)
            ' Setting the key to its current value is skipped, so a tracked instance is not
            ' reported as changing its identity.
            If (_DivisionID <> value) Then
                ReportPropertyChanging("DivisionID")
                _DivisionID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsNullable True matches the True passed to SetValidValue below, so Nothing is accepted as a
    ''' value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CenterName() As String
        Get
            Return _CenterName
        End Get
        Set(value As String)
            ReportPropertyChanging("CenterName")
            ' The second argument allows null. With False, SetValidValue would raise a constraint
            ' exception on Nothing. An empty string is stored unchanged.
            _CenterName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CenterName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PhoneNumber() As String
        Get
            Return _PhoneNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("PhoneNumber")
            _PhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PhoneNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Address() As String
        Get
            Return _Address
        End Get
        Set(value As String)
            ReportPropertyChanging("Address")
            _Address = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property City() As String
        Get
            Return _City
        End Get
        Set(value As String)
            ReportPropertyChanging("City")
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ZipCode() As String
        Get
            Return _ZipCode
        End Get
        Set(value As String)
            ReportPropertyChanging("ZipCode")
            _ZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ZipCode")
        End Set
    End Property
End Class
