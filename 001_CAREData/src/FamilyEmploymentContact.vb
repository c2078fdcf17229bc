' Holds a phone contact for a family employment record as an Entity Framework entity. It has a
' required phone number and contact type, an optional extension and contact name, audit columns,
' and references to its owning FamilyEmployment and its ContactType lookup. Each mapped setter
' reports its change to the object's change tracker around the field write. Both navigation pairs
' (the object and its EntityReference) resolve through the RelationshipManager by relationship and
' role name. The employment link shares its relationship name with
' FamilyEmployment.FamilyEmploymentContacts, so the two classes are the ends of one association.
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Maps the class to the FamilyEmploymentContact entity type. IsReference:=true keeps the
''' contact-to-employment back link from looping during DataContract serialization.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyEmploymentContact"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyEmploymentContact
    Inherits EntityObject
    
    '''<summary>
    '''Create a new FamilyEmploymentContact object.
    '''</summary>
    '''<param name="id">Initial value of ID.</param>
    '''<param name="familyEmploymentID">Initial value of FamilyEmploymentID.</param>
    '''<param name="contactTypeID">Initial value of ContactTypeID.</param>
    '''<param name="phoneNumber">Initial value of PhoneNumber.</param>
    Public Shared Function CreateFamilyEmploymentContact(ByVal id As Integer, ByVal familyEmploymentID As Integer, ByVal contactTypeID As Byte, ByVal phoneNumber As String) As FamilyEmploymentContact
        ' Fills the four non-nullable columns. A Nothing phoneNumber fails here when the
        ' PhoneNumber setter runs, not later when saving.
        Dim familyEmploymentContact As FamilyEmploymentContact = New FamilyEmploymentContact
        familyEmploymentContact.ID = id
        familyEmploymentContact.FamilyEmploymentID = familyEmploymentID
        familyEmploymentContact.ContactTypeID = contactTypeID
        familyEmploymentContact.PhoneNumber = phoneNumber
        Return familyEmploymentContact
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
            ' Reports only a real change of key, so assigning the same ID is a no-op. All other
            ' setters here report every assignment.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Family Employment ID value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyEmploymentID() As Integer
        Get
            Return Me._FamilyEmploymentID
        End Get
        Set
            ' The scalar foreign key for the association exposed by the FamilyEmployment
            ' navigation property. It is required, so it defaults to 0 until set.
            Me.ReportPropertyChanging("FamilyEmploymentID")
            Me._FamilyEmploymentID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyEmploymentID")
        End Set
    End Property
    Private _FamilyEmploymentID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Extension value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Extension() As String
        Get
            Return Me._Extension
        End Get
        Set
            Me.ReportPropertyChanging("Extension")
            ' Optional text: passing True to SetValidValue accepts Nothing.
            Me._Extension = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Extension")
        End Set
    End Property
    Private _Extension As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Contact Type ID value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ContactTypeID() As Byte
        Get
            Return Me._ContactTypeID
        End Get
        Set
            ' A Byte key into the ContactType lookup, so only values 0 through 255 fit. The
            ' ContactType navigation property resolves the matching row.
            Me.ReportPropertyChanging("ContactTypeID")
            Me._ContactTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ContactTypeID")
        End Set
    End Property
    Private _ContactTypeID As Byte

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
            ' The audit columns are plain nullable values. This class never fills them, so the
            ' caller must set them.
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
            ' Nothing means no update has been recorded.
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
            ' Like the other audit fields, it stores exactly what the caller passes.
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
            ' Holds when the contact was entered, if the caller sets it.
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Phone Number value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PhoneNumber() As String
        Get
            Return Me._PhoneNumber
        End Get
        Set
            Me.ReportPropertyChanging("PhoneNumber")
            ' False marks the column as non-nullable, so SetValidValue throws on Nothing before
            ' the field changes. Because ReportPropertyChanging has already run, the tracker sees
            ' a change begin that never completes.
            Me._PhoneNumber = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("PhoneNumber")
        End Set
    End Property
    Private _PhoneNumber As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The Contact Name value</value>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ContactName() As String
        Get
            Return Me._ContactName
        End Get
        Set
            Me.ReportPropertyChanging("ContactName")
            ' Optional name for the contact; it accepts Nothing.
            Me._ContactName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ContactName")
        End Set
    End Property
    Private _ContactName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The FamilyEmployment</value>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType", "FamilyEmployment")>  _
    Public Property FamilyEmployment() As FamilyEmployment
        Get
            ' The role "FamilyEmployment" is on the same relationship string that
            ' FamilyEmployment.FamilyEmploymentContacts uses. Renaming it on one side only breaks
            ' the lookup at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmployment)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType", "FamilyEmployment").Value
        End Get
        Set
            ' Setting the owner through Value changes the association, so the contact also shows
            ' up in or leaves the related collection when both ends are tracked.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmployment)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType", "FamilyEmployment").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The FamilyEmployment</value>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyEmploymentReference() As EntityReference(Of FamilyEmployment)
        Get
            ' Returns the EntityReference so callers can Load the owner or read its key without
            ' going through Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmployment)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType", "FamilyEmployment")
        End Get
        Set
            ' Nothing is ignored. Any other value is adopted through InitializeRelatedReference,
            ' which is how a deserialized reference is rebound.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyEmployment)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType", "FamilyEmployment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The CommunicationType</value>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType1", "CommunicationType")>  _
    Public Property ContactType() As ContactType
        Get
            ' This relationship name differs from the employment one only by a trailing "1", and
            ' its role is "CommunicationType". Keep the two strings distinct when editing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType1", "CommunicationType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType1", "CommunicationType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <value>The CommunicationTypeReference</value>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ContactTypeReference() As EntityReference(Of ContactType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType1", "CommunicationType")
        End Get
        Set
            ' As with the employment reference, a Nothing value leaves the current reference
            ' untouched.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType1", "CommunicationType", value)
            End If
        End Set
    End Property

End Class
