' Holds the insert, update and audit users and dates of an activity row as an Entity Framework
' complex type that belongs to an entity. Every property is nullable and follows the same setter
' pattern: it reports the change, stores the value through StructuralObject.SetValidValue, then
' reports the change again. These reports let the owning entity's change tracker see edits to this
' complex value.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization


''' <summary>
''' The Name and NamespaceName must match the complex type in the conceptual model.
''' IsReference:=True makes the data contract serializer keep object identity, so an instance shared
''' by several objects is written once and then referenced.
''' </summary>
<Serializable(), EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ViewActivityItem"), DataContract(
    IsReference:=True)>
Public Class ViewActivityItem
    Inherits ComplexObject

#Region "Simple Properties"
    Private _InsertUser As String
    ''' <summary>
    ''' The True passed to SetValidValue in the setter lets Nothing through. With False, assigning
    ''' Nothing would throw a ConstraintException.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property InsertUser() As String
        Get
            Return _InsertUser
        End Get
        Set(value As String)
            ' The Changing call must come before the field is assigned and the Changed call after
            ' it, each with the exact property name. Without them the owning entity would not mark
            ' this value modified, and the edit would not be saved.
            ReportPropertyChanging("InsertUser")
            _InsertUser = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("InsertUser")
        End Set
    End Property

    Private _EntryDate As Global.System.Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute>
    Public Property EntryDate() As Global.System.Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            ' For a Nullable(Of Date), SetValidValue returns the value unchanged, so Nothing is
            ' stored as a missing date.
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    Private _UpdateUser As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property UpdateUser() As String
        Get
            Return _UpdateUser
        End Get
        Set(value As String)
            ReportPropertyChanging("UpdateUser")
            _UpdateUser = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UpdateUser")
        End Set
    End Property

    Private _UpdateDate As Global.System.Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute>
    Public Property UpdateDate() As Global.System.Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    Private _AuditDate As Global.System.Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute>
    Public Property AuditDate() As Global.System.Nullable(Of Date)
        Get
            Return _AuditDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' The audit properties use the same Changing, store, Changed order as the insert and
            ' update properties.
            ReportPropertyChanging("AuditDate")
            _AuditDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AuditDate")
        End Set
    End Property

    Private _AuditUser As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AuditUser() As String
        Get
            Return _AuditUser
        End Get
        Set(value As String)
            ReportPropertyChanging("AuditUser")
            _AuditUser = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AuditUser")
        End Set
    End Property

    Private _AuditDetail As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AuditDetail() As String
        Get
            Return _AuditDetail
        End Get
        Set(value As String)
            ReportPropertyChanging("AuditDetail")
            ' A string of any length, Nothing included, is stored as given, because the code
            ' checks no length or format.
            _AuditDetail = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AuditDetail")
        End Set
    End Property

#End Region

End Class
