' Maps a named notice type onto an Entity Framework EntityObject with an Int32 key and a required
' Name. It exposes three associations as EntityCollection properties that the relationship manager
' creates on first read, so they need no setup. Setters report each change to the tracker and
' validate through SetValidValue, and CreateFamilyNOAType fills both scalars.
Option Explicit On
Option Strict On

Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOAType"),
    Serializable(),
    DataContract(IsReference:=True)>
Public Class FamilyNOAType
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new FamilyNOAType object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="name">Initial value of Name.</param>
    Public Shared Function CreateFamilyNOAType(id As System.Int32, name As String) As FamilyNOAType
        Dim familyNOAType As New FamilyNOAType()
        familyNOAType.ID = id
        ' Name is validated with isNullable False, so passing Nothing makes SetValidValue throw
        ' ConstraintException and the factory cannot return a type without a name.
        familyNOAType.Name = name
        Return familyNOAType
    End Function

    #End Region

    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ID() As Int32
        Get
            Return Me._ID
        End Get
        Set
            ' As in FamilyNOATemplate, only the key setter skips the change notifications when the
            ' value is unchanged.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    #End Region

    #Region "Navigation Properties"

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpNOAFormat_tlkpNOAType", "tlkpNOAFormat")>
    Public Property FamilyNOAFormats() As EntityCollection(Of FamilyNOAFormatItem)
        Get
            ' Each read asks the relationship manager for the collection by relationship and role
            ' name. These strings must stay identical to the ones in the attribute above and in
            ' the model.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOAFormatItem)("CAREData.FK_tlkpNOAFormat_tlkpNOAType", "tlkpNOAFormat")
        End Get
        Set(ByVal value As EntityCollection(Of FamilyNOAFormatItem))
            ' Nothing is ignored. A non-Nothing collection is attached through
            ' InitializeRelatedCollection, not stored in a field.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOAFormatItem)("CAREData.FK_tlkpNOAFormat_tlkpNOAType", "tlkpNOAFormat", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpNOATemplate_tlkpNOAType", "tlkpNOATemplate")>
    Public Property FamilyNOATemplates() As EntityCollection(Of FamilyNOATemplate)
        Get
            ' This is the same association that FamilyNOATemplate.FamilyNOATypeReference reaches,
            ' seen from this end, where the role is "tlkpNOATemplate".
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOATemplate)("CAREData.FK_tlkpNOATemplate_tlkpNOAType", "tlkpNOATemplate")
        End Get
        Set(ByVal value As EntityCollection(Of FamilyNOATemplate))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOATemplate)("CAREData.FK_tlkpNOATemplate_tlkpNOAType", "tlkpNOATemplate", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_tlkpNOAType", "FamilyNOA")>
    Public Property FamilyNOAs() As EntityCollection(Of FamilyNOA)
        Get
            ' This follows the same pattern on FK_tlnkFamilyNOA_tlkpNOAType with role "FamilyNOA".
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_tlkpNOAType", "FamilyNOA")
        End Get
        Set(ByVal value As EntityCollection(Of FamilyNOA))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_tlkpNOAType", "FamilyNOA", value)
            End If
        End Set
    End Property

    #End Region

End Class
