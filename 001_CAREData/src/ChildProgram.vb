' Represents a record that ties a child to a program as an Entity Framework ObjectContext entity,
' with change-tracked scalar columns and two navigation properties. Each scalar setter wraps its
' field write in ReportPropertyChanging and ReportPropertyChanged, so the change tracker inherited
' from EntityObject sees the value before and after the write; the ID setter does this only when
' the value differs. The navigation properties keep no fields of their own and reach the related
' Child or Program through the RelationshipManager, using the association name and target role
' given in their attributes. CreateChildProgram fills only the three non-nullable columns, and the
' dates and user IDs stay Nothing until they are assigned.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes the data contract serializer keep object identity, so a graph that loops
''' from a ChildProgram to its Child and back is written once per object instead of recursing
''' without end.
''' </summary>
<Serializable>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildProgram")>
<DataContractAttribute(IsReference:=True)>
Public Class ChildProgram
    Inherits EntityObject

    ''' <summary>
    ''' Backing field for the entity key, and the only property whose setter skips notification when
    ''' the value is unchanged.
    ''' </summary>
    Private _ID As Integer
    Private _ChildID As Integer
    Private _ProgramID As Integer
    ''' <summary>
    ''' The nullable fields start as Nothing, which matches IsNullable:=True on their properties and
    ''' the column values a new entity has before any assignment.
    ''' </summary>
    Private _StartDate As Nullable(Of DateTime)
    Private _StopDate As Nullable(Of DateTime)
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)

    ''' <summary>
    ''' The object initializer runs the public setters, so notifications fire for each property. For
    ''' example, CreateChildProgram(0, 5, 3) leaves ID silent because _ID already holds 0, while
    ''' ChildID and ProgramID each report a change.
    ''' </summary>
    Public Shared Function CreateChildProgram(id As Integer, childID As Integer, programID As Integer) As ChildProgram
        Return New ChildProgram() With {.ID = id, .ChildID = childID, .ProgramID = programID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Key values can't be changed on an entity the context tracks, so the setter reports
            ' nothing when it is given the current value. Re-assigning the same key, as the
            ' factory does with 0, therefore doesn't reach the tracker.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ChildID As Integer
        Get
            Return _ChildID
        End Get
        Set(value As Integer)
            ' Unlike ID, there is no equality check here: every assignment is reported, including
            ' one that repeats the current value. The Changing call must come before the field
            ' write so the tracker can record the value as it was.
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ProgramID As Integer
        Get
            Return _ProgramID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property StartDate As Nullable(Of DateTime)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of DateTime))
            ' No ordering between StartDate and StopDate is enforced here; either may be Nothing,
            ' and StopDate may be set earlier than StartDate.
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property StopDate As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property UpdateUserID As Nullable(Of Integer)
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
    <DataMemberAttribute>
    Public Property UpdateDate As Nullable(Of DateTime)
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
    <DataMemberAttribute>
    Public Property EntryUserID As Nullable(Of Integer)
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
    <DataMemberAttribute>
    Public Property EntryDate As Nullable(Of DateTime)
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
    ''' XmlIgnore and SoapIgnore keep this navigation property out of XML and SOAP output, while
    ''' DataMemberAttribute still includes it in data contract serialization.
    ''' </summary>
    <XmlIgnore>
    <SoapIgnore>
    <DataMemberAttribute>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildProgram_tblChild", "Child")>
    Public Property Child As Child
        Get
            ' Reads Value from the EntityReference for the Child role of
            ' FK_tlnkChildProgram_tblChild, which is Nothing while no related Child is attached or
            ' loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildProgram_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning Nothing through Value removes the relationship, and assigning an entity
            ' replaces the current one.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildProgram_tblChild", "Child").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute>
    Public Property ChildReference As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildProgram_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' A Nothing value is ignored, so the current reference stays in place. A non-null
            ' reference is passed to InitializeRelatedReference, the route a deserializer uses to
            ' restore the reference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tlnkChildProgram_tblChild", "Child", value)
            End If
        End Set
    End Property

    <XmlIgnore>
    <SoapIgnore>
    <DataMemberAttribute>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildProgram_tblProgram", "Program")>
    Public Property Program As Program
        Get
            ' Resolves the Program role of FK_tlnkChildProgram_tblProgram in the same way that
            ' Child resolves its role.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkChildProgram_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkChildProgram_tblProgram", "Program").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute>
    Public Property ProgramReference As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkChildProgram_tblProgram", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            ' Ignores Nothing for the same reason as ChildReference and keeps the existing Program
            ' reference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tlnkChildProgram_tblProgram", "Program", value)
            End If
        End Set
    End Property
End Class
