Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyCaseNote"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyCaseNote
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FamilyCaseNote object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyID">Initial value of the FamilyID property.</param>
    '''<param name="notesDate">Initial value of the NotesDate property.</param>
    '''<param name="viewed">Initial value of the Viewed property.</param>
    Public Shared Function CreateFamilyCaseNote(ByVal id As Integer, ByVal familyID As Integer, ByVal notesDate As Date, ByVal viewed As Boolean) As FamilyCaseNote
        Dim familyCaseNote As FamilyCaseNote = New FamilyCaseNote()
        familyCaseNote.ID = id
        familyCaseNote.FamilyID = familyID
        familyCaseNote.NotesDate = notesDate
        familyCaseNote.Viewed = viewed
        Return familyCaseNote
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NotesDate() As Date
        Get
            Return Me._NotesDate
        End Get
        Set
            Me.ReportPropertyChanging("NotesDate")
            Me._NotesDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotesDate")
        End Set
    End Property
    Private _NotesDate As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set
            Me.ReportPropertyChanging("Notes")
            Me._Notes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EntryDate() As Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNoteTypeID() As Integer
        Get
            Return Me._FamilyNoteTypeID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyNoteTypeID")
            Me._FamilyNoteTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyNoteTypeID")
        End Set
    End Property
    Private _FamilyNoteTypeID As Integer = 1
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FamilyCommunicationID() As Nullable(Of Integer)
        Get
            Return Me._FamilyCommunicationID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyCommunicationID")
            Me._FamilyCommunicationID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyCommunicationID")
        End Set
    End Property
    Private _FamilyCommunicationID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastSentDate() As Nullable(Of Date)
        Get
            Return Me._LastSentDate
        End Get
        Set
            Me.ReportPropertyChanging("LastSentDate")
            Me._LastSentDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastSentDate")
        End Set
    End Property
    Private _LastSentDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Viewed() As Boolean
        Get
            Return Me._Viewed
        End Get
        Set
            Me.ReportPropertyChanging("Viewed")
            Me._Viewed = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Viewed")
        End Set
    End Property
    Private _Viewed As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildID() As Nullable(Of Integer)
        Get
            Return Me._ChildID
        End Get
        Set
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return Me._ProviderID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ServiceStartDate() As Nullable(Of Date)
        Get
            Return Me._ServiceStartDate
        End Get
        Set
            Me.ReportPropertyChanging("ServiceStartDate")
            Me._ServiceStartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceStartDate")
        End Set
    End Property
    Private _ServiceStartDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ServiceStopDate() As Nullable(Of Date)
        Get
            Return Me._ServiceStopDate
        End Get
        Set
            Me.ReportPropertyChanging("ServiceStopDate")
            Me._ServiceStopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ServiceStopDate")
        End Set
    End Property
    Private _ServiceStopDate As Nullable(Of Date)
    
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNotes_tblFamily", "Family")>  _
    Public Property Family() As Family
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNotes_tblFamily", "Family").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNotes_tblFamily", "Family").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNotes_tblFamily", "Family")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNotes_tblFamily", "Family", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNotes_tlnkFamilyCommunication", "FamilyContact")>  _
    Public Property FamilyCommunication() As FamilyContact
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyContact)("CAREData.FK_tlnkFamilyNotes_tlnkFamilyCommunication", "FamilyContact").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyContact)("CAREData.FK_tlnkFamilyNotes_tlnkFamilyCommunication", "FamilyContact").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyCommunicationReference() As EntityReference(Of FamilyContact)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyContact)("CAREData.FK_tlnkFamilyNotes_tlnkFamilyCommunication", "FamilyContact")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyContact)("CAREData.FK_tlnkFamilyNotes_tlnkFamilyCommunication", "FamilyContact", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNotes_tlkpFamilyNoteType", "tlkpFamilyNoteType")>  _
    Public Property FamilyNoteType() As FamilyNoteType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNoteType)("CAREData.FK_tlnkFamilyNotes_tlkpFamilyNoteType", "tlkpFamilyNoteType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNoteType)("CAREData.FK_tlnkFamilyNotes_tlkpFamilyNoteType", "tlkpFamilyNoteType").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNoteTypeReference() As EntityReference(Of FamilyNoteType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNoteType)("CAREData.FK_tlnkFamilyNotes_tlkpFamilyNoteType", "tlkpFamilyNoteType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNoteType)("CAREData.FK_tlnkFamilyNotes_tlkpFamilyNoteType", "tlkpFamilyNoteType", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
