' Maps a FamilyNeedStatus row that links a Family to a NeedStatus, and optionally to one
' FamilyMember. The row also holds optional start and stop dates, entry and update user IDs and
' dates, and collections of FamilyEmployment and FamilySchool rows. Scalar setters notify the
' EntityObject change tracker before and after each write. Each of the three single-valued links
' is exposed twice: once as the related entity and once as its EntityReference, and both read the
' same RelationshipManager entry. The factory fills only the three non-nullable values and leaves
' every optional field Nothing until it is assigned.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True preserves object identity under DataContract serialization. This stops the
''' loops through Family, FamilyMember, NeedStatus and the two child collections from recursing
''' endlessly.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNeedStatus"), SerializableAttribute()>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNeedStatus
    Inherits EntityObject

#Region "Factory Method"

	'''<summary>
	'''Create a new FamilyNeedStatus object.
	'''</summary>
	'''<param name="id">Initial value of ID.</param>
	'''<param name="familyID">Initial value of FamilyID.</param>
	'''<param name="needStatusID">Initial value of NeedStatusID.</param>
    Public Shared Function CreateFamilyNeedStatus(id As Integer, familyID As Integer, needStatusID As Integer) As FamilyNeedStatus
        ' Only ID, FamilyID and NeedStatusID are set. For example, CreateFamilyNeedStatus(0, 12,
        ' 3) yields a row with FamilyMemberID, both status dates and all user and date fields
        ' Nothing. It also sets no navigation property.
        Dim familyNeedStatus As New FamilyNeedStatus()
        familyNeedStatus.ID = id
        familyNeedStatus.FamilyID = familyID
        familyNeedStatus.NeedStatusID = needStatusID
        Return familyNeedStatus
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' The guard avoids reporting a change when the key is reassigned its current value,
            ' which a tracked entity would otherwise reject as a key modification.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' For nullable Integer and Date values, SetValidValue returns the input unchanged, including
    ''' Nothing. These setters have no equality guard, so assigning the current value still raises
    ''' both notifications.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID() As Integer?
        Get
            Return _UpdateUserID
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Integer?

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate() As Date?
        Get
            Return _UpdateDate
        End Get
        Set(value As Date?)
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Date?

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID() As Integer?
        Get
            Return _EntryUserID
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Integer?

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate() As Date?
        Get
            Return _EntryDate
        End Get
        Set(value As Date?)
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Date?

    ''' <summary>
    ''' StatusStartDate and StatusStopDate are stored independently, and no setter compares them. A
    ''' stop date earlier than the start, or a stop date with no start, is therefore accepted at
    ''' this level.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StatusStartDate() As Date?
        Get
            Return _StatusStartDate
        End Get
        Set(value As Date?)
            ReportPropertyChanging("StatusStartDate")
            _StatusStartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StatusStartDate")
        End Set
    End Property
    Private _StatusStartDate As Date?

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StatusStopDate() As Date?
        Get
            Return _StatusStopDate
        End Get
        Set(value As Date?)
            ReportPropertyChanging("StatusStopDate")
            _StatusStopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StatusStopDate")
        End Set
    End Property
    Private _StatusStopDate As Date?

    ''' <summary>
    ''' FamilyID is non-nullable and holds 0 until it is assigned. It is not part of the key, so
    ''' changing it on a tracked entity is reported as a modification rather than rejected.
    ''' </summary>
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
    Private _FamilyID As Integer

    ''' <summary>
    ''' The Byte? type matches the Byte type of FamilyMember.ID. Nothing is accepted here, unlike
    ''' FamilyID and NeedStatusID.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyMemberID() As Byte?
        Get
            Return _FamilyMemberID
        End Get
        Set(value As Byte?)
            ReportPropertyChanging("FamilyMemberID")
            _FamilyMemberID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyMemberID")
        End Set
    End Property
    Private _FamilyMemberID As Byte?

    ''' <summary>
    ''' NeedStatusID is required and, like FamilyID, defaults to 0 when the factory is not used.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NeedStatusID() As Integer
        Get
            Return _NeedStatusID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("NeedStatusID")
            _NeedStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NeedStatusID")
        End Set
    End Property
    Private _NeedStatusID As Integer

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' The getter returns the Value of the EntityReference, which is Nothing when no Family is set
    ''' or loaded. Hidden from XML and SOAP serializers, this property remains a DataContract
    ''' member.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNeedStatus_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNeedStatus_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            ' Writing through Value changes which Family the relationship points to; assigning
            ' Nothing clears the link.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNeedStatus_tblFamily", "Family").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself for loading or inspecting the link. Browsable(False)
    ''' hides it from designer property grids.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNeedStatus_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' A Nothing reference is ignored. A non-null one is passed to
            ' InitializeRelatedReference, which is how a DataContract deserializer restores the
            ' link.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilyNeedStatus_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This link is optional, matching the nullable FamilyMemberID. The getter returns Nothing when
    ''' no member is attached.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNeedStatus_tlkpFamilyMember", "FamilyMember")>
    Public Property FamilyMember() As FamilyMember
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyMember)("CAREData.FK_tlnkFamilyNeedStatus_tlkpFamilyMember", "FamilyMember").Value
        End Get
        Set(value As FamilyMember)
            ' Assigning Nothing detaches any current FamilyMember from this row.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyMember)("CAREData.FK_tlnkFamilyNeedStatus_tlkpFamilyMember", "FamilyMember").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilyMemberReference() As EntityReference(Of FamilyMember)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyMember)("CAREData.FK_tlnkFamilyNeedStatus_tlkpFamilyMember", "FamilyMember")
        End Get
        Set(value As EntityReference(Of FamilyMember))
            ' As with FamilyReference, Nothing is skipped, so the existing reference object is
            ' kept.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyMember)("CAREData.FK_tlnkFamilyNeedStatus_tlkpFamilyMember", "FamilyMember", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The role name tlkpNeedStatus differs from the type name. NeedStatus and NeedStatusReference
    ''' must both use this exact relationship string and role, or they would address different ends.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNeedStatus_tlkpNeedStatus", "tlkpNeedStatus")>
    Public Property NeedStatus() As NeedStatus
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NeedStatus)("CAREData.FK_tlnkFamilyNeedStatus_tlkpNeedStatus", "tlkpNeedStatus").Value
        End Get
        Set(value As NeedStatus)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NeedStatus)("CAREData.FK_tlnkFamilyNeedStatus_tlkpNeedStatus", "tlkpNeedStatus").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property NeedStatusReference() As EntityReference(Of NeedStatus)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NeedStatus)("CAREData.FK_tlnkFamilyNeedStatus_tlkpNeedStatus", "tlkpNeedStatus")
        End Get
        Set(value As EntityReference(Of NeedStatus))
            ' A non-null reference initializes the NeedStatus end; Nothing leaves the current one
            ' unchanged.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NeedStatus)("CAREData.FK_tlnkFamilyNeedStatus_tlkpNeedStatus", "tlkpNeedStatus", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This returns the live collection of FamilyEmployment rows on the other side of the
    ''' relationship. Adding to it or removing from it changes the relationship through the
    ''' RelationshipManager.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyEmployment_tlnkFamilyNeedStatus", "FamilyEmployment")>
    Public Property tblFamilyEmployments() As EntityCollection(Of FamilyEmployment)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEmployment)("CAREData.FK_tblFamilyEmployment_tlnkFamilyNeedStatus", "FamilyEmployment")
        End Get
        Set(value As EntityCollection(Of FamilyEmployment))
            ' Assigning Nothing is ignored so the collection is never lost. A non-null value goes
            ' to InitializeRelatedCollection.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEmployment)("CAREData.FK_tblFamilyEmployment_tlnkFamilyNeedStatus", "FamilyEmployment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The FamilySchool collection follows the same pattern as tblFamilyEmployments under its own
    ''' relationship name.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilySchool_tlnkFamilyNeedStatus", "FamilySchool")>
    Public Property tblFamilySchools() As EntityCollection(Of FamilySchool)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySchool)("CAREData.FK_tblFamilySchool_tlnkFamilyNeedStatus", "FamilySchool")
        End Get
        Set(value As EntityCollection(Of FamilySchool))
            ' As above, Nothing leaves the existing FamilySchool collection in place.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySchool)("CAREData.FK_tblFamilySchool_tlnkFamilyNeedStatus", "FamilySchool", value)
            End If
        End Set
    End Property

#End Region

End Class
