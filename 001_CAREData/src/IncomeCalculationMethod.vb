' Represents a keyed description entry as an Entity Framework ObjectContext entity. The factory
' requires both the key and the description, and setters report each change to the tracker around
' the assignment.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<EdmEntityType(NamespaceName:="CAREData", Name:="IncomeCalculationMethod"), DataContract(IsReference:=True), Serializable()>
Public Class IncomeCalculationMethod
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new IncomeCalculationMethod object.
    ''' </summary>
    Public Shared Function CreateIncomeCalculationMethod(id As Global.System.Int32, description As Global.System.String) As IncomeCalculationMethod
        Dim incomeCalculationMethod As New IncomeCalculationMethod()
        ' Description is non-nullable, so CreateIncomeCalculationMethod(1, Nothing) sets ID to 1
        ' and then throws from the Description setter.
        incomeCalculationMethod.ID = id
        incomeCalculationMethod.Description = description
        Return incomeCalculationMethod
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property ID() As Global.System.Int32
        Get
            Return _ID
        End Get
        Set(value As Global.System.Int32)
            ' The key change is reported only for a different value, which keeps repeated
            ' assignments of the same ID silent.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Description() As Global.System.String
        Get
            Return _Description
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Description")
            ' SetValidValue with False rejects Nothing. Other strings are kept verbatim.
            _Description = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As Global.System.String

#End Region

End Class
