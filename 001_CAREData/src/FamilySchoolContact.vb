' Represents one phone contact row as an Entity Framework EntityObject. Its scalar properties hold
' the row key, the owning family school's key, a contact type key, the phone number, extension and
' contact name, and entry/update audit values. Two navigation properties reach the related
' FamilySchool and ContactType entities through the relationship manager. Every scalar setter
' wraps its field write in ReportPropertyChanging and ReportPropertyChanged so the object context
' sees the change, and StructuralObject.SetValidValue enforces the nullability declared on the
' attribute. CreateFamilySchoolContact fills the required columns on a new, detached instance,
' which must be added to a context before it can be saved.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.ComponentModel

#Region "Entities"

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilySchoolContact")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilySchoolContact
    Inherits EntityObject

    ''' <summary>
    ''' Sets only the four columns declared IsNullable:=False, so Extension, ContactName and the
    ''' audit fields stay Nothing. PhoneNumber passes through SetValidValue with nullability off, so
    ''' passing Nothing for phoneNumber throws a ConstraintException inside this call. Example:
    ''' CreateFamilySchoolContact(0, 12, 3, "x") returns a detached object with FamilySchoolID 12,
    ''' ContactTypeID 3 and PhoneNumber "x". The ID assignment raises no change events because 0
    ''' equals the field's default.
    ''' </summary>
    Public Shared Function CreateFamilySchoolContact(ByVal id As Integer, ByVal familySchoolID As Integer, ByVal contactTypeID As Byte, ByVal phoneNumber As String) As FamilySchoolContact
        Dim familySchoolCommunication As New FamilySchoolContact()

        familySchoolCommunication.ID = id
        familySchoolCommunication.FamilySchoolID = familySchoolID
        familySchoolCommunication.ContactTypeID = contactTypeID
        familySchoolCommunication.PhoneNumber = phoneNumber
        Return familySchoolCommunication
    End Function

    ''' <summary>
    ''' Entity key. Only this setter compares values before reporting, so assigning the current
    ''' value raises no events. Entity Framework refuses to change the key of an entity it already
    ''' tracks, so set the key before the object is attached.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing fields like this are written only through their properties. Assigning one directly
    ''' skips both change notifications, so the context would not see the edit.
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' Integer key of the owning family school, held alongside the FamilySchool navigation below.
    ''' Like every non-key setter, this one reports a change even when the new value equals the old
    ''' one.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilySchoolID() As Integer
        Get
            Return Me._FamilySchoolID
        End Get
        Set
            Me.ReportPropertyChanging("FamilySchoolID")
            Me._FamilySchoolID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilySchoolID")
        End Set
    End Property
    Private _FamilySchoolID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Extension() As String
        Get
            Return Me._Extension
        End Get
        Set
            Me.ReportPropertyChanging("Extension")
            ' Passing True lets SetValidValue accept Nothing, matching IsNullable:=True;
            ' ContactName follows the same rule.
            Me._Extension = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Extension")
        End Set
    End Property
    Private _Extension As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ContactTypeID() As Byte
        Get
            ' Byte-typed, so only 0 through 255 fit. It is the key side of the link that the
            ' ContactType navigation exposes as an entity.
            Return Me._ContactTypeID
        End Get
        Set
            Me.ReportPropertyChanging("ContactTypeID")
            Me._ContactTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ContactTypeID")
        End Set
    End Property
    Private _ContactTypeID As Byte

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set
            ' EntryUserID, EntryDate, UpdateUserID and UpdateDate are nullable, and nothing in
            ' this class assigns them, so they stay Nothing unless a caller sets them.
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Integer)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Integer)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Date)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PhoneNumber() As String
        Get
            Return Me._PhoneNumber
        End Get
        Set
            Me.ReportPropertyChanging("PhoneNumber")
            ' With False, SetValidValue throws a ConstraintException for Nothing. By that point
            ' ReportPropertyChanging has already run, but the field keeps its old value and
            ' ReportPropertyChanged is not raised.
            Me._PhoneNumber = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("PhoneNumber")
        End Set
    End Property
    Private _PhoneNumber As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ContactName() As String
        Get
            Return Me._ContactName
        End Get
        Set
            Me.ReportPropertyChanging("ContactName")
            Me._ContactName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ContactName")
        End Set
    End Property
    Private _ContactName As String

#Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilySchoolCommunication_tblFamilySchool", "FamilySchool")>
    Public Property FamilySchool() As FamilySchool
        Get
            ' Fetches the EntityReference for this association from the FamilySchool role and
            ' returns its Value. Value is Nothing until the related school is loaded, attached or
            ' assigned. The association and role strings must match the conceptual model exactly,
            ' or the lookup fails at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchool)("CAREData.FK_tlnkFamilySchoolCommunication_tblFamilySchool", "FamilySchool").Value
        End Get
        Set
            ' Assigning Value records the new link in the relationship manager; assigning Nothing
            ' removes it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchool)("CAREData.FK_tlnkFamilySchoolCommunication_tblFamilySchool", "FamilySchool").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, for calls such as Load or for reading its EntityKey.
    ''' Browsable(False) hides it from designer property grids.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilySchoolReference() As EntityReference(Of FamilySchool)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchool)("CAREData.FK_tlnkFamilySchoolCommunication_tblFamilySchool", "FamilySchool")
        End Get
        Set
            ' Nothing is ignored. A non-null reference is adopted through
            ' InitializeRelatedReference, which reattaches a deserialized reference to this
            ' entity.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilySchool)("CAREData.FK_tlnkFamilySchoolCommunication_tblFamilySchool", "FamilySchool", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilySchoolCommunication_tlkpCommunicationType", "ContactType")>
    Public Property ContactType() As ContactType
        Get
            ' Same pattern as FamilySchool, over the communication-type association. XmlIgnore and
            ' SoapIgnore keep the related entity out of XML and SOAP output. DataMember still
            ' includes it in data-contract serialization, where IsReference:=True lets shared
            ' objects and cycles round-trip.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilySchoolCommunication_tlkpCommunicationType", "ContactType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilySchoolCommunication_tlkpCommunicationType", "ContactType").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ContactTypeReference() As EntityReference(Of ContactType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilySchoolCommunication_tlkpCommunicationType", "ContactType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilySchoolCommunication_tlkpCommunicationType", "ContactType", value)
            End If
        End Set
    End Property

#End Region

End Class

#End Region
