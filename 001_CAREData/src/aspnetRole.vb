' Entity for aspnet_Roles (ID = RoleId); columns as the mapping views give them.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Mapped to the CAREData.aspnetRole entity type and serialized as a reference, so a role shared by
''' several objects in one graph is written once.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="aspnetRole"),  _
 DataContract(IsReference:=true)>  _
Public Class aspnetRole
    Inherits EntityObject
    
    ''' <summary>
    ''' ApplicationId has no equality guard, so every assignment is reported, and it may change on a
    ''' tracked role.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ApplicationId() As Guid
        Get
            Return Me._ApplicationId
        End Get
        Set
            Me.ReportPropertyChanging("ApplicationId")
            Me._ApplicationId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ApplicationId")
        End Set
    End Property
    Private _ApplicationId As Guid
    
    ''' <summary>
    ''' The key setter reports only real changes, since Entity Framework rejects a key change on an
    ''' attached entity. An unchanged Guid passes with no notifications.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Guid
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Guid
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RoleName() As String
        Get
            Return Me._RoleName
        End Get
        Set
            Me.ReportPropertyChanging("RoleName")
            ' RoleName and LoweredRoleName are both non-nullable. Assigning Nothing throws a
            ' ConstraintException after the changing notice has gone out, so the field keeps its
            ' old value.
            Me._RoleName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("RoleName")
        End Set
    End Property
    Private _RoleName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LoweredRoleName() As String
        Get
            Return Me._LoweredRoleName
        End Get
        Set
            Me.ReportPropertyChanging("LoweredRoleName")
            ' This class never lowers RoleName into this field. It holds whatever was assigned, so
            ' the two can differ.
            Me._LoweredRoleName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("LoweredRoleName")
        End Set
    End Property
    Private _LoweredRoleName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            ' Description is the only column of this entity that accepts Nothing.
            Me._Description = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String
End Class
