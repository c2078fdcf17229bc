' Defines a small Entity Framework lookup entity with an integer ID and a Description. Both are
' marked as entity key properties, so the two together form a composite key, and there are no
' navigation properties.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ConfirmationImageID")>
<DataContractAttribute(IsReference:=True)>
Public Class ConfirmationImageID
    Inherits EntityObject

    Private _ID As Integer
    Private _Description As String

    Public Sub New()
    End Sub

    Public Shared Function CreateConfirmationImageID(id As Integer, description As String) As ConfirmationImageID
        Return New ConfirmationImageID() With {.ID = id, .Description = description}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(value As String)
            ' Description is part of the key, so, like ID, it reports a change only when the value
            ' differs. Its string validation rejects Nothing because the property is mapped as
            ' non-nullable.
            If (_Description <> value) Then
                ReportPropertyChanging("Description")
                _Description = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("Description")
            End If
        End Set
    End Property
End Class
