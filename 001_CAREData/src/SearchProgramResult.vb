' Holds one row of a program search as the Entity Framework complex type
' CAREData.SearchProgramResult, with a required integer Prog_ID and an optional Program_Name. The
' factory sets Prog_ID, the only non-nullable member. Each setter reports the change before and
' after storing through StructuralObject.SetValidValue, so change tracking sees it.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

<DataContract(IsReference:=True)>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SearchProgramResult")>
Public Class SearchProgramResult
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new SearchProgramResult object.
    ''' </summary>
    ''' <param name="prog_ID">Initial value of the Prog_ID property.</param>
    Public Shared Function CreateSearchProgramResult(prog_ID As Integer) As SearchProgramResult
        Dim result As New SearchProgramResult()
        result.Prog_ID = prog_ID
        Return result
    End Function

    #End Region
    #Region "Simple Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Prog_ID As Integer
        Get
            Return _Prog_ID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("Prog_ID")
            _Prog_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Prog_ID")
        End Set
    End Property
    Private _Prog_ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Program_Name As String
        Get
            Return _Program_Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Program_Name")
            ' Unlike Employer in SearchEmployerResult, the True flag lets Program_Name be Nothing,
            ' so a program row without a name loads without raising an error.
            _Program_Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Program_Name")
        End Set
    End Property
    Private _Program_Name As String

    #End Region
End Class
