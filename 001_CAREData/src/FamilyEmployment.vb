' Holds one parent's employment record within a family as an Entity Framework entity. It has
' change-tracked columns, navigation properties to the owning family, an industry lookup, a
' need-status record, schedules and contacts, and a display helper. Each mapped setter wraps its
' field write in ReportPropertyChanging and ReportPropertyChanged so the tracking ObjectContext
' records the edit. Navigation properties hold no fields: they ask the RelationshipManager for the
' association named by a relationship string and role, which must match the model exactly.
' ParentName needs the Family reference loaded first, and ScheduleEffectiveDate is an unmapped
' value kept only in memory.
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityTypeAttribute binds this class to the FamilyEmployment entity type in the CAREData
''' model. DataContract with IsReference:=true makes the DataContractSerializer write each object
''' once and refer back to it, which the two-way links (family to employments, employment to
''' contacts) need in order to serialize without looping.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyEmployment"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyEmployment
    Inherits EntityObject
    
    '''<summary>
    '''Create a new FamilyEmployment object.
    '''</summary>
    '''<param name="id">Initial value of ID.</param>
    '''<param name="parentType">Initial value of ParentType.</param>
    '''<param name="familyID">Initial value of FamilyID.</param>
    Public Shared Function CreateFamilyEmployment(ByVal id As Integer, ByVal parentType As Byte, ByVal familyID As Integer) As FamilyEmployment
        ' Sets only the three columns declared non-nullable. Each assignment goes through the
        ' tracking setters below, and every other column keeps Nothing or its type default until
        ' set.
        Dim familyEmployment As FamilyEmployment = New FamilyEmployment
        familyEmployment.ID = id
        familyEmployment.ParentType = parentType
        familyEmployment.FamilyID = familyID
        Return familyEmployment
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The I D value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' The key setter reports only when the value really changes, so assigning the same ID
            ' does nothing. Every other setter here reports even when the new value equals the old
            ' one.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                ' For non-nullable value types, SetValidValue returns the value unchanged; it
                ' exists so every column passes through the same validation hook.
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Parent Type value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ParentType() As Byte
        Get
            Return Me._ParentType
        End Get
        Set
            ' ParentType chooses which name ParentName shows: 1 means the family's primary name,
            ' and any other value means the secondary one.
            Me.ReportPropertyChanging("ParentType")
            Me._ParentType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ParentType")
        End Set
    End Property
    Private _ParentType As Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Company Name value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CompanyName() As String
        Get
            Return Me._CompanyName
        End Get
        Set
            Me.ReportPropertyChanging("CompanyName")
            ' The True argument tells SetValidValue that Nothing is allowed, matching
            ' IsNullable:=true. Each optional text column below uses the same call.
            Me._CompanyName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CompanyName")
        End Set
    End Property
    Private _CompanyName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Address1 value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Address1() As String
        Get
            Return Me._Address1
        End Get
        Set
            Me.ReportPropertyChanging("Address1")
            Me._Address1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Address2 value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Address2() As String
        Get
            Return Me._Address2
        End Get
        Set
            Me.ReportPropertyChanging("Address2")
            Me._Address2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The City value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property City() As String
        Get
            Return Me._City
        End Get
        Set
            Me.ReportPropertyChanging("City")
            Me._City = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The State value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property State() As String
        Get
            Return Me._State
        End Get
        Set
            Me.ReportPropertyChanging("State")
            Me._State = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Zip Code value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ZipCode() As String
        Get
            Return Me._ZipCode
        End Get
        Set
            Me.ReportPropertyChanging("ZipCode")
            Me._ZipCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Start Date value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            ' Nothing stands for a date that has not been recorded. Neither this setter nor
            ' StopDate compares the two dates.
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Stop Date value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            ' Like StartDate, this stores whatever the caller passes, including Nothing.
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Notes value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set
            Me.ReportPropertyChanging("Notes")
            ' Free text with no length check in this class. Any limit is enforced only by the
            ' model or the database when saving.
            Me._Notes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Update User ID value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            ' The four audit columns (UpdateUserID, UpdateDate, EntryUserID, EntryDate) are plain
            ' nullable columns. Nothing in this class fills them, so the caller must set them.
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Update Date value</value>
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

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Entry User ID value</value>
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

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Entry Date value</value>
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

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Family ID value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set
            ' FamilyID is the scalar foreign key for the same association that the Family
            ' navigation property exposes. It is required, so an unset record carries the default
            ' 0.
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Industry Type ID value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IndustryTypeID() As Nullable(Of Integer)
        Get
            Return Me._IndustryTypeID
        End Get
        Set
            ' Holds the key of the lookup row that the IndustryType navigation resolves. Nothing
            ' means no industry is chosen.
            Me.ReportPropertyChanging("IndustryTypeID")
            Me._IndustryTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IndustryTypeID")
        End Set
    End Property
    Private _IndustryTypeID As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Family Need Status ID value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FamilyNeedStatusID() As Nullable(Of Integer)
        Get
            Return Me._FamilyNeedStatusID
        End Get
        Set
            ' Holds the key behind the tlnkFamilyNeedStatus navigation property. Nothing leaves
            ' that reference empty.
            Me.ReportPropertyChanging("FamilyNeedStatusID")
            Me._FamilyNeedStatusID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyNeedStatusID")
        End Set
    End Property
    Private _FamilyNeedStatusID As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Family</value>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyEmployment_tblFamily", "Family")>  _
    Public Property Family() As Family
        Get
            ' Returns the Value of the EntityReference, which is Nothing when the family row has
            ' not been loaded or attached. The relationship name and the role "Family" are
            ' resolved at run time, so a mismatch with the model fails only when this runs.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyEmployment_tblFamily", "Family").Value
        End Get
        Set
            ' Assigning Value relates this record to the given family through the
            ' RelationshipManager, and assigning Nothing removes the relation. No local field is
            ' involved.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyEmployment_tblFamily", "Family").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Family Reference</value>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            ' Returns the EntityReference itself so callers can Load it or read its EntityKey
            ' without going through Value. Browsable(false) hides it from designer property grids.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyEmployment_tblFamily", "Family")
        End Get
        Set
            ' A Nothing assignment is ignored. Otherwise InitializeRelatedReference adopts the
            ' supplied reference, which lets a deserialized reference, kept because of the
            ' DataMember attribute, be rebound to this entity.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilyEmployment_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Industry Type</value>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyEmployment_tlkpIndustryType", "tlkpIndustryType")>  _
    Public Property IndustryType() As IndustryType
        Get
            ' Uses the association to the industry lookup with role "tlkpIndustryType". That
            ' string must match the model just as the Family role does.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of IndustryType)("CAREData.FK_tblFamilyEmployment_tlkpIndustryType", "tlkpIndustryType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of IndustryType)("CAREData.FK_tblFamilyEmployment_tlkpIndustryType", "tlkpIndustryType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Industry Type Reference</value>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property IndustryTypeReference() As EntityReference(Of IndustryType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of IndustryType)("CAREData.FK_tblFamilyEmployment_tlkpIndustryType", "tlkpIndustryType")
        End Get
        Set
            ' Same rule as FamilyReference: Nothing is ignored, and any other value is adopted as
            ' this entity's reference.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of IndustryType)("CAREData.FK_tblFamilyEmployment_tlkpIndustryType", "tlkpIndustryType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Family Employment Schedule</value>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyEmploymentSchedule_tblFamilyEmployment", "tblFamilyEmploymentSchedule")>  _
    Public Property FamilyEmploymentSchedules() As EntityCollection(Of FamilyEmploymentSchedule)
        Get
            ' Returns the live related collection, not a copy, so adding or removing schedules
            ' here changes the relationship itself.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEmploymentSchedule)("CAREData.FK_tblFamilyEmploymentSchedule_tblFamilyEmployment", "tblFamilyEmploymentSchedule")
        End Get
        Set
            ' The setter only initializes the collection from a non-Nothing value, for
            ' deserialization. Callers normally modify the collection returned by the getter
            ' instead.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEmploymentSchedule)("CAREData.FK_tblFamilyEmploymentSchedule_tblFamilyEmployment", "tblFamilyEmploymentSchedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Family Employment Contacts</value>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType", "tlnkFamilyEmploymentCommunication")>  _
    Public Property FamilyEmploymentContacts() As EntityCollection(Of FamilyEmploymentContact)
        Get
            ' This relationship name is the same one that FamilyEmploymentContact.FamilyEmployment
            ' uses with the opposite role. The two properties are the two ends of one association,
            ' so both strings must stay identical.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEmploymentContact)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType", "tlnkFamilyEmploymentCommunication")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEmploymentContact)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType", "tlnkFamilyEmploymentCommunication", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The FamilyNeedStatus</value>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyEmployment_tlnkFamilyNeedStatus", "FamilyNeedStatus")>  _
    Public Property tlnkFamilyNeedStatus() As FamilyNeedStatus
        Get
            ' The association role here is "FamilyNeedStatus". The value is Nothing until the
            ' related row is loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNeedStatus)("CAREData.FK_tblFamilyEmployment_tlnkFamilyNeedStatus", "FamilyNeedStatus").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNeedStatus)("CAREData.FK_tblFamilyEmployment_tlnkFamilyNeedStatus", "FamilyNeedStatus").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The FamilyNeedStatusReference</value>
    <DataMemberAttribute(),  _
     Browsable(False)>  _
    Public Property tlnkFamilyNeedStatusReference() As EntityReference(Of FamilyNeedStatus)
        Get
            ' Exposes the underlying reference for explicit loading. Like the other reference
            ' properties, it is serialized but hidden from property grids.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNeedStatus)("CAREData.FK_tblFamilyEmployment_tlnkFamilyNeedStatus", "FamilyNeedStatus")
        End Get
        Set
            ' A Nothing value is skipped, so this setter cannot clear the reference. Use the
            ' tlnkFamilyNeedStatus property to do that.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNeedStatus)("CAREData.FK_tblFamilyEmployment_tlnkFamilyNeedStatus", "FamilyNeedStatus", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A derived, read-only display name with no model or serialization attributes. It reads
    ''' Me.Family directly, so the family must be loaded or attached first, or the access fails.
    ''' </summary>
    Public ReadOnly Property ParentName As String
        Get
            Dim name As String
            ' Trim turns Nothing into an empty string, so a missing or all-blank name falls back
            ' to the placeholder; a non-blank name is returned as stored, without trimming.
            ' Example: ParentType 2 with SecondaryName "  " trims to "" and gives "[Secondary
            ' Parent]"; ParentType 1 with PrimaryName " Ann" returns " Ann".
            If Me.ParentType = 1 Then
                name = If(Trim(Me.Family.PrimaryName) <> "", Me.Family.PrimaryName, "[Primary Parent]")
            Else
                name = If(Trim(Me.Family.SecondaryName) <> "", Me.Family.SecondaryName, "[Secondary Parent]")
            End If
            Return name
        End Get
    End Property

    ''' <summary>
    ''' Has no Edm or DataMember attribute, so it is not persisted, not change-tracked and not
    ''' written by the DataContractSerializer. Its value lives only on this in-memory instance.
    ''' </summary>
    Public Property ScheduleEffectiveDate As Date?

End Class
