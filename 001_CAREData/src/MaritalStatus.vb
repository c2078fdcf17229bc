''' <summary>
''' Entity Framework entity for one marital-status lookup row, keyed by an integer ID and carrying a
''' required description. Each setter reports its change to the context's change tracker through
''' ReportPropertyChanging and ReportPropertyChanged. The factory builds a detached instance by
''' running those same setters, so the setters' checks also apply to factory input.
''' </summary>
<System.Serializable()>
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="MaritalStatus")>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class MaritalStatus
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    Public Sub New()
    End Sub

#Region "Factory Method"

    ''' <summary>
    ''' Create a new MaritalStatus object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="description">Initial value of the Description property.</param>
    Public Shared Function CreateMaritalStatus(ByVal id As Integer, ByVal description As String) As MaritalStatus
        ' The factory calls the parameterless constructor and then the setters. Passing Nothing as
        ' the description throws from SetValidValue, because Description is declared non-nullable.
        ' Passing id 0 matches the field's default, so the ID setter reports nothing.
        Dim maritalStatus As MaritalStatus = New MaritalStatus()
        maritalStatus.ID = id
        maritalStatus.Description = description
        Return maritalStatus
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' Marital status ID number
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Because of the inequality guard, assigning the current key again does nothing and
            ' reports no change. On an entity the context is tracking, Entity Framework refuses a
            ' real key change.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' Marital status description
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Description")
            _Description = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

#End Region
End Class
