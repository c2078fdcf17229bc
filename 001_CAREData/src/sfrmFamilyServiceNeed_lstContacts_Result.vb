' Holds the values of one contact record mapped as an Entity Framework complex type: an ID, a
' phone number with an optional extension, a communication type, a description and an optional
' contact name. Every setter brackets its write with change notifications. Each setter also passes
' the value through StructuralObject.SetValidValue, which enforces the nullability flag for
' strings. The shared factory takes exactly the four values whose columns are mapped as
' non-nullable, so an object built through it has every required field set.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmFamilyServiceNeed_lstContacts_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmFamilyServiceNeed_lstContacts_Result
    Inherits ComplexObject

    Private _ID As Integer
    Private _ContactName As String
    Private _PhoneNumber As String
    Private _Extension As String
    Private _CommType As String
    Private _Description As String

    ''' <summary>
    ''' PhoneNumber, CommType and Description are each checked as required. A Nothing for any of
    ''' them throws a ConstraintException partway through, and the partly filled object is never
    ''' returned. ContactName and Extension stay Nothing.
    ''' </summary>
    Public Shared Function CreatesfrmFamilyServiceNeed_lstContacts_Result(id As Integer, phoneNumber As String, commType As String, description As String) As sfrmFamilyServiceNeed_lstContacts_Result
        Dim sfrmFamilyServiceNeed_lstContacts_Result As New sfrmFamilyServiceNeed_lstContacts_Result()
        sfrmFamilyServiceNeed_lstContacts_Result.ID = id
        sfrmFamilyServiceNeed_lstContacts_Result.PhoneNumber = phoneNumber
        sfrmFamilyServiceNeed_lstContacts_Result.CommType = commType
        sfrmFamilyServiceNeed_lstContacts_Result.Description = description
        Return sfrmFamilyServiceNeed_lstContacts_Result
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' ID is an Integer, so SetValidValue passes it through unchanged. An instance made
            ' with New instead of the factory reports 0 until ID is set.
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ContactName() As String
        Get
            Return _ContactName
        End Get
        Set(value As String)
            ReportPropertyChanging("ContactName")
            _ContactName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContactName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PhoneNumber() As String
        Get
            Return _PhoneNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("PhoneNumber")
            ' Required: passing False makes SetValidValue throw on Nothing instead of storing it.
            _PhoneNumber = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("PhoneNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Extension() As String
        Get
            Return _Extension
        End Get
        Set(value As String)
            ReportPropertyChanging("Extension")
            ' Optional: True lets Nothing through, so any reader of Extension must allow for it.
            _Extension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Extension")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CommType() As String
        Get
            Return _CommType
        End Get
        Set(value As String)
            ReportPropertyChanging("CommType")
            _CommType = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("CommType")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(value As String)
            ReportPropertyChanging("Description")
            ' Description is required in this type. In the reminder and payment plan types in this
            ' project, Description is nullable.
            _Description = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Description")
        End Set
    End Property

End Class
