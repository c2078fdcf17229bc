Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="EducationLevel"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class EducationLevel
    Inherits EntityObject
    
    '''<summary>
    '''Create a new EducationLevel object.
    '''</summary>
    '''<param name="iD">Initial value of the ID property.</param>
    '''<param name="description">Initial value of the Description property.</param>
    Public Shared Function CreateEducationLevel(ByVal iD As Integer, ByVal description As String) As EducationLevel
        ' Description is the only field besides the key, and it is required, so passing Nothing
        ' throws. This type has no navigation properties.
        Dim newLevel As EducationLevel = New EducationLevel()
        newLevel.ID = iD
        newLevel.Description = description
        Return newLevel
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' The key is reported as changed only when it differs, since a reported key change on
            ' a tracked entity throws.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property Description in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String
End Class
