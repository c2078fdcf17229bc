' Holds one row of an employer search as the Entity Framework complex type
' CAREData.SearchEmployerResult, so query results can be loaded into it and sent through data
' contract serialization. The factory fills the two members the model marks non-nullable. Each
' setter wraps a StructuralObject.SetValidValue store between the ComplexObject change notices, so
' change tracking sees every assignment. IndustryTypeID is the only member that may hold Nothing.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' IsReference keeps object identity during serialization, so an instance reached twice in one
''' graph is written once and referenced after that.
''' </summary>
<DataContract(IsReference:=True)>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SearchEmployerResult")>
Public Class SearchEmployerResult
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new SearchEmployerResult object.
    ''' </summary>
    ''' <param name="employer_ID">Initial value of the Employer_ID property.</param>
    ''' <param name="employer">Initial value of the Employer property.</param>
    Public Shared Function CreateSearchEmployerResult(employer_ID As Integer, employer As String) As SearchEmployerResult
        Dim result As New SearchEmployerResult()
        result.Employer_ID = employer_ID
        result.Employer = employer
        Return result
    End Function

    #End Region
    #Region "Simple Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Employer_ID As Integer
        Get
            Return _Employer_ID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("Employer_ID")
            _Employer_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Employer_ID")
        End Set
    End Property
    Private _Employer_ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Employer As String
        Get
            Return _Employer
        End Get
        Set(value As String)
            ReportPropertyChanging("Employer")
            ' The False flag makes SetValidValue reject Nothing with a ConstraintException, so the
            ' field keeps its old value even though ReportPropertyChanging has already fired.
            _Employer = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Employer")
        End Set
    End Property
    Private _Employer As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IndustryTypeID As Nullable(Of Integer)
        Get
            Return _IndustryTypeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IndustryTypeID")
            _IndustryTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IndustryTypeID")
        End Set
    End Property
    Private _IndustryTypeID As Nullable(Of Integer)

    #End Region
End Class
