' Maps a membership user row, keyed by a Guid, to an Entity Framework object-layer entity with
' change-tracked scalar properties. Required strings are checked for Nothing when assigned.
' Nullable ones accept it. The user links to one membership record through a RelationshipManager
' reference and to many roles through the aspnet_UsersInRoles association collection.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="aspnetUsers")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class aspnetUsers
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields for the mapped scalars; code should write them only through the setters so
    ''' the change tracker is notified.
    ''' </summary>
    Private _ApplicationId As Guid
    Private _ID As Guid
    Private _UserName As String
    Private _LoweredUserName As String
    Private _MobileAlias As String
    Private _IsAnonymous As Boolean
    Private _LastActivityDate As Date

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Fills every non-nullable property; MobileAlias stays Nothing. Passing Nothing for userName
    ''' or loweredUserName makes the property setter throw. The factory does not derive
    ''' loweredUserName from userName, so each must be supplied.
    ''' </summary>
    Public Shared Function CreateaspnetUsers(applicationId As Guid, id As Guid, userName As String, loweredUserName As String, isAnonymous As Boolean, lastActivityDate As Date) As aspnetUsers
        Return New aspnetUsers With {.ApplicationId = applicationId, .ID = id, .UserName = userName, .LoweredUserName = loweredUserName, .IsAnonymous = isAnonymous, .LastActivityDate = lastActivityDate}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ApplicationId As Guid
        Get
            Return _ApplicationId
        End Get
        Set(value As Guid)
            ReportPropertyChanging("ApplicationId")
            _ApplicationId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ApplicationId")
        End Set
    End Property

    ''' <summary>
    ''' The Guid ID is the sole entity key; ApplicationId is mapped as an ordinary non-key column.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Guid
        Get
            Return _ID
        End Get
        Set(value As Guid)
            ' Only a differing Guid raises change notifications, so reassigning the same key is a
            ' no-op.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property UserName As String
        Get
            Return _UserName
        End Get
        Set(value As String)
            ReportPropertyChanging("UserName")
            ' The False argument marks the value non-nullable, so SetValidValue throws on Nothing
            ' instead of storing it. LoweredUserName below uses the same check.
            _UserName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("UserName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property LoweredUserName As String
        Get
            Return _LoweredUserName
        End Get
        Set(value As String)
            ReportPropertyChanging("LoweredUserName")
            _LoweredUserName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("LoweredUserName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MobileAlias As String
        Get
            Return _MobileAlias
        End Get
        Set(value As String)
            ReportPropertyChanging("MobileAlias")
            ' True permits Nothing, matching IsNullable in the attribute above.
            _MobileAlias = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MobileAlias")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IsAnonymous As Boolean
        Get
            Return _IsAnonymous
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("IsAnonymous")
            _IsAnonymous = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IsAnonymous")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property LastActivityDate As Date
        Get
            Return _LastActivityDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("LastActivityDate")
            _LastActivityDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastActivityDate")
        End Set
    End Property

    ''' <summary>
    ''' Single-valued navigation to the membership row; it returns Nothing when that row is not
    ''' loaded or attached.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK__aspnet_Me__UserI__189C3ED8", "aspnet_Membership")>
    Public Property aspnetMembership As aspnetMembership
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnetMembership)("CAREData.FK__aspnet_Me__UserI__189C3ED8", "aspnet_Membership").Value
        End Get
        Set(value As aspnetMembership)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnetMembership)("CAREData.FK__aspnet_Me__UserI__189C3ED8", "aspnet_Membership").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property aspnetMembershipReference As EntityReference(Of aspnetMembership)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of aspnetMembership)("CAREData.FK__aspnet_Me__UserI__189C3ED8", "aspnet_Membership")
        End Get
        Set(value As EntityReference(Of aspnetMembership))
            ' A Nothing reference is ignored, leaving the current membership link unchanged; the
            ' roles setter below has the same guard.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of aspnetMembership)("CAREData.FK__aspnet_Me__UserI__189C3ED8", "aspnet_Membership", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Many-to-many navigation through the association named aspnet_UsersInRoles. Adding a role to
    ''' this collection creates the link row when changes are saved.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "aspnet_UsersInRoles", "aspnetRole")>
    Public Property aspnet_Roles() As EntityCollection(Of aspnetRole)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of aspnetRole)("CAREData.aspnet_UsersInRoles", "aspnetRole")
        End Get
        Set(value As EntityCollection(Of aspnetRole))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of aspnetRole)("CAREData.aspnet_UsersInRoles", "aspnetRole", value)
            End If
        End Set
    End Property
End Class
