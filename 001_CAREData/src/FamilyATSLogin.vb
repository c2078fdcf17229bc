' Holds one login row tied to a family as an Entity Framework entity object that the ObjectContext
' change tracker can follow. Each scalar property stores its value in a private field, and each
' setter wraps the write in ReportPropertyChanging and ReportPropertyChanged so the tracker and
' any listeners see the edit. Family and FamilyReference read the same relationship end through
' the relationship manager: one gives the related entity, the other the reference object behind
' it. The data contract keeps object identity, so a login and its family can refer to each other
' when serialized.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyATSLogin")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class FamilyATSLogin
    Inherits EntityObject

    ''' <summary>
    ''' Change these fields only through their properties. A direct field write skips change
    ''' notification, so the tracker never learns of the edit and will not save it.
    ''' </summary>
    Private _ID As Integer
    Private _Login As String
    Private _Password As String
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _FamilyID As Integer
    Private _PinCode As String
    Private _ConfirmImageID As Nullable(Of Integer)
    Private _FirstName As String
    Private _LastName As String

    ''' <summary>
    ''' Builds an instance with the four members the model marks non-nullable. The initializer runs
    ''' the property setters, so passing Nothing for login or password throws a constraint exception
    ''' here. An id of 0 equals the field default, so the ID setter's equality check skips its
    ''' notifications.
    ''' </summary>
    Public Shared Function CreateFamilyATSLogin(id As Integer, login As String, password As String, familyID As Integer) As FamilyATSLogin
        Return New FamilyATSLogin() With {.ID = id, .Login = login, .Password = password, .FamilyID = familyID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' With this equality guard, assigning the current key value again raises no change
            ' notification. Entity Framework refuses key changes on an entity it tracks, so only a
            ' real change should reach the tracker.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Login() As String
        Get
            Return _Login
        End Get
        Set(value As String)
            ' Unlike the key setter, this setter reports a change on every assignment, even when
            ' the new value equals the old one.
            ReportPropertyChanging("Login")
            ' False marks the value non-nullable, so SetValidValue throws on Nothing instead of
            ' storing it. Password follows the same rule.
            _Login = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Login")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(value As String)
            ReportPropertyChanging("Password")
            _Password = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Password")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate() As Nullable(Of DateTime)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate() As Nullable(Of DateTime)
        Get
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PinCode() As String
        Get
            Return _PinCode
        End Get
        Set(value As String)
            ReportPropertyChanging("PinCode")
            ' True lets Nothing through, so a missing PIN is stored as Nothing. FirstName and
            ' LastName follow the same rule.
            _PinCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PinCode")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ConfirmImageID() As Nullable(Of Integer)
        Get
            Return _ConfirmImageID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ConfirmImageID")
            _ConfirmImageID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ConfirmImageID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FirstName() As String
        Get
            Return _FirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("FirstName")
            _FirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FirstName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LastName() As String
        Get
            Return _LastName
        End Get
        Set(value As String)
            ReportPropertyChanging("LastName")
            _LastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LastName")
        End Set
    End Property

    ''' <summary>
    ''' Left out of XML and SOAP serialization but kept as a data member, so only data contract
    ''' serialization carries the related family. The reference-preserving contract keeps the
    ''' family's link back to this login from recursing.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tATSFamilyLogin_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            ' Looks up the relationship by its namespace-qualified name and the Family role. The
            ' strings must match the model exactly or the lookup fails.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tATSFamilyLogin_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            ' Assigning a family sets this end of the relationship, and assigning Nothing clears
            ' it. Either way the change tracker records the change.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tATSFamilyLogin_tblFamily", "Family").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tATSFamilyLogin_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' A Nothing reference is ignored, so this setter cannot clear the link; assign Family
            ' = Nothing for that. InitializeRelatedReference puts a reference object supplied from
            ' outside, such as one rebuilt by deserialization, in place of the manager's own.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tATSFamilyLogin_tblFamily", "Family", value)
            End If
        End Set
    End Property

End Class
