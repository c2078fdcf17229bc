' Maps the ProviderLog entity type of the CAREData model onto an Entity Framework EntityObject,
' with each scalar member kept in a private backing field. Every scalar setter wraps its write in
' ReportPropertyChanging and ReportPropertyChanged. Those two calls are how an attached object
' context's change tracker captures the original value and marks the property modified. The two
' navigation pairs hold no field of their own. They read and write through the relationship
' manager inherited from EntityObject, looked up by association name and target role.
' CreateProviderLog fills only the members the model declares non-nullable, and everything else
' stays Nothing until assigned.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' The EDM attribute binds this class to the ProviderLog type in the CAREData namespace.
''' IsReference on the data contract makes the serializer preserve object identity, so a Provider
''' reached more than once through navigation properties is written once instead of looping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderLog")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ProviderLog
    Inherits EntityObject

    ''' <summary>
    ''' Builds a new, detached instance from the three required members. For example,
    ''' CreateProviderLog(7, 3, False) gives ID 7, ProviderID 3 and Viewed False, while LogDate,
    ''' LogNotes and the update, entry and note-type fields stay Nothing. The object initializer
    ''' runs each setter, so the change reports still fire.
    ''' </summary>
    Public Shared Function CreateProviderLog(id As Integer, providerID As Integer, viewed As Boolean) As ProviderLog
        Return New ProviderLog() With {.ID = id, .ProviderID = providerID, .Viewed = viewed}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' The equality guard turns re-assigning the current key into a no-op. Setting 5 over 5
            ' raises no reports, while 6 over 5 reports a key change, which the change tracker
            ' does not allow on an entity it is already tracking.
            If (Me._ID <> value) Then
                ' Changing must come before the write so the tracker can record the old value as
                ' the original; Changed afterwards marks the property modified.
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set(value As Integer)
            ' Unlike ID, this setter has no equality check, so assigning the number it already
            ' holds still goes through both change reports. ProviderID and the tblProvider
            ' navigation are independent members, and nothing in this class copies one into the
            ' other.
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LogDate() As Nullable(Of Date)
        Get
            Return Me._LogDate
        End Get
        Set(value As Nullable(Of Date))
            ' SetValidValue passes a Nullable(Of Date) through unchanged, so assigning Nothing is
            ' legal and clears the stored date.
            Me.ReportPropertyChanging("LogDate")
            Me._LogDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LogDate")
        End Set
    End Property
    Private _LogDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LogNotes() As String
        Get
            Return Me._LogNotes
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("LogNotes")
            ' The True argument tells SetValidValue the column is nullable, so Nothing is
            ' accepted. With False, Nothing would raise a ConstraintException before the field is
            ' written.
            Me._LogNotes = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("LogNotes")
        End Set
    End Property
    Private _LogNotes As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set(value As Nullable(Of Integer))
            ' UpdateUserID, UpdateDate, EntryUserID and EntryDate are plain nullable values that
            ' this class never fills itself; they hold whatever the calling code assigns.
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate() As Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderNoteTypeID() As Nullable(Of Integer)
        Get
            Return Me._ProviderNoteTypeID
        End Get
        Set(value As Nullable(Of Integer))
            ' ProviderNoteTypeID is optional and stored separately from the tlkpproviderNoteType
            ' navigation below; this class does not reconcile the two.
            Me.ReportPropertyChanging("ProviderNoteTypeID")
            Me._ProviderNoteTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderNoteTypeID")
        End Set
    End Property
    Private _ProviderNoteTypeID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Viewed() As Boolean
        Get
            Return Me._Viewed
        End Get
        Set(value As Boolean)
            ' Viewed is non-nullable, so an instance made with New instead of CreateProviderLog
            ' starts out False, as any Boolean field does.
            Me.ReportPropertyChanging("Viewed")
            Me._Viewed = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Viewed")
        End Set
    End Property
    Private _Viewed As Boolean

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep XML and SOAP serializers off this navigation, while DataMember
    ''' still includes it in data-contract output. The getter returns the Value of the reference
    ''' found by association name and the Provider role, which is Nothing when no provider is
    ''' related or loaded. Assigning Nothing removes the relationship.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderLog_tblProvider", "Provider")>
    Public Property tblProvider() As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderLog_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderLog_tblProvider", "Provider").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, for example for explicit loading or reading its
    ''' EntityKey. Browsable False hides it from designer property grids.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property tblProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderLog_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            ' Nothing is ignored, so the current reference is never wiped. A non-null reference,
            ' such as one rebuilt during deserialization, is wired into this entity's relationship
            ' manager by InitializeRelatedReference.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlnkProviderLog_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderLog_tlkpProviderNoteTypeID", "tlkpproviderNoteType")>
    Public Property tlkpproviderNoteType() As ProviderNoteType
        Get
            ' Same pattern as tblProvider, but on the note-type association. The association
            ' string and role name must match the model exactly, because a mismatch only shows up
            ' when the property is used at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderNoteType)("CAREData.FK_tlnkProviderLog_tlkpProviderNoteTypeID", "tlkpproviderNoteType").Value
        End Get
        Set(value As ProviderNoteType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderNoteType)("CAREData.FK_tlnkProviderLog_tlkpProviderNoteTypeID", "tlkpproviderNoteType").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property tlkpproviderNoteTypeReference() As EntityReference(Of ProviderNoteType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderNoteType)("CAREData.FK_tlnkProviderLog_tlkpProviderNoteTypeID", "tlkpproviderNoteType")
        End Get
        Set(value As EntityReference(Of ProviderNoteType))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderNoteType)("CAREData.FK_tlnkProviderLog_tlkpProviderNoteTypeID", "tlkpproviderNoteType", value)
            End If
        End Set
    End Property

End Class
