' Represents a keyed name entry as an Entity Framework ObjectContext entity. The factory sets the
' key and the required name, and each setter reports its change to change tracking.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Carries the same model-binding and serialization attributes as the other CAREData entities, so
''' instances can be sent through data contracts with their references kept intact.
''' </summary>
<EdmEntityType(NamespaceName:="CAREData", Name:="IncomeAssessment"), DataContract(IsReference:=True), Serializable()>
Public Class IncomeAssessment
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new IncomeAssessment object.
    ''' </summary>
    Public Shared Function CreateIncomeAssessment(id As Global.System.Int32, name As Global.System.String) As IncomeAssessment
        Dim incomeAssessment As New IncomeAssessment()
        ' ID is set before Name. A Nothing name therefore throws from the Name setter after the
        ' key is already assigned, and no entity is returned.
        incomeAssessment.ID = id
        incomeAssessment.Name = name
        Return incomeAssessment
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
            ' The key setter notifies only when the value actually differs, so re-setting the
            ' current key on a tracked instance is a no-op.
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
    Public Property Name() As Global.System.String
        Get
            Return _Name
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Name")
            ' Passing False makes SetValidValue throw on Nothing, because the model marks Name as
            ' non-nullable.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String


#End Region

End Class
