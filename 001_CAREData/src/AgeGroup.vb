' Defines an Entity Framework entity for an age group keyed by an integer ID, with a name and a
' code that are both required. The factory sets all three values through the property setters.
' Each setter wraps its assignment in change notifications so a tracking context records the edit.
Imports System
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AgeGroup")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class AgeGroup
    Inherits EntityObject
    ''' <summary>
    ''' Name and Code are validated as non-nullable, so passing Nothing for either makes creation
    ''' fail partway through, after ID has already been set.
    ''' </summary>
    Public Shared Function CreateAgeGroup(id As Integer, name As String, code As String) As AgeGroup
        Dim __result As AgeGroup = New AgeGroup
        __result.ID = id
        __result.Name = name
        __result.Code = code
        Return __result
    End Function
    ''' <summary>
    ''' No documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Only a different key raises notifications, whereas Name and Code notify on every
            ' assignment.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    ''' <summary>
    ''' No documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    ''' <summary>
    ''' No documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Code")
            ' False marks Code as non-nullable, matching IsNullable:=False on its attribute, so
            ' Nothing is rejected here.
            _Code = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

End Class
