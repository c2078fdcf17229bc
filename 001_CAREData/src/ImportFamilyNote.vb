' Defines an Entity Framework entity that holds one dated note tied to a family identifier and
' keyed by an integer ID. The shared factory fills the three required columns through the same
' property setters a caller would use. Every assignment therefore goes through the change-tracking
' pair ReportPropertyChanging then ReportPropertyChanged, inherited from EntityObject. The
' serialization attributes let the object travel through a data contract serializer with object
' references preserved, and through binary serialization.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportFamilyNote")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ImportFamilyNote
    Inherits EntityObject

    ''' <summary>
    ''' Builds a new detached instance with the non-nullable columns set; Notes is left as Nothing,
    ''' which the model allows for that column.
    ''' </summary>
    Public Shared Function CreateImportFamilyNote(id As Integer, familyUniqueID As String, notesDate As Date) As ImportFamilyNote
        Dim importFamilyNote As New ImportFamilyNote
        importFamilyNote.ID = id
        importFamilyNote.FamilyUniqueID = familyUniqueID
        importFamilyNote.NotesDate = notesDate
        Return importFamilyNote
    End Function

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            ' Equal values return early, so assigning the current key (for example 7 over 7)
            ' raises no change notifications; the other setters in this class have no such check.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyUniqueID() As String
        Get
            Return _FamilyUniqueID
        End Get
        Set
            ReportPropertyChanging("FamilyUniqueID")
            ' Passing False makes SetValidValue reject Nothing with an exception, which arrives
            ' after ReportPropertyChanging has already fired and leaves the old value in place.
            _FamilyUniqueID = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("FamilyUniqueID")
        End Set
    End Property
    Private _FamilyUniqueID As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NotesDate() As Date
        Get
            Return _NotesDate
        End Get
        Set
            ReportPropertyChanging("NotesDate")
            _NotesDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NotesDate")
        End Set
    End Property
    Private _NotesDate As Date

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set
            ReportPropertyChanging("Notes")
            ' True lets Nothing through, matching the column's IsNullable setting.
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String

#End Region

End Class
