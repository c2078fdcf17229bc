' Defines an Entity Framework entity that pairs an integer key with a required name. Its factory
' fills both through the tracked setters.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeStatementReportFormatItem")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyFeeStatementReportFormatItem
    Inherits EntityObject

    Private _ID As Integer
    Private _Name As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Because Name goes through its setter, passing Nothing here throws instead of creating the
    ''' entity.
    ''' </summary>
    Public Shared Function CreateFamilyFeeStatementReportFormatItem(ByVal id As Integer, ByVal name As String) As FamilyFeeStatementReportFormatItem
        Return New FamilyFeeStatementReportFormatItem() With {.ID = id, .Name = name}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Skips change reporting when the key is unchanged.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            ' False marks the string as non-nullable, so SetValidValue throws a
            ' ConstraintException for Nothing.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property

End Class
