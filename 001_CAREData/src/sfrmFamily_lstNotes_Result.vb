' Holds one family note record mapped as an Entity Framework complex type. It carries note and
' family IDs, the note date and text, a note type ID, an optional communication ID with a last
' sent date, and entry and update user IDs with their timestamps. Four columns are mapped as
' non-nullable, and they are exactly the four values the shared factory takes. Every setter
' brackets its write with ReportPropertyChanging and ReportPropertyChanged and stores the value
' returned by StructuralObject.SetValidValue.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmFamily_lstNotes_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmFamily_lstNotes_Result
    Inherits ComplexObject

    Private _ID As Integer
    Private _FamilyID As Integer
    ''' <summary>
    ''' NotesDate is a non-nullable DateTime. An instance created with New instead of the factory
    ''' holds DateTime.MinValue (1 January 0001) until it is assigned.
    ''' </summary>
    Private _NotesDate As DateTime
    Private _Notes As String
    ''' <summary>
    ''' Each user ID is paired with a nullable timestamp, and the two halves of a pair are set
    ''' independently. One may have a value while the other is Nothing.
    ''' </summary>
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)
    Private _FamilyNoteTypeID As Integer
    ''' <summary>
    ''' FamilyCommunicationID and LastSentDate are both nullable and set separately. Nothing in this
    ''' class requires LastSentDate to have a value when the ID does.
    ''' </summary>
    Private _FamilyCommunicationID As Nullable(Of Integer)
    Private _LastSentDate As Nullable(Of DateTime)

    ''' <summary>
    ''' Sets ID, FamilyID, NotesDate and FamilyNoteTypeID, which are all value types, so nothing is
    ''' checked against Nothing. Notes and the six Nullable user, date and communication fields stay
    ''' unset.
    ''' </summary>
    Public Shared Function CreatesfrmFamily_lstNotes_Result(id As Integer, familyID As Integer, notesDate As Date, familyNoteTypeID As Integer) As sfrmFamily_lstNotes_Result
        Dim sfrmFamily_lstNotes_Result As New sfrmFamily_lstNotes_Result()
        sfrmFamily_lstNotes_Result.ID = id
        sfrmFamily_lstNotes_Result.FamilyID = familyID
        sfrmFamily_lstNotes_Result.NotesDate = notesDate
        sfrmFamily_lstNotes_Result.FamilyNoteTypeID = familyNoteTypeID
        Return sfrmFamily_lstNotes_Result
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NotesDate() As DateTime
        Get
            Return _NotesDate
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("NotesDate")
            ' SetValidValue returns a DateTime unchanged, so no range or Kind check happens here.
            ' The value's Kind is kept exactly as supplied.
            _NotesDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NotesDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(value As String)
            ReportPropertyChanging("Notes")
            ' Notes is optional, so Nothing is stored without an exception and anyone reading
            ' Notes must allow for it.
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNoteTypeID() As Integer
        Get
            Return _FamilyNoteTypeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyNoteTypeID")
            ' FamilyNoteTypeID is required and, as an Integer, reads 0 until it is set. The
            ' factory is the only member that sets it when the object is created.
            _FamilyNoteTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNoteTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyCommunicationID() As Nullable(Of Integer)
        Get
            Return _FamilyCommunicationID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("FamilyCommunicationID")
            _FamilyCommunicationID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyCommunicationID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LastSentDate() As Nullable(Of DateTime)
        Get
            Return _LastSentDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("LastSentDate")
            ' Changing is reported before the write and Changed after it, with the same
            ' property-name literal in both calls. Keep both literals in step if this property is
            ' renamed.
            _LastSentDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastSentDate")
        End Set
    End Property

End Class
