' Maps one family review record to the CAREData entity model as an Entity Framework EntityObject.
' It holds a required key and family id, nullable review, completion and audit fields, and links
' to a Family and a Specialist. Each scalar setter runs the same sequence: call the partial
' OnXChanging hook, report the pending change to the base class, validate and store the value,
' report the completed change, then call OnXChanged. The navigation properties keep no state of
' their own and read and write through the inherited relationship manager, using a
' namespace-qualified relationship name and a role name. CreateFamilyReviewDate builds an instance
' with both required values already set.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The EDM attribute binds the class to the FamilyReviewDate entity type in the CAREData namespace,
''' so the type name and namespace must match the model. DataContract with IsReference set makes the
''' data-contract serializer write a shared object once and refer back to it afterwards.
''' Serializable also allows binary serialization.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyReviewDate")> _
<Serializable()> _
<DataContract(IsReference:=True)> _
Public Class FamilyReviewDate
    Inherits EntityObject
    #Region "Factory Method"
    ''' <summary>
    ''' Create a new FamilyReviewDate object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="familyID">Initial value of the FamilyID property.</param>
    Public Shared Function CreateFamilyReviewDate(id As Global.System.Int32, familyID As Global.System.Int32) As FamilyReviewDate
        ' Builds a detached instance and assigns the two non-nullable columns through their
        ' setters rather than the fields, so hooks and notifications run. Example:
        ' CreateFamilyReviewDate(0, 42) leaves ID at 0 and raises nothing for it, because the
        ' field already holds 0 and the ID setter skips equal values. FamilyID becomes 42 with
        ' both notifications raised. Every nullable property stays Nothing until a caller sets it.
        Dim newReviewDate As New FamilyReviewDate()
        newReviewDate.ID = id
        newReviewDate.FamilyID = familyID
        Return newReviewDate
    End Function
    #End Region
    #Region "Primitive Properties"
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID As Global.System.Int32
        Get
            Return Me._ID
        End Get
        Set(value As Global.System.Int32)
            ' Only the key setter compares before writing, so assigning the key it already holds
            ' raises no hooks and no notifications. The other setters in this class report a
            ' change on every assignment, even when the value is equal.
            If Me._ID <> value Then
                ' The order is fixed. The Changing hook sees the incoming value while the field
                ' still holds the old one, then ReportPropertyChanging runs, the value is stored,
                ' ReportPropertyChanged runs, and finally the Changed hook sees the new value. The
                ' name strings passed to the report calls must match the property name exactly.
                Me.OnIDChanging(value)
                Me.ReportPropertyChanging("ID")
                ' For a non-nullable Int32, SetValidValue returns its argument, so any Int32,
                ' including 0 and negatives, is stored.
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
                Me.OnIDChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the entity key. It is touched only inside ID, because writing it directly
    ''' would skip the change reporting.
    ''' </summary>
    Private _ID As Global.System.Int32
    Partial Private Sub OnIDChanging(value As Global.System.Int32)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property FamilyID As Global.System.Int32
        Get
            Return Me._FamilyID
        End Get
        Set(value As Global.System.Int32)
            ' Unlike ID, this setter has no equality check, so reassigning the same family id
            ' still raises both hooks and both notifications. FamilyID is stored independently of
            ' the Family navigation property below, and nothing in this class copies one into the
            ' other.
            Me.OnFamilyIDChanging(value)
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
            Me.OnFamilyIDChanged()
        End Set
    End Property
    Private _FamilyID As Global.System.Int32
    Partial Private Sub OnFamilyIDChanging(value As Global.System.Int32)
    End Sub
    Partial Private Sub OnFamilyIDChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ReviewDate As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._ReviewDate
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            ' ReviewDate accepts Nothing, as do the other Nullable(Of DateTime) and Nullable(Of
            ' Int32) properties. SetValidValue passes a nullable value through unchanged,
            ' including null.
            Me.OnReviewDateChanging(value)
            Me.ReportPropertyChanging("ReviewDate")
            Me._ReviewDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReviewDate")
            Me.OnReviewDateChanged()
        End Set
    End Property
    Private _ReviewDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnReviewDateChanging(value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnReviewDateChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ReviewMemo As Global.System.String
        Get
            Return Me._ReviewMemo
        End Get
        Set(value As Global.System.String)
            Me.OnReviewMemoChanging(value)
            Me.ReportPropertyChanging("ReviewMemo")
            ' The second argument True declares the string nullable, so Nothing and empty strings
            ' are stored as given. With False, SetValidValue would reject Nothing with an
            ' exception.
            Me._ReviewMemo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ReviewMemo")
            Me.OnReviewMemoChanged()
        End Set
    End Property
    Private _ReviewMemo As Global.System.String
    Partial Private Sub OnReviewMemoChanging(value As Global.System.String)
    End Sub
    Partial Private Sub OnReviewMemoChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UpdateUserID As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UpdateUserID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            ' The update and entry user ids and dates are plain nullable values that no code in
            ' this class fills in. They stay Nothing unless a caller assigns them.
            Me.OnUpdateUserIDChanging(value)
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
            Me.OnUpdateUserIDChanged()
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnUpdateUserIDChanging(value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnUpdateUserIDChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UpdateDate As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._UpdateDate
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            Me.OnUpdateDateChanging(value)
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
            Me.OnUpdateDateChanged()
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnUpdateDateChanging(value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnUpdateDateChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EntryUserID As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._EntryUserID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.OnEntryUserIDChanging(value)
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
            Me.OnEntryUserIDChanged()
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnEntryUserIDChanging(value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnEntryUserIDChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EntryDate As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EntryDate
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            Me.OnEntryDateChanging(value)
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
            Me.OnEntryDateChanged()
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnEntryDateChanging(value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnEntryDateChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property SpecialistID As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._SpecialistID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            ' Like FamilyID, SpecialistID is kept apart from its navigation property. Within this
            ' class, setting it does not change Specialist, and setting Specialist does not write
            ' this field.
            Me.OnSpecialistIDChanging(value)
            Me.ReportPropertyChanging("SpecialistID")
            Me._SpecialistID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialistID")
            Me.OnSpecialistIDChanged()
        End Set
    End Property
    Private _SpecialistID As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnSpecialistIDChanging(value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnSpecialistIDChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompletionDate As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._CompletionDate
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            Me.OnCompletionDateChanging(value)
            Me.ReportPropertyChanging("CompletionDate")
            Me._CompletionDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompletionDate")
            Me.OnCompletionDateChanged()
        End Set
    End Property
    Private _CompletionDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnCompletionDateChanging(value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnCompletionDateChanged()
    End Sub

    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyReviewDate_tblFamily", "Family")> _
    Public Property Family As Family
        Get
            ' Reads and writes pass straight through FamilyReference.Value, so this property holds
            ' no state of its own. XmlIgnore and SoapIgnore keep it out of XML and SOAP output,
            ' while DataMember keeps it in data-contract output.
            Return Me.FamilyReference.Value
        End Get
        Set(value As Family)
            ' Assigning here sets the reference's Value, which relates this entity to the given
            ' Family through the relationship manager. Assigning Nothing clears the relation.
            Me.FamilyReference.Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property FamilyReference As EntityReference(Of Family)
        Get
            ' Asks the relationship manager for the reference at the Family end of the
            ' association. The first string is the CAREData namespace joined to the relationship
            ' name in the Family attribute above, and the second is the role. Renaming either side
            ' alone breaks the lookup.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyReviewDate_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' A Nothing assignment is ignored rather than clearing anything. A non-null reference,
            ' such as one produced by deserialization, is attached to this entity through
            ' InitializeRelatedReference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilyReviewDate_tblFamily", "Family", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyReviewDate_tlkpSpecialist", "Specialist")> _
    Public Property Specialist As Specialist
        Get
            ' Uses the same pass-through pattern as Family, against the Specialist relationship.
            Return Me.SpecialistReference.Value
        End Get
        Set(value As Specialist)
            Me.SpecialistReference.Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property SpecialistReference As EntityReference(Of Specialist)
        Get
            ' The relationship and role strings must stay in step with the attribute on
            ' Specialist, or the lookup fails.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilyReviewDate_tlkpSpecialist", "Specialist")
        End Get
        Set(value As EntityReference(Of Specialist))
            ' As with FamilyReference, a Nothing assignment is ignored.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Specialist)("CAREData.FK_tlnkFamilyReviewDate_tlkpSpecialist", "Specialist", value)
            End If
        End Set
    End Property

    #End Region

End Class
