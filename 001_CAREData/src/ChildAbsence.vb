' Defines an Entity Framework entity for an absence: a start and stop date, the ID of the child it
' belongs to, an optional absence-type ID, and audit columns. Each scalar setter brackets its
' store with ReportPropertyChanging and ReportPropertyChanged so the change tracker sees the edit.
' The links to Child and AbsenceType live in the relationship manager, reached by association and
' role name, not in fields. AbsenceTypeName reads through that link to give a display name that is
' never Nothing when the link is empty or unloaded.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildAbsence")>
<DataContractAttribute(IsReference:=True)>
Public Class ChildAbsence
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields for the scalar properties. They are written only through the property
    ''' setters, so every edit after construction is reported to the change tracker.
    ''' </summary>
    Private _ID As Integer
    Private _StartDate As DateTime
    Private _StopDate As DateTime
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)
    Private _ChildID As Integer
    Private _AbsenceTypeID As Nullable(Of Byte)

    ''' <summary>
    ''' The parameterless constructor is used for materialization and deserialization. It leaves ID
    ''' and ChildID at 0, both dates at DateTime.MinValue and every Nullable field at Nothing.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Takes only the non-nullable columns. The object initializer runs each setter, so the values
    ''' go through the same change reporting. For example, CreateChildAbsence(5, d1, d2, 12) gives
    ''' ID 5 and ChildID 12, while AbsenceTypeID and the audit fields stay Nothing.
    ''' </summary>
    Public Shared Function CreateChildAbsence(ByVal id As Integer, ByVal startDate As DateTime, ByVal stopDate As DateTime, ByVal childID As Integer) As ChildAbsence
        Return New ChildAbsence() With {.ID = id, .StartDate = startDate, .StopDate = stopDate, .ChildID = childID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' The key setter reports only when the value differs. The change tracker rejects a
            ' reported change to the key of an attached entity, so assigning the same ID again
            ' does not raise that error.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StartDate() As DateTime
        Get
            Return _StartDate
        End Get
        Set(ByVal value As DateTime)
            ' Unlike ID, this setter and the others below report changing and changed on every
            ' assignment, even when the new value equals the old one.
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StopDate() As DateTime
        Get
            Return _StopDate
        End Get
        Set(ByVal value As DateTime)
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    ''' <summary>
    ''' Nullable audit columns. Nothing in this class assigns them, so callers must fill them in
    ''' before saving if they are wanted.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(ByVal value As Nullable(Of Integer))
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
        Set(ByVal value As Nullable(Of DateTime))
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
        Set(ByVal value As Nullable(Of Integer))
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
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    ''' <summary>
    ''' The scalar ChildID and the Child navigation property further down describe the same link.
    ''' This class does not copy values between them, so code that changes one should keep the other
    ''' consistent.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildID() As Integer
        Get
            Return _ChildID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AbsenceTypeID() As Nullable(Of Byte)
        Get
            Return _AbsenceTypeID
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ReportPropertyChanging("AbsenceTypeID")
            _AbsenceTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AbsenceTypeID")
        End Set
    End Property

    ''' <summary>
    ''' The XmlIgnore and SoapIgnore attributes keep the related entity out of XML and SOAP output,
    ''' while DataMember keeps it in data-contract output. IsReference on the class lets the
    ''' data-contract serializer handle object graphs that refer back to themselves. Get and set
    ''' both go through the EntityReference for the named association and role, so no field holds
    ''' the child.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChildAbsence_tblChild", "Child")>
    Public Property Child() As Child
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblChildAbsence_tblChild", "Child").Value
        End Get
        Set(ByVal value As Child)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblChildAbsence_tblChild", "Child").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designers by Browsable(False). The setter skips Nothing, so the reference the
    ''' relationship manager already holds stays in place. A non-null value is attached with
    ''' InitializeRelatedReference, which serializers use to restore the reference.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblChildAbsence_tblChild", "Child")
        End Get
        Set(ByVal value As EntityReference(Of Child))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblChildAbsence_tblChild", "Child", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChildAbsence_tlkpAbsenceType", "tlkpAbsenceType")>
    Public Property AbsenceType() As AbsenceType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AbsenceType)("CAREData.FK_tblChildAbsence_tlkpAbsenceType", "tlkpAbsenceType").Value
        End Get
        Set(ByVal value As AbsenceType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AbsenceType)("CAREData.FK_tblChildAbsence_tlkpAbsenceType", "tlkpAbsenceType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property AbsenceTypeReference() As EntityReference(Of AbsenceType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AbsenceType)("CAREData.FK_tblChildAbsence_tlkpAbsenceType", "tlkpAbsenceType")
        End Get
        Set(ByVal value As EntityReference(Of AbsenceType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AbsenceType)("CAREData.FK_tblChildAbsence_tlkpAbsenceType", "tlkpAbsenceType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gives String.Empty in two cases: the reference has no EntityKey (no type is linked), or it
    ''' has a key but the AbsenceType entity is not loaded, so Value is Nothing. Only a loaded type
    ''' yields its Name. Example: AbsenceTypeID set but the type not loaded, so the result is
    ''' String.Empty.
    ''' </summary>
    Public ReadOnly Property AbsenceTypeName() As String
        Get
            Return If(AbsenceTypeReference.EntityKey Is Nothing, String.Empty, If(AbsenceType Is Nothing, String.Empty, AbsenceType.Name))
        End Get
    End Property

End Class
