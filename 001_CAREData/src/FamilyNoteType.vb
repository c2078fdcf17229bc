' Maps a note-type row onto an Entity Framework EntityObject, with an Int32 key, required Name and
' Code strings and a Message flag. It also exposes the case notes of that type as a collection
' supplied by the relationship manager. CreateFamilyNoteType sets all four scalars, each through a
' setter that notifies the change tracker and checks nullability with SetValidValue.
Option Explicit On
Option Strict On

Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNoteType"),
    Serializable(),
    DataContract(IsReference:=True)>
Public Class FamilyNoteType
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new FamilyNoteType object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="name">Initial value of Name.</param>
    ''' <param name="code">Initial value of Code.</param>
    ''' <param name="message">Initial value of Message.</param>
    Public Shared Function CreateFamilyNoteType(id As System.Int32, name As String, code As String, message As Boolean) As FamilyNoteType
        Dim familyNoteType As New FamilyNoteType()
        familyNoteType.ID = id
        ' Name and Code are both validated with isNullable False. Passing Nothing for either makes
        ' this factory throw ConstraintException before any object is returned.
        familyNoteType.Name = name
        familyNoteType.Code = code
        familyNoteType.Message = message
        Return familyNoteType
    End Function

    #End Region

    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ID() As System.Int32
        Get
            Return Me._ID
        End Get
        Set
            ' The key setter is the only one here that compares before notifying, so assigning the
            ' current ID does nothing.
            If Me._ID <> Value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(Value, False)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(Value, False)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Message() As Boolean
        Get
            Return Me._Message
        End Get
        Set
            ' Message, like Name and Code, notifies the tracker even when the value is unchanged.
            Me.ReportPropertyChanging("Message")
            Me._Message = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("Message")
        End Set
    End Property
    Private _Message As Boolean

    #End Region

    #Region "Navigation Properties"

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNotes_tlkpFamilyNoteType", "FamilyCaseNote")>
    Public Property FamilyCaseNotes() As EntityCollection(Of FamilyCaseNote)
        Get
            ' The collection is looked up by the association FK_tlnkFamilyNotes_tlkpFamilyNoteType
            ' and role "FamilyCaseNote", which must match the attribute above. The object itself
            ' keeps no list of notes.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyCaseNote)("CAREData.FK_tlnkFamilyNotes_tlkpFamilyNoteType", "FamilyCaseNote")
        End Get
        Set(ByVal value As EntityCollection(Of FamilyCaseNote))
            ' Assigning Nothing is ignored, so it neither clears nor replaces the notes.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyCaseNote)("CAREData.FK_tlnkFamilyNotes_tlkpFamilyNoteType", "FamilyCaseNote", value)
            End If
        End Set
    End Property

    #End Region

End Class
