' Defines the Entity Framework entity for one teacher's assignment to a classroom: scalar columns
' for the teacher's name, optional start and stop dates, a primary-teacher flag and audit fields,
' plus a navigation reference to the owning Classroom. Every scalar setter wraps its assignment in
' ReportPropertyChanging and ReportPropertyChanged, so the inherited EntityObject change tracker
' records the edit before and after the field changes. The navigation properties keep no field of
' their own and read and write through the relationship manager under the relationship name
' CAREData.FK_tblClassroomTeacher_tblClassroom and the role "Classroom".
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The type is marked for binary serialization and for data-contract serialization with
''' IsReference, so an object reached twice in a graph is written once and later visits are
''' references, which stops the related entities here from looping during serialization.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ClassroomTeacher")>
<DataContractAttribute(IsReference:=True)>
Public Class ClassroomTeacher
    Inherits EntityObject

    Private _ID As Integer
    Private _ClassroomID As Integer
    Private _LastName As String
    Private _FirstName As String
    Private _StartDate As Nullable(Of DateTime)
    Private _StopDate As Nullable(Of DateTime)
    Private _PrimaryTeacher As Boolean
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)

    ''' <summary>
    ''' Entity Framework and the serializers build instances through this parameterless constructor,
    ''' so it must stay public even though the factory below is the usual way to create one.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets only the non-nullable properties, and each assignment runs through its setter, so
    ''' change notifications fire here too. Passing Nothing for lastName or firstName fails in the
    ''' string setters, because they validate with nullability off.
    ''' </summary>
    Public Shared Function CreateClassroomTeacher(id As Integer, classroomID As Integer, lastName As String, firstName As String, primaryTeacher As Boolean) As ClassroomTeacher
        Return New ClassroomTeacher() With {.ID = id, .ClassroomID = classroomID, .LastName = lastName, .FirstName = firstName, .PrimaryTeacher = primaryTeacher}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' The key setter skips notification when the value is unchanged. For example,
            ' CreateClassroomTeacher(0, ...) leaves _ID at its default 0 and reports nothing for
            ' ID, while id 7 reports the change once.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ClassroomID() As Integer
        Get
            Return _ClassroomID
        End Get
        Set(value As Integer)
            ' Unlike ID, this setter and the ones after it notify even when the new value equals
            ' the old one, so assigning the same value still reaches the change tracker.
            ReportPropertyChanging("ClassroomID")
            _ClassroomID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClassroomID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property LastName() As String
        Get
            Return _LastName
        End Get
        Set(value As String)
            ReportPropertyChanging("LastName")
            ' StructuralObject.SetValidValue with isNullable False throws a constraint exception
            ' for Nothing, which enforces the IsNullable:=False mapping on the client before any
            ' save.
            _LastName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("LastName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FirstName() As String
        Get
            Return _FirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("FirstName")
            _FirstName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("FirstName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartDate() As Nullable(Of DateTime)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StartDate")
            ' Nullable dates are stored as given, including Nothing.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate() As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PrimaryTeacher() As Boolean
        Get
            Return _PrimaryTeacher
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("PrimaryTeacher")
            _PrimaryTeacher = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryTeacher")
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

    ''' <summary>
    ''' The reference is left out of XML and SOAP serialization but kept as a DataMember, so only
    ''' the data-contract serializer carries the related Classroom.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblClassroomTeacher_tblClassroom", "Classroom")>
    Public Property Classroom() As Classroom
        Get
            ' Returns the Value of the EntityReference, which is Nothing when no Classroom is
            ' attached or loaded, so callers must check for Nothing before dereferencing it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblClassroomTeacher_tblClassroom", "Classroom").Value
        End Get
        Set(value As Classroom)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblClassroomTeacher_tblClassroom", "Classroom").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ClassroomReference() As EntityReference(Of Classroom)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblClassroomTeacher_tblClassroom", "Classroom")
        End Get
        Set(value As EntityReference(Of Classroom))
            ' Assigning Nothing is ignored and leaves the current reference in place. A non-null
            ' reference is handed to the relationship manager with InitializeRelatedReference,
            ' which lets a deserialized reference rejoin this entity.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Classroom)("CAREData.FK_tblClassroomTeacher_tblClassroom", "Classroom", value)
            End If
        End Set
    End Property
End Class
