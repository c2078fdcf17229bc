' Represents a keyed, named category with an optional code as an Entity Framework ObjectContext
' entity. It is the one side of three associations: FamilyEmployment, Employer and
' FamilyServiceNeed rows. Each collection is fetched from the relationship manager by association
' and target role name, and setters only bind a supplied collection. Scalar setters report changes
' around each assignment, and the required Name rejects Nothing.
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The attributes are split across lines but are the same ones as the other entities: model
''' binding, reference-preserving data contract, and Serializable.
''' </summary>
<EdmEntityType(NamespaceName:="CAREData", Name:="IndustryType")>
<DataContract(IsReference:=True), Serializable>
Public Class IndustryType
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new IndustryType object.
    ''' </summary>
    Public Shared Function CreateIndustryType(id As Integer, name As String) As IndustryType
        ' The object initializer runs the ID setter and then the Name setter, so a Nothing name
        ' throws just as in the other factories.
        Dim industryType = New IndustryType() With {.ID = id, .Name = name}
        Return industryType
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            ' The Set block has no parameter list and uses VB's implicit value parameter, typed as
            ' Integer. The inequality check suppresses notifications when the key is unchanged.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set
            ReportPropertyChanging("Name")
            ' False marks Name as required, so assigning Nothing throws.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property Code As String
        Get
            Return _Code
        End Get
        Set
            ReportPropertyChanging("Code")
            ' True permits Nothing, and the factory leaves Code unset.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep XML and SOAP serializers from walking into the related rows.
    ''' DataMember keeps them for the data contract serializer, where IsReference handles
    ''' back-references.
    ''' </summary>
    <XmlIgnore>
    <SoapIgnore>
    <DataMember>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyEmployment_tlkpIndustryType", "tblFamilyEmployment")>
    Public Property FamilyEmployments As EntityCollection(Of FamilyEmployment)
        Get
            ' Returns the FamilyEmployment collection tied to this category. It is empty until
            ' rows are related or loaded.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEmployment)("CAREData.FK_tblFamilyEmployment_tlkpIndustryType", "tblFamilyEmployment")
        End Get
        Set(value As EntityCollection(Of FamilyEmployment))
            ' Ignores Nothing. Otherwise it attaches the given collection to this entity's
            ' relationship manager.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEmployment)("CAREData.FK_tblFamilyEmployment_tlkpIndustryType", "tblFamilyEmployment", value)
            End If
        End Set
    End Property

    <XmlIgnore>
    <SoapIgnore>
    <DataMember>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlkpEmployer_tlkpIndustryType", "tlkpEmployer")>
    Public Property Employers As EntityCollection(Of Employer)
        Get
            ' Same pattern for Employer rows under their own association.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Employer)("CAREData.FK_tlkpEmployer_tlkpIndustryType", "tlkpEmployer")
        End Get
        Set(value As EntityCollection(Of Employer))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Employer)("CAREData.FK_tlkpEmployer_tlkpIndustryType", "tlkpEmployer", value)
            End If
        End Set
    End Property

    <XmlIgnore>
    <SoapIgnore>
    <DataMember>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyServiceNeed_tlkpIndustryType", "FamilyServiceNeed")>
    Public Property tblFamilyServiceNeeds As EntityCollection(Of FamilyServiceNeed)
        Get
            ' The target role name here is FamilyServiceNeed, not a tbl-prefixed name. Both
            ' strings must equal the model's association and role names for the lookup to succeed.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeed_tlkpIndustryType", "FamilyServiceNeed")
        End Get
        Set(value As EntityCollection(Of FamilyServiceNeed))
            ' The role string must match the getter's so that the initialized collection is the
            ' one the getter later returns.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeed_tlkpIndustryType", "FamilyServiceNeed", value)
            End If
        End Set
    End Property


#End Region

End Class
