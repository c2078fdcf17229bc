' Defines an Entity Framework entity keyed by FamilyNOAID, holding four Boolean flags and an
' optional start and end date, and linked to one FamilyNOA through the CAREData model's
' foreign-key association. The shared factory sets the key and the Booleans, leaving both dates
' Nothing. Every setter reports the change around the field write so an attached ObjectContext can
' track original and current values, and the navigation pair reaches the parent through the
' relationship manager.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The model namespace and entity name here must match the CAREData model. IsReference keeps the
''' shared FamilyNOA link intact during data contract serialization.
''' </summary>
<Serializable()> _
<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_Default_ST112")> _
<DataContract(IsReference:=True)> _
Public Class FamilyNOA_DALLAFEN_Default_ST112
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyNOA_DALLAFEN_Default_ST112 object.
    ''' </summary>
    ''' <param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    ''' <param name="approved">Initial value of the Approved property.</param>
    ''' <param name="lessThan30Days">Initial value of the LessThan30Days property.</param>
    ''' <param name="trustlineApprovedProvider">Initial value of the TrustlineApprovedProvider property.</param>
    ''' <param name="children">Initial value of the Children property.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_Default_ST112(familyNOAID As Integer, approved As Boolean, lessThan30Days As Boolean, trustlineApprovedProvider As Boolean, children As Boolean) As FamilyNOA_DALLAFEN_Default_ST112
        ' Only the non-nullable members are parameters, so StartDate and EndDate begin as Nothing
        ' until assigned.
        Dim newEntity As New FamilyNOA_DALLAFEN_Default_ST112()
        ' A key of 0 equals the default field value, so the guarded setter reports nothing. Any
        ' other key, such as 7, reports the change from 0.
        newEntity.FamilyNOAID = familyNOAID
        newEntity.Approved = approved
        newEntity.LessThan30Days = lessThan30Days
        newEntity.TrustlineApprovedProvider = trustlineApprovedProvider
        newEntity.Children = children
        Return newEntity
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Key setter guarded by an inequality check, because an attached context will not accept a
    ''' changed key. Re-assigning the current key does nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            If _FamilyNOAID <> value Then
                ReportPropertyChanging("FamilyNOAID")
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property Approved() As Boolean
        Get
            Return _Approved
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Approved")
            _Approved = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Approved")
        End Set
    End Property
    Private _Approved As Boolean

    ''' <summary>
    ''' StartDate and EndDate are independent nullable dates. No code here checks that EndDate
    ''' follows StartDate, so an end of 1 March with a start of 5 March is stored as given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Stored as its own Boolean and not computed from StartDate or EndDate. It can disagree with
    ''' the span of the two dates unless callers keep them consistent.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property LessThan30Days() As Boolean
        Get
            Return _LessThan30Days
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("LessThan30Days")
            _LessThan30Days = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LessThan30Days")
        End Set
    End Property
    Private _LessThan30Days As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property TrustlineApprovedProvider() As Boolean
        Get
            Return _TrustlineApprovedProvider
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("TrustlineApprovedProvider")
            _TrustlineApprovedProvider = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TrustlineApprovedProvider")
        End Set
    End Property
    Private _TrustlineApprovedProvider As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property EndDate() As System.Nullable(Of Date)
        Get
            Return _EndDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ReportPropertyChanging("EndDate")
            _EndDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EndDate")
        End Set
    End Property
    Private _EndDate As System.Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property Children() As Boolean
        Get
            Return _Children
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Children")
            _Children = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Children")
        End Set
    End Property
    Private _Children As Boolean

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep XML and SOAP serializers from looping through the parent,
    ''' while data contract serialization still carries the link.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST112_tlnkFamilyNOA", "FamilyNOA")> _
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            ' Value is Nothing when the parent is not attached or loaded. The association and role
            ' strings must match the model, or the lookup fails.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST112_tlnkFamilyNOA", "FamilyNOA").Value
        End Get
        Set(ByVal value As FamilyNOA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST112_tlnkFamilyNOA", "FamilyNOA").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)> _
    <DataMember()> _
    Public Property tlnkFamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST112_tlnkFamilyNOA", "FamilyNOA")
        End Get
        Set(ByVal value As EntityReference(Of FamilyNOA))
            ' A Nothing reference is skipped so the current one stays in place. Otherwise the
            ' supplied reference, for example one restored by deserialization, is attached to this
            ' entity's relationship.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST112_tlnkFamilyNOA", "FamilyNOA", value)
            End If
        End Set
    End Property

#End Region

End Class
