' Defines an Entity Framework entity for a child's emergency contact: the child's ID, a required
' communication-type ID, several phone numbers with SMS flags, a name, address parts, relationship
' data and audit columns. Every scalar setter wraps its store in ReportPropertyChanging and
' ReportPropertyChanged. String setters let Nothing through because they pass True to
' SetValidValue. Navigation properties reach a Child, a ContactType, a Relationship lookup and two
' ends of a self-referencing association. They do this through the relationship manager using
' fixed association and role names, and keep no fields. Each navigation has a paired Reference
' property that exposes the underlying EntityReference for loading and serialization.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildEmergencyContact")>
<DataContractAttribute(IsReference:=True)>
Public Class ChildEmergencyContact
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields for the scalar properties. Fields typed Integer, Byte or Boolean are the
    ''' non-nullable columns, which is why the factory method requires them. The String and Nullable
    ''' fields may hold Nothing.
    ''' </summary>
    Private _ID As Integer
    Private _ChildID As Integer
    Private _CommTypeID As Byte
    Private _PhoneNumber As String
    Private _Extension As String
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)
    Private _AddSMS As Boolean
    Private _Name As String
    Private _ContactInfoTypeID As Nullable(Of Byte)
    Private _Address As String
    Private _City As String
    Private _State As String
    Private _ZipCode As String
    Private _RelationshipID As Nullable(Of Byte)
    Private _HomePhoneNumber As String
    Private _CellPhoneNumber As String
    Private _CellPhoneAddSMS As Boolean
    Private _HomePhoneAddSMS As Boolean
    Private _Relationship As String

    ''' <summary>
    ''' Parameterless constructor used for materialization and deserialization. Every Integer and
    ''' Byte field starts at 0, every Boolean at False, and every String and Nullable field at
    ''' Nothing.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Takes exactly the non-nullable columns: ID, ChildID, CommTypeID and the three SMS flags.
    ''' Each value passes through its property setter, so creation reports changes like any other
    ''' edit. For example, CreateChildEmergencyContact(7, 12, 1, False, True, False) leaves every
    ''' phone number, the name and every address part at Nothing.
    ''' </summary>
    Public Shared Function CreateChildEmergencyContact(ByVal id As Integer, ByVal childID As Integer, ByVal commTypeID As Byte, ByVal addSMS As Boolean, ByVal cellPhoneAddSMS As Boolean, ByVal homePhoneAddSMS As Boolean) As ChildEmergencyContact
        Return New ChildEmergencyContact() With {.ID = id, .ChildID = childID, .CommTypeID = commTypeID, .AddSMS = addSMS, .CellPhoneAddSMS = cellPhoneAddSMS, .HomePhoneAddSMS = homePhoneAddSMS}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Reports a change only when the key actually differs. The change tracker rejects a
            ' reported change to the key of an attached entity, so assigning the same ID again
            ' does no harm.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildID() As Integer
        Get
            Return _ChildID
        End Get
        Set(ByVal value As Integer)
            ' Scalar half of the Child link. The Child navigation property below reads the
            ' relationship manager instead, and this class does not keep the two in step.
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CommTypeID() As Byte
        Get
            Return _CommTypeID
        End Get
        Set(ByVal value As Byte)
            ' Non-nullable and required by the factory method, unlike ContactInfoTypeID, which may
            ' be Nothing. The CommunicationType navigation property below is a separate member
            ' that this setter does not update.
            ReportPropertyChanging("CommTypeID")
            _CommTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CommTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PhoneNumber() As String
        Get
            Return _PhoneNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PhoneNumber")
            ' Passing True as the second argument to SetValidValue marks the column nullable, so
            ' Nothing is stored as is. With False, a null string would be rejected with an
            ' exception.
            _PhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PhoneNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Extension() As String
        Get
            Return _Extension
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Extension")
            ' Held separately from PhoneNumber, so formatting or dialing code has to join the two
            ' itself. Nothing here checks or trims either value.
            _Extension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Extension")
        End Set
    End Property

    ''' <summary>
    ''' Nullable audit columns that nothing in this class sets. Like every setter after ID, each
    ''' reports changing and changed even when the value is unchanged.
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

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AddSMS() As Boolean
        Get
            Return _AddSMS
        End Get
        Set(ByVal value As Boolean)
            ' Non-nullable flag: it defaults to False after the parameterless constructor and has
            ' to be passed to the factory method. Its relation to PhoneNumber is not enforced
            ' here.
            ReportPropertyChanging("AddSMS")
            _AddSMS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AddSMS")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            ' Nullable free-text name. The setter does no trimming or length check, so any limit
            ' is enforced only by the data store.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ContactInfoTypeID() As Nullable(Of Byte)
        Get
            Return _ContactInfoTypeID
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ' Nullable Byte ID. No navigation property in this class reaches the entity it refers
            ' to.
            ReportPropertyChanging("ContactInfoTypeID")
            _ContactInfoTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ContactInfoTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Address() As String
        Get
            Return _Address
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Address")
            ' Address, City, State and ZipCode are independent nullable strings. Nothing ties them
            ' together, so a record may carry any subset of them.
            _Address = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property City() As String
        Get
            Return _City
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("City")
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property State() As String
        Get
            Return _State
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("State")
            _State = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("State")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ZipCode() As String
        Get
            Return _ZipCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ZipCode")
            _ZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ZipCode")
        End Set
    End Property

    ''' <summary>
    ''' Scalar ID for the relationship lookup that tlkpRelationship navigates. The two are separate
    ''' members and this setter does not touch the navigation.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RelationshipID() As Nullable(Of Byte)
        Get
            Return _RelationshipID
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ReportPropertyChanging("RelationshipID")
            _RelationshipID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RelationshipID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HomePhoneNumber() As String
        Get
            Return _HomePhoneNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("HomePhoneNumber")
            ' HomePhoneNumber and CellPhoneNumber are separate nullable columns next to
            ' PhoneNumber, each with its own SMS flag. This class does not move data between any
            ' of them.
            _HomePhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("HomePhoneNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CellPhoneNumber() As String
        Get
            Return _CellPhoneNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CellPhoneNumber")
            _CellPhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CellPhoneNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CellPhoneAddSMS() As Boolean
        Get
            Return _CellPhoneAddSMS
        End Get
        Set(ByVal value As Boolean)
            ' Non-nullable flag tied by name to CellPhoneNumber. It is required by the factory
            ' method and defaults to False.
            ReportPropertyChanging("CellPhoneAddSMS")
            _CellPhoneAddSMS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CellPhoneAddSMS")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property HomePhoneAddSMS() As Boolean
        Get
            Return _HomePhoneAddSMS
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("HomePhoneAddSMS")
            ' Non-nullable flag tied by name to HomePhoneNumber. It is required by the factory
            ' method and defaults to False.
            _HomePhoneAddSMS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("HomePhoneAddSMS")
        End Set
    End Property

    ''' <summary>
    ''' This is a plain nullable string. Because it takes the member name Relationship, the
    ''' navigation to the Relationship entity type is named tlkpRelationship and its type is written
    ''' Global.CAREData.Relationship. Inside this class, a bare Relationship would bind to this
    ''' property, not to the type.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Relationship() As String
        Get
            Return _Relationship
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Relationship")
            _Relationship = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Relationship")
        End Set
    End Property

    ''' <summary>
    ''' The related Child is kept in the EntityReference for the named association and role, not in
    ''' a field. XmlIgnore and SoapIgnore keep it out of XML and SOAP output, while DataMember keeps
    ''' it in data-contract output.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildEmergencyContact_tblChild", "Child")>
    Public Property Child() As Child
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildEmergencyContact_tblChild", "Child").Value
        End Get
        Set(ByVal value As Child)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildEmergencyContact_tblChild", "Child").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designers by Browsable(False). A Nothing value is ignored, so the existing
    ''' reference survives. A non-null value is attached with InitializeRelatedReference, which
    ''' serializers use when restoring an object graph.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildEmergencyContact_tblChild", "Child")
        End Get
        Set(ByVal value As EntityReference(Of Child))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tlnkChildEmergencyContact_tblChild", "Child", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property is named CommunicationType but is typed ContactType, and it uses the
    ''' ContactType role of its association. Code that looks it up by role or association name must
    ''' use the strings shown here, not the property name.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildEmergencyContact_tlkpCommunicationType", "ContactType")>
    Public Property CommunicationType() As ContactType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkChildEmergencyContact_tlkpCommunicationType", "ContactType").Value
        End Get
        Set(ByVal value As ContactType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkChildEmergencyContact_tlkpCommunicationType", "ContactType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as ChildReference: Nothing leaves the current reference alone, and a non-null
    ''' value is attached to the ContactType role.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property CommunicationTypeReference() As EntityReference(Of ContactType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkChildEmergencyContact_tlkpCommunicationType", "ContactType")
        End Get
        Set(ByVal value As EntityReference(Of ContactType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ContactType)("CAREData.FK_tlnkChildEmergencyContact_tlkpCommunicationType", "ContactType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Qualified with Global so the type name resolves to the Relationship entity and not to the
    ''' string property of the same name. Reads and writes go through the relationship manager, not
    ''' through RelationshipID.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildEmergencyContact_tlnkRelationshipID", "Relationship")>
    Public Property tlkpRelationship() As Global.CAREData.Relationship
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.CAREData.Relationship)("CAREData.FK_tlnkChildEmergencyContact_tlnkRelationshipID", "Relationship").Value
        End Get
        Set(ByVal value As Global.CAREData.Relationship)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.CAREData.Relationship)("CAREData.FK_tlnkChildEmergencyContact_tlnkRelationshipID", "Relationship").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference for tlkpRelationship. The setter attaches a non-null reference
    ''' and silently ignores Nothing.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tlkpRelationshipReference() As EntityReference(Of Global.CAREData.Relationship)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.CAREData.Relationship)("CAREData.FK_tlnkChildEmergencyContact_tlnkRelationshipID", "Relationship")
        End Get
        Set(ByVal value As EntityReference(Of Global.CAREData.Relationship))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Global.CAREData.Relationship)("CAREData.FK_tlnkChildEmergencyContact_tlnkRelationshipID", "Relationship", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' One end of a self-referencing association: both this property and tlnkChildEmergencyContact2
    ''' use the same association name but different role names. This one reads the role
    ''' tlnkChildEmergencyContact1, so the two properties return different related contacts.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildEmergencyContact_tlnkChildEmergencyContact", "tlnkChildEmergencyContact1")>
    Public Property tlnkChildEmergencyContact1() As ChildEmergencyContact
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlnkChildEmergencyContact", "tlnkChildEmergencyContact1").Value
        End Get
        Set(ByVal value As ChildEmergencyContact)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlnkChildEmergencyContact", "tlnkChildEmergencyContact1").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference for the tlnkChildEmergencyContact1 role. As with the other Reference setters,
    ''' Nothing is skipped and a non-null value goes to InitializeRelatedReference.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tlnkChildEmergencyContact1Reference() As EntityReference(Of ChildEmergencyContact)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlnkChildEmergencyContact", "tlnkChildEmergencyContact1")
        End Get
        Set(ByVal value As EntityReference(Of ChildEmergencyContact))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlnkChildEmergencyContact", "tlnkChildEmergencyContact1", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The other end of the self-referencing association, using role tlnkChildEmergencyContact. The
    ''' number 2 in the property name does not appear in the role string, so lookups by role must
    ''' use the role string as written here.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildEmergencyContact_tlnkChildEmergencyContact", "tlnkChildEmergencyContact")>
    Public Property tlnkChildEmergencyContact2() As ChildEmergencyContact
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlnkChildEmergencyContact", "tlnkChildEmergencyContact").Value
        End Get
        Set(ByVal value As ChildEmergencyContact)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlnkChildEmergencyContact", "tlnkChildEmergencyContact").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference for the tlnkChildEmergencyContact role. A Nothing assignment is ignored, and a
    ''' non-null value is attached through the relationship manager.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tlnkChildEmergencyContact2Reference() As EntityReference(Of ChildEmergencyContact)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlnkChildEmergencyContact", "tlnkChildEmergencyContact")
        End Get
        Set(ByVal value As EntityReference(Of ChildEmergencyContact))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlnkChildEmergencyContact", "tlnkChildEmergencyContact", value)
            End If
        End Set
    End Property

End Class
