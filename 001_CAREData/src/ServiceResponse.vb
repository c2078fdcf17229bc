' Defines Entity Framework EntityObject classes for the CAREData model: an image record tied to a
' family NOA, two link entities that join a family NOA to a participant or provider "other
' document" lookup row, and the two lookup types themselves. Scalar properties keep their values
' in private fields and wrap every write in ReportPropertyChanging and ReportPropertyChanged, so
' the object context's change tracker sees both the old and the new value. Navigation properties
' have no fields of their own; they reach the entity's RelationshipManager by relationship name
' and role name. Because of this, a link entity and its lookup reach one shared association from
' opposite ends through the same relationship string. Static Create functions fill only the key
' and non-nullable columns. DataContract with IsReference lets the cyclic link/lookup graph
' serialize, while XmlIgnore and SoapIgnore keep the navigations out of XML and SOAP output.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Image row owned by one FamilyNOA. ID is the entity key, and FamilyNOAID plus the tlnkFamilyNOA
''' navigation carry the parent link.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOAImage")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOAImage
    Inherits EntityObject

    ''' <summary>
    ''' These fields are the only storage for the scalar columns. Writing them directly skips the
    ''' change notifications the setters raise, so the context would not record that edit.
    ''' </summary>
    Private _ID As Integer
    Private _FamilyNOAID As Integer
    Private _Image As String
    Private _EntryDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets only the key and the non-nullable FamilyNOAID. For example, CreateFamilyNOAImage(5, 12)
    ''' yields ID=5 and FamilyNOAID=12, with Image, EntryDate and EntryUserID left as Nothing. The
    ''' object is not attached to any context until caller code adds it.
    ''' </summary>
    Public Shared Function CreateFamilyNOAImage(id As Integer, familyNOAID As Integer) As FamilyNOAImage
        Return New FamilyNOAImage() With {.ID = id, .FamilyNOAID = familyNOAID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Only the key setter compares before writing. An equal value therefore raises no
            ' notification at all, so re-assigning the same key, as the factory or a copy might
            ' do, leaves the tracker untouched.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            ' Non-key setters have no equality check. Every assignment, even of the current value,
            ' raises the changing/changed pair.
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Image As String
        Get
            Return _Image
        End Get
        Set(value As String)
            ' The changing call must come before the field write and the changed call after it.
            ' This lets the tracker capture the original value first and then take the new one.
            ReportPropertyChanging("Image")
            ' The second argument True marks the column as nullable, so SetValidValue accepts
            ' Nothing here instead of throwing a constraint exception.
            _Image = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Image")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate As Nullable(Of DateTime)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("EntryDate")
            ' For value types and Nullable values, SetValidValue hands the value back unchanged.
            ' Nothing is a legal EntryDate.
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    ''' <summary>
    ''' The parent FamilyNOA is resolved through the RelationshipManager by the qualified name
    ''' "CAREData." plus the FK relationship name and the "FamilyNOA" role. These strings must match
    ''' the model exactly, or the lookup fails at run time.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyNOAImage_tlnkFamilyNOA", "FamilyNOA")>
    Public Property tlnkFamilyNOA As FamilyNOA
        Get
            ' Returns Nothing when the related FamilyNOA is not loaded or not set. It does not
            ' query the database by itself here.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tblFamilyNOAImage_tlnkFamilyNOA", "FamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            ' Assigning Nothing clears the relationship on this end. Assigning an entity replaces
            ' whatever FamilyNOA was related before.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tblFamilyNOAImage_tlnkFamilyNOA", "FamilyNOA").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference object itself, for loading state or for attaching across
    ''' serialization. It is hidden from designers and property grids by Browsable(False).
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tlnkFamilyNOAReference As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tblFamilyNOAImage_tlnkFamilyNOA", "FamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' A Nothing value is skipped, so deserializing a missing reference leaves the existing
            ' one in place. InitializeRelatedReference then adopts a non-null incoming reference
            ' for this relationship and role.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tblFamilyNOAImage_tlnkFamilyNOA", "FamilyNOA", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Link row joining one FamilyNOA to one participant "other document" lookup row. It holds both
''' foreign key scalars and a navigation to each side.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOAParticipantOtherDocuments_ST110A")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOAParticipantOtherDocuments_ST110A
    Inherits EntityObject

    Private _FamilyNOAParticipantOtherDocumentsID As Integer
    Private _FamilyNOAID As Integer
    Private _ParticipantOtherDocumentsID As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' All three integer columns are non-nullable, so all three are required. For example,
    ''' arguments (1, 12, 3) give key 1, FamilyNOAID 12 and ParticipantOtherDocumentsID 3.
    ''' </summary>
    Public Shared Function CreateFamilyNOAParticipantOtherDocuments_ST110A(familyNOAParticipantOtherDocumentsID As Integer, familyNOAID As Integer, participantOtherDocumentsID As Integer) As FamilyNOAParticipantOtherDocuments_ST110A
        Return New FamilyNOAParticipantOtherDocuments_ST110A() With {.FamilyNOAParticipantOtherDocumentsID = familyNOAParticipantOtherDocumentsID, .FamilyNOAID = familyNOAID, .ParticipantOtherDocumentsID = participantOtherDocumentsID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAParticipantOtherDocumentsID As Integer
        Get
            Return _FamilyNOAParticipantOtherDocumentsID
        End Get
        Set(value As Integer)
            ' Same key guard as the other classes: only a changed key raises notifications.
            If _FamilyNOAParticipantOtherDocumentsID <> value Then
                ReportPropertyChanging("FamilyNOAParticipantOtherDocumentsID")
                _FamilyNOAParticipantOtherDocumentsID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAParticipantOtherDocumentsID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ParticipantOtherDocumentsID As Integer
        Get
            Return _ParticipantOtherDocumentsID
        End Get
        Set(value As Integer)
            ' ParticipantOtherDocumentsID is a plain integer column. The navigation below reaches
            ' the lookup row through the relationship name, not through this value.
            ReportPropertyChanging("ParticipantOtherDocumentsID")
            _ParticipantOtherDocumentsID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ParticipantOtherDocumentsID")
        End Set
    End Property

    ''' <summary>
    ''' This relationship name appears verbatim in
    ''' FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument's collection property. The two ends
    ''' pair only because the strings are identical, so renaming one side alone breaks the
    ''' association.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlkpParticipantOtherDocuments_ST110A", "FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument")>
    Public Property FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument As FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument
        Get
            ' The role named here is the lookup end. The lookup class uses the other role,
            ' "tlnkFamilyNOAParticipantOtherDocuments_ST110A", to point back at these link rows.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlkpParticipantOtherDocuments_ST110A", "FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument").Value
        End Get
        Set(value As FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlkpParticipantOtherDocuments_ST110A", "FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocumentReference As EntityReference(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlkpParticipantOtherDocuments_ST110A", "FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument")
        End Get
        Set(value As EntityReference(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument))
            ' A null reference is ignored for the same reason as on the image class.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlkpParticipantOtherDocuments_ST110A", "FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a different relationship from the image class's tlnkFamilyNOA, even though both
    ''' target the FamilyNOA role. Each FK needs its own relationship name.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlnkFamilyNOA", "FamilyNOA")>
    Public Property FamilyNOA As FamilyNOA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlnkFamilyNOA", "FamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlnkFamilyNOA", "FamilyNOA").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAReference As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlnkFamilyNOA", "FamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' Only a non-null incoming reference is adopted, so an absent one keeps the reference
            ' the manager already holds.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlnkFamilyNOA", "FamilyNOA", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Provider-side twin of the participant link class. It joins one FamilyNOA to one provider "other
''' document" lookup row with the same shape and rules.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOAProviderOtherDocuments_ST110A")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOAProviderOtherDocuments_ST110A
    Inherits EntityObject

    Private _FamilyNOAProviderOtherDocumentsID As Integer
    Private _FamilyNOAID As Integer
    Private _ProviderOtherDocumentsID As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Requires the key, FamilyNOAID and ProviderOtherDocumentsID, since none of them are nullable.
    ''' </summary>
    Public Shared Function CreateFamilyNOAProviderOtherDocuments_ST110A(familyNOAProviderOtherDocumentsID As Integer, familyNOAID As Integer, providerOtherDocumentsID As Integer) As FamilyNOAProviderOtherDocuments_ST110A
        Return New FamilyNOAProviderOtherDocuments_ST110A() With {.FamilyNOAProviderOtherDocumentsID = familyNOAProviderOtherDocumentsID, .FamilyNOAID = familyNOAID, .ProviderOtherDocumentsID = providerOtherDocumentsID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAProviderOtherDocumentsID As Integer
        Get
            Return _FamilyNOAProviderOtherDocumentsID
        End Get
        Set(value As Integer)
            If _FamilyNOAProviderOtherDocumentsID <> value Then
                ReportPropertyChanging("FamilyNOAProviderOtherDocumentsID")
                _FamilyNOAProviderOtherDocumentsID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAProviderOtherDocumentsID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderOtherDocumentsID As Integer
        Get
            Return _ProviderOtherDocumentsID
        End Get
        Set(value As Integer)
            ' Like the other non-key integers, every write reports a change whether or not the
            ' value differs.
            ReportPropertyChanging("ProviderOtherDocumentsID")
            _ProviderOtherDocumentsID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderOtherDocumentsID")
        End Set
    End Property

    ''' <summary>
    ''' The property name ends in "Documents" while the role string is singular. The
    ''' RelationshipManager goes only by the role string, so the property name can differ without
    ''' effect.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlkpProviderOtherDocuments_ST110A", "FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument")>
    Public Property FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlkpProviderOtherDocuments_ST110A", "FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument").Value
        End Get
        Set(value As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlkpProviderOtherDocuments_ST110A", "FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocumentsReference As EntityReference(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
        Get
            ' Returns the live EntityReference for the provider lookup end, keyed by the same
            ' relationship string used in the getter and setter above.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlkpProviderOtherDocuments_ST110A", "FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument")
        End Get
        Set(value As EntityReference(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument))
            ' A null reference is skipped so that deserialization without this reference does not
            ' disturb an existing one.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlkpProviderOtherDocuments_ST110A", "FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This relationship is separate from the participant link's FamilyNOA relationship, so a
    ''' FamilyNOA can be reached from both kinds of link rows at once.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlnkFamilyNOA", "FamilyNOA")>
    Public Property FamilyNOA As FamilyNOA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlnkFamilyNOA", "FamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlnkFamilyNOA", "FamilyNOA").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAReference As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlnkFamilyNOA", "FamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlnkFamilyNOA", "FamilyNOA", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Lookup row for participant "other documents". Its key is ID, and it has optional Code, Name and
''' Spanish name columns.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument
    Inherits EntityObject

    Private _ID As Integer
    Private _Code As String
    Private _Name As String
    Private _NameSpanish As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Only ID is required because Code, Name and NameSpanish are all nullable. For example,
    ''' calling it with 4 gives ID=4 with every string column Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument(id As Integer) As FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument
        Return New FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument() With {.ID = id}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Key guard: assigning the current ID raises nothing.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            ' Passing True lets Code be Nothing without a constraint error.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NameSpanish As String
        Get
            Return _NameSpanish
        End Get
        Set(value As String)
            ReportPropertyChanging("NameSpanish")
            ' NameSpanish follows the same nullable-string rule as Name.
            _NameSpanish = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NameSpanish")
        End Set
    End Property

    ''' <summary>
    ''' The many side of the relationship that the participant link class sees as a single
    ''' reference. It lists every link row that points at this lookup row.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlkpParticipantOtherDocuments_ST110A", "tlnkFamilyNOAParticipantOtherDocuments_ST110A")>
    Public Property FamilyNOAParticipantOtherDocuments_ST110A As EntityCollection(Of FamilyNOAParticipantOtherDocuments_ST110A)
        Get
            ' GetRelatedCollection returns the collection for this relationship and role, creating
            ' an empty one on first use. Callers get an empty collection rather than Nothing when
            ' no link rows are related.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOAParticipantOtherDocuments_ST110A)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlkpParticipantOtherDocuments_ST110A", "tlnkFamilyNOAParticipantOtherDocuments_ST110A")
        End Get
        Set(value As EntityCollection(Of FamilyNOAParticipantOtherDocuments_ST110A))
            ' Nothing is ignored, so deserializing without this collection keeps the existing one.
            ' A non-null value is adopted through InitializeRelatedCollection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOAParticipantOtherDocuments_ST110A)("CAREData.FK_tlnkFamilyNOAParticipantOtherDocuments_ST110A_tlkpParticipantOtherDocuments_ST110A", "tlnkFamilyNOAParticipantOtherDocuments_ST110A", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Lookup row for provider "other documents". It has the same columns as the participant lookup and
''' a collection back to the provider link rows.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument
    Inherits EntityObject

    Private _ID As Integer
    Private _Code As String
    Private _Name As String
    Private _NameSpanish As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Fills only ID. The nullable strings start as Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument(id As Integer) As FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument
        Return New FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument() With {.ID = id}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' An equal ID is a no-op; a different ID is reported before and after the write.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ' Every Code assignment is reported, including one equal to the current value.
            ReportPropertyChanging("Code")
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NameSpanish As String
        Get
            Return _NameSpanish
        End Get
        Set(value As String)
            ReportPropertyChanging("NameSpanish")
            _NameSpanish = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NameSpanish")
        End Set
    End Property

    ''' <summary>
    ''' The relationship name must match the provider link class's lookup reference exactly for the
    ''' two ends to pair.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlkpProviderOtherDocuments_ST110A", "tlnkFamilyNOAProviderOtherDocuments_ST110A")>
    Public Property FamilyNOAProviderOtherDocuments_ST110A As EntityCollection(Of FamilyNOAProviderOtherDocuments_ST110A)
        Get
            ' Returns an EntityCollection created on demand, empty when no provider link rows
            ' point here.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOAProviderOtherDocuments_ST110A)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlkpProviderOtherDocuments_ST110A", "tlnkFamilyNOAProviderOtherDocuments_ST110A")
        End Get
        Set(value As EntityCollection(Of FamilyNOAProviderOtherDocuments_ST110A))
            ' A null collection leaves the current collection unchanged. Only a non-null one
            ' replaces it via InitializeRelatedCollection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOAProviderOtherDocuments_ST110A)("CAREData.FK_tlnkFamilyNOAProviderOtherDocuments_ST110A_tlkpProviderOtherDocuments_ST110A", "tlnkFamilyNOAProviderOtherDocuments_ST110A", value)
            End If
        End Set
    End Property
End Class
