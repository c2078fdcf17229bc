' Represents a keyed entry with an optional name and code as an Entity Framework ObjectContext
' entity. Only the key is required, and every setter reports changes to tracking around the
' assignment.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<EdmEntityType(NamespaceName:="CAREData", Name:="IntakeTransactionType"), DataContract(IsReference:=True), Serializable()>
Public Class IntakeTransactionType
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new IntakeTransactionType object.
    ''' </summary>
    Public Shared Function CreateIntakeTransactionType(id As Global.System.Int32) As IntakeTransactionType
        ' Only the key is supplied, because Name and Code are both nullable and may stay Nothing.
        Dim intakeTransactionType As New IntakeTransactionType()
        intakeTransactionType.ID = id
        Return intakeTransactionType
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
            ' Key notifications fire only when the new ID differs from the stored one.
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
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property Name() As Global.System.String
        Get
            Return _Name
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Name")
            ' Unlike most Name properties in this model, this one is nullable. True lets
            ' SetValidValue accept Nothing.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property Code() As Global.System.String
        Get
            Return _Code
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Code")
            ' Code is also nullable, so an instance can carry neither a name nor a code.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As Global.System.String

#End Region

End Class
