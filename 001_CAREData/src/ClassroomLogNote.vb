' ClassroomLogNote is an Entity Framework entity object for one log entry belonging to a
' classroom. Its scalar properties hold the entry text, its date and audit fields. Its Classroom
' and ClassroomReference properties reach the owning classroom through the inherited relationship
' manager under FK_tblClassroomLog_tblClassroom, the association Classroom.tblClassroomLogs uses
' from the other end. Each scalar setter wraps SetValidValue in ReportPropertyChanging and
' ReportPropertyChanged so the change tracker records edits. ClassroomID is a separate required
' integer that these setters assign without touching the navigation reference.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ClassroomLogNote")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class ClassroomLogNote

    Inherits EntityObject

    ''' <summary>
    ''' Setting these fields directly bypasses the notifications in the setters, leaving the change
    ''' tracker unaware of the edit.
    ''' </summary>
    Private _ID As Integer
    Private _ClassroomID As Integer
    Private _LogEntry As String
    Private _LogDate As Nullable(Of DateTime)
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)

    ''' <summary>
    ''' The factory fills the two non-nullable values; for example CreateClassroomLogNote(3, 7)
    ''' yields ID 3 and ClassroomID 7, with LogEntry, LogDate and the audit fields Nothing.
    ''' </summary>
    Public Shared Function CreateClassroomLogNote(id As Integer, classroomID As Integer) As ClassroomLogNote
        Return New ClassroomLogNote With {.ID = id, .ClassroomID = classroomID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Only a different key is reported, because the context rejects reported key changes
            ' on an attached entity.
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
            ' ClassroomID is reported on every assignment, even when it equals the current value.
            ReportPropertyChanging("ClassroomID")
            _ClassroomID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClassroomID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LogEntry() As String
        Get
            Return _LogEntry
        End Get
        Set(value As String)
            ReportPropertyChanging("LogEntry")
            ' True lets Nothing through for the nullable text column, where False would make
            ' SetValidValue throw.
            _LogEntry = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LogEntry")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LogDate() As Nullable(Of DateTime)
        Get
            Return _LogDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("LogDate")
            _LogDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LogDate")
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
    ''' The classroom link is skipped by XML and SOAP serialization but kept for data contracts,
    ''' where IsReference on both classes writes the note-to-classroom cycle as references.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblClassroomLog_tblClassroom", "Classroom")>
    Public Property Classroom() As Classroom
        Get
            ' This returns Nothing until the classroom is loaded or assigned; the getter does not
            ' load it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblClassroomLog_tblClassroom", "Classroom").Value
        End Get
        Set(value As Classroom)
            ' Assigning Nothing removes the note's link to its classroom; assigning a classroom
            ' sets it through the same reference ClassroomReference returns.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblClassroomLog_tblClassroom", "Classroom").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ClassroomReference() As EntityReference(Of Classroom)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblClassroomLog_tblClassroom", "Classroom")
        End Get
        Set(value As EntityReference(Of Classroom))
            ' A Nothing reference is ignored; a non-null one is attached by
            ' InitializeRelatedReference as this end of the relationship.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Classroom)("CAREData.FK_tblClassroomLog_tblClassroom", "Classroom", value)
            End If
        End Set
    End Property
End Class
