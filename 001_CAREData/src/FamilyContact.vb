' Maps one contact entry for a family onto an Entity Framework ObjectContext entity. The entry
' records which parent it belongs to, its contact detail and extension, SMS and phone carrier
' settings, and entry and update audit values. Scalar setters wrap each field write in
' ReportPropertyChanging and ReportPropertyChanged so the context can track edits. Navigation
' properties go through the RelationshipManager to the related Family, ContactType, PhoneCarrier
' and a collection of FamilyCaseNote records. The display properties ParentName and ContactInfo
' read the Family and ContactType links, so those related entities must be set or loaded for those
' properties to show real names.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<Serializable()>  _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyContact")>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class FamilyContact
    Inherits EntityObject
    
    Private _ID As Integer
    
    ''' <summary>
    ''' The display properties treat 1 as the primary parent and every other value as the secondary
    ''' parent.
    ''' </summary>
    Private _ParentTypeID As Byte
    
    Private _Extension As String
    
    ''' <summary>
    ''' The four audit fields from here down are nullable. The factory leaves them Nothing, so
    ''' callers must set them before the entity is saved if they want audit data recorded.
    ''' </summary>
    Private _UpdateUserID As Nullable(Of Integer)
    
    Private _UpdateDate As Nullable(Of Date)
    
    Private _EntryUserID As Nullable(Of Integer)
    
    Private _EntryDate As Nullable(Of Date)
    
    Private _FamilyID As Integer
    
    Private _ContactTypeID As Byte
    
    Private _Detail As String
    
    ''' <summary>
    ''' AddSMS is non-nullable, which is why the factory requires it as an argument.
    ''' </summary>
    Private _AddSMS As Boolean
    
    ''' <summary>
    ''' Nullable, so a contact may have no carrier. It stays Nothing unless set.
    ''' </summary>
    Private _PhoneCarrierID As Nullable(Of Integer)
    
    ''' <summary>
    ''' Sets the five non-nullable scalars. Extension, Detail, PhoneCarrierID and the audit fields
    ''' remain Nothing, and no related entities are attached.
    ''' </summary>
    Public Shared Function CreateFamilyContact(id As Integer, parentTypeID As Byte, familyID As Integer, contactTypeID As Byte, addSMS As Boolean) As FamilyContact
        Dim familyContact As New FamilyContact
        familyContact.ID = id
        familyContact.ParentTypeID = parentTypeID
        familyContact.FamilyID = familyID
        familyContact.ContactTypeID = contactTypeID
        familyContact.AddSMS = addSMS
        Return familyContact
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Reassigning the current key raises no notifications. Every other setter here reports
            ' the change even when the value is unchanged.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()>  _
    Public Property ParentTypeID() As Byte
        Get
            Return Me._ParentTypeID
        End Get
        Set
            ' Changing is reported before the write so the tracker keeps the prior ParentTypeID as
            ' the original value.
            Me.ReportPropertyChanging("ParentTypeID")
            Me._ParentTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ParentTypeID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property Extension() As String
        Get
            Return Me._Extension
        End Get
        Set
            Me.ReportPropertyChanging("Extension")
            ' The true argument permits Nothing, matching the nullable column. Extension is
            ' optional.
            Me._Extension = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Extension")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()>  _
    Public Property ContactTypeID() As Byte
        Get
            Return Me._ContactTypeID
        End Get
        Set
            Me.ReportPropertyChanging("ContactTypeID")
            Me._ContactTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ContactTypeID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property Detail() As String
        Get
            Return Me._Detail
        End Get
        Set
            Me.ReportPropertyChanging("Detail")
            ' The true argument permits Nothing, so a contact can exist without any detail text.
            Me._Detail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Detail")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()>  _
    Public Property AddSMS() As Boolean
        Get
            Return Me._AddSMS
        End Get
        Set
            Me.ReportPropertyChanging("AddSMS")
            Me._AddSMS = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AddSMS")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property PhoneCarrierID() As Nullable(Of Integer)
        Get
            Return Me._PhoneCarrierID
        End Get
        Set
            Me.ReportPropertyChanging("PhoneCarrierID")
            Me._PhoneCarrierID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PhoneCarrierID")
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyCommunication_tblFamily", "Family")>  _
    Public Property Family() As Family
        Get
            ' Returns the related Family, or Nothing when none is set. ParentName and ContactInfo
            ' read names from this value.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyCommunication_tblFamily", "Family").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyCommunication_tblFamily", "Family").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyCommunication_tblFamily", "Family")
        End Get
        Set
            ' Nothing is ignored, so this setter never detaches the Family. A non-null reference
            ' is attached with InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilyCommunication_tblFamily", "Family", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyCommunication_tlkpCommunicationType", "tlkpCommunicationType")>  _
    Public Property ContactType() As ContactType
        Get
            ' ContactInfo appends this entity's Name in parentheses when it is not Nothing.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyCommunication_tlkpCommunicationType", "tlkpCommunicationType").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyCommunication_tlkpCommunicationType", "tlkpCommunicationType").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ContactTypeReference() As EntityReference(Of ContactType)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyCommunication_tlkpCommunicationType", "tlkpCommunicationType")
        End Get
        Set
            ' Like FamilyReference, this only initializes with a non-null reference and never
            ' clears it.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyCommunication_tlkpCommunicationType", "tlkpCommunicationType", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyCommunication_tlkpPhoneCarrier", "tlkpPhoneCarrier")>  _
    Public Property PhoneCarrier() As PhoneCarrier
        Get
            ' Reads or replaces the related carrier through the reference. Assigning Nothing
            ' removes the link.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PhoneCarrier)("CAREData.FK_tlnkFamilyCommunication_tlkpPhoneCarrier", "tlkpPhoneCarrier").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PhoneCarrier)("CAREData.FK_tlnkFamilyCommunication_tlkpPhoneCarrier", "tlkpPhoneCarrier").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PhoneCarrierReference() As EntityReference(Of PhoneCarrier)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PhoneCarrier)("CAREData.FK_tlnkFamilyCommunication_tlkpPhoneCarrier", "tlkpPhoneCarrier")
        End Get
        Set
            ' A Nothing value is skipped, and a non-null reference is attached through
            ' InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PhoneCarrier)("CAREData.FK_tlnkFamilyCommunication_tlkpPhoneCarrier", "tlkpPhoneCarrier", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNotes_tlnkFamilyCommunication", "FamilyCaseNote")>  _
    Public Property FamilyNotes() As EntityCollection(Of FamilyCaseNote)
        Get
            ' Returns the collection the RelationshipManager holds for this relationship rather
            ' than a copy. Callers therefore add or remove case notes on that collection instead
            ' of replacing it.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyCaseNote)("CAREData.FK_tlnkFamilyNotes_tlnkFamilyCommunication", "FamilyCaseNote")
        End Get
        Set
            ' Nothing is ignored. A non-null collection is attached with
            ' InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyCaseNote)("CAREData.FK_tlnkFamilyNotes_tlnkFamilyCommunication", "FamilyCaseNote", value)
            End If
        End Set
    End Property
    
End Class
