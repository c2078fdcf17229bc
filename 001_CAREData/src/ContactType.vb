' Defines the Entity Framework entity for a contact type lookup, with a byte key, a required name
' and an optional code. It exposes six collections of contact rows that reference the type:
' family, family employment, family school, provider, child emergency and family service need
' contacts. Each collection is fetched from or attached to the relationship manager by
' relationship and role name. A computed CodeID joins the code and key into one display string
' without being mapped or serialized as a data member.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ContactType")>
<DataContractAttribute(IsReference:=True)>
Public Class ContactType
    Inherits EntityObject

    ''' <summary>
    ''' The key is a Byte, so ID values range from 0 to 255, and the factory and setter accept
    ''' nothing outside that range.
    ''' </summary>
    Private _ID As Byte
    Private _Name As String
    Private _Code As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets only the key and the non-nullable Name, and leaves Code as Nothing.
    ''' </summary>
    Public Shared Function CreateContactType(id As Byte, name As String) As ContactType
        Return New ContactType() With {.ID = id, .Name = name}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Byte
        Get
            Return _ID
        End Get
        Set(value As Byte)
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ' Nothing is rejected here because the validation runs with isNullable False.
            ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            ' Code may be Nothing; CodeID below still builds a string in that case.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property

    ''' <summary>
    ''' All six collection properties follow one pattern. The getter returns the relationship
    ''' manager's live collection for that relationship and role, and XmlIgnore and SoapIgnore keep
    ''' it out of XML and SOAP while DataMember keeps it in data-contract output.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyCommunication_tlkpCommunicationType", "FamilyCommunication")>
    Public Property FamilyContacts() As EntityCollection(Of FamilyContact)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyContact)("CAREData.FK_tlnkFamilyCommunication_tlkpCommunicationType", "FamilyCommunication")
        End Get
        Set(value As EntityCollection(Of FamilyContact))
            ' Assigning Nothing is ignored. Otherwise the given collection is attached through
            ' InitializeRelatedCollection instead of replacing the existing items.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyContact)("CAREData.FK_tlnkFamilyCommunication_tlkpCommunicationType", "FamilyCommunication", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType1", "tlnkFamilyEmploymentCommunication")>
    Public Property FamilyEmploymentContacts() As EntityCollection(Of FamilyEmploymentContact)
        Get
            ' The relationship name ends in "1", and it must match the model's name exactly or the
            ' relationship manager cannot resolve it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEmploymentContact)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType1", "tlnkFamilyEmploymentCommunication")
        End Get
        Set(value As EntityCollection(Of FamilyEmploymentContact))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEmploymentContact)("CAREData.FK_tlnkFamilyEmploymentCommunication_tlkpCommunicationType1", "tlnkFamilyEmploymentCommunication", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilySchoolCommunication_tlkpCommunicationType", "FamilySchoolCommunication")>
    Public Property tlnkFamilySchoolCommunications() As EntityCollection(Of FamilySchoolContact)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySchoolContact)("CAREData.FK_tlnkFamilySchoolCommunication_tlkpCommunicationType", "FamilySchoolCommunication")
        End Get
        Set(value As EntityCollection(Of FamilySchoolContact))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySchoolContact)("CAREData.FK_tlnkFamilySchoolCommunication_tlkpCommunicationType", "FamilySchoolCommunication", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkproviderCommunication_tlkpCommunicationType", "tlnkproviderCommunication")>
    Public Property tlnkproviderCommunications() As EntityCollection(Of ProviderContact)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderContact)("CAREData.FK_tlnkproviderCommunication_tlkpCommunicationType", "tlnkproviderCommunication")
        End Get
        Set(value As EntityCollection(Of ProviderContact))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderContact)("CAREData.FK_tlnkproviderCommunication_tlkpCommunicationType", "tlnkproviderCommunication", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildEmergencyContact_tlkpCommunicationType", "tlnkChildEmergencyContact")>
    Public Property tlnkChildEmergencyContacts() As EntityCollection(Of ChildEmergencyContact)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlkpCommunicationType", "tlnkChildEmergencyContact")
        End Get
        Set(value As EntityCollection(Of ChildEmergencyContact))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlkpCommunicationType", "tlnkChildEmergencyContact", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyServiceNeedContacts_tlkpCommunicationType", "tlnkFamilyServiceNeedContact")>
    Public Property tlnkFamilyServiceNeedContacts() As EntityCollection(Of FamilyServiceNeedContact)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyServiceNeedContact)("CAREData.FK_tlnkFamilyServiceNeedContacts_tlkpCommunicationType", "tlnkFamilyServiceNeedContact")
        End Get
        Set(value As EntityCollection(Of FamilyServiceNeedContact))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyServiceNeedContact)("CAREData.FK_tlnkFamilyServiceNeedContacts_tlkpCommunicationType", "tlnkFamilyServiceNeedContact", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Has no Edm or DataMember attribute, so it is neither mapped to a column nor written by the
    ''' data-contract serializer, and it is recomputed on every read.
    ''' </summary>
    Public ReadOnly Property CodeID As String
        Get
            ' Concatenates with VB's & operator, which converts the byte key to text. A Code of
            ' "EM" with ID 3 yields "EM-3", and a Code of Nothing yields "-3".
            Return Code & "-" & ID
        End Get
    End Property
End Class
