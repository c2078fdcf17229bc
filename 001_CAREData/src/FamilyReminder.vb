' Models a reminder tied to one family as an Entity Framework EntityObject. It holds a due date,
' an optional completion date, an optional specialist, a compliance flag and entry and update
' audit columns. Each scalar property stores into a private field between ReportPropertyChanging
' and ReportPropertyChanged, so the ObjectContext sees edits. Three associations go through the
' RelationshipManager: one Family, one Specialist, and a collection of FamilyComplianceTask
' entities under FK_tblFamilyComplianceTask_tlnkFamilyReminder. The shared factory sets only ID,
' FamilyID and ComplianceEntry, the columns that do not allow null.
Option Strict On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyReminder"),
 Serializable(),
 DataContract(IsReference:=True)>
Public Class FamilyReminder
    Inherits EntityObject

    ''' <summary>
    ''' Sets the three IsNullable:=False columns through their setters, so each raises change
    ''' notifications on a detached object. SpecialistID, the dates, Description and the audit
    ''' columns stay Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyReminder(id As Integer, familyID As Integer, complianceEntry As Boolean) As FamilyReminder
        Dim familyReminder As New FamilyReminder With {.ID = id, .FamilyID = familyID, .ComplianceEntry = complianceEntry}
        Return familyReminder
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Only the key setter compares before reporting, so assigning the ID it already holds
            ' is a no-op. A different value counts as a key change, which Entity Framework refuses
            ' on a tracked entity outside the Added state.
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer

    ''' <summary>
    ''' Nullable, so a reminder may have no specialist. This setter touches only its own field and
    ''' does not update the Specialist navigation property, and the Specialist setter does not write
    ''' this field either.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property SpecialistID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._SpecialistID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("SpecialistID")
            Me._SpecialistID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' DueDate and CompletionDate are independent nullable dates. Nothing here checks their order,
    ''' so any pair is accepted, including Nothing for both or a completion before the due date.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property DueDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._DueDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("DueDate")
            Me._DueDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DueDate")
        End Set
    End Property
    Private _DueDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property CompletionDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._CompletionDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("CompletionDate")
            Me._CompletionDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompletionDate")
        End Set
    End Property
    Private _CompletionDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    ''' <summary>
    ''' Non-nullable Boolean, so a plain New leaves it False. The factory therefore requires it.
    ''' Like the other scalars, it notifies on every write, even an unchanged one.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property ComplianceEntry() As Boolean
        Get
            Return Me._ComplianceEntry
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("ComplianceEntry")
            Me._ComplianceEntry = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ComplianceEntry")
        End Set
    End Property
    Private _ComplianceEntry As Boolean

    ''' <summary>
    ''' UpdateUserID, UpdateDate, EntryUserID and EntryDate are plain nullable columns. This class
    ''' never stamps them itself, so they change only when a caller assigns them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property UpdateUserID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property UpdateDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property EntryUserID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property EntryDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' Resolves the Family end of FK_tlnkFamilyReminder_tblFamily on each call. The string must
    ''' equal the attribute's namespace and relationship name joined by a dot, with role Family. The
    ''' getter yields Nothing until the Family is loaded or attached.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyReminder_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyReminder_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyReminder_tblFamily", "Family").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyReminder_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' Nothing is ignored. Otherwise the given EntityReference is bound to this reminder,
            ' which is how a reference assigned through this DataMember during deserialization is
            ' connected.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilyReminder_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the single-valued navigations, this one is a collection: many FamilyComplianceTask
    ''' entities can relate to one reminder through this association.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyComplianceTask_tlnkFamilyReminder", "FamilyComplianceTask")>
    Public Property FamilyComplianceTasks() As EntityCollection(Of FamilyComplianceTask)
        Get
            ' GetRelatedCollection returns the collection kept by the RelationshipManager. Adding
            ' to or removing from it changes the reminder's related tasks. Reading it does not by
            ' itself load tasks from the database.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyComplianceTask)("CAREData.FK_tblFamilyComplianceTask_tlnkFamilyReminder", "FamilyComplianceTask")
        End Get
        Set(value As EntityCollection(Of FamilyComplianceTask))
            ' A Nothing collection is ignored and the existing one stays. Otherwise
            ' InitializeRelatedCollection binds the supplied collection, the path a deserialized
            ' collection takes through this DataMember.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyComplianceTask)("CAREData.FK_tblFamilyComplianceTask_tlnkFamilyReminder", "FamilyComplianceTask", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Specialist end is optional. The getter returns Nothing when no Specialist is loaded or
    ''' attached, and assigning Nothing clears the reference's Value.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyReminder_tlkpSpecialist", "Specialist")>
    Public Property Specialist() As Specialist
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilyReminder_tlkpSpecialist", "Specialist").Value
        End Get
        Set(value As Specialist)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilyReminder_tlkpSpecialist", "Specialist").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property SpecialistReference() As EntityReference(Of Specialist)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilyReminder_tlkpSpecialist", "Specialist")
        End Get
        Set(value As EntityReference(Of Specialist))
            ' Same rule as the Family reference: Nothing leaves things as they are, and a non-null
            ' EntityReference is initialized into the RelationshipManager for the Specialist role.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilyReminder_tlkpSpecialist", "Specialist", value)
            End If
        End Set
    End Property
End Class
