''' <summary>
''' Description that groups regional market rates, multipliers and the providers that use it, each
''' through its own association.
''' </summary>
<Global.System.Serializable()>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="RMRDescription")>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class RMRDescription
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new RMRDescription object.
    '''</summary>
    Public Shared Function CreateRMRDescription(id As Integer, name As String) As RMRDescription
        ' The factory sets only the two non-nullable scalars; the three relationship collections
        ' start empty. Because it assigns through the property setters, an id of 0 equals the
        ' field's default and reports no change, while an id of 5 raises both ID notifications.
        Dim newRMRDescription As New RMRDescription()
        newRMRDescription.ID = id
        newRMRDescription.Name = name
        Return newRMRDescription
    End Function

#Region "Primitive Properties"

    ''' <summary>
    ''' Integer key, the same type as RegionalMarketRate.RMRDescriptionID.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' The equality guard turns assigning the current key value into a no-op with no change
            ' notifications. Name has no such guard.
            If (Me._ID <> value) Then
                ' ReportPropertyChanging must come before the assignment and ReportPropertyChanged
                ' after it. The change tracker uses this pair to capture the original value and
                ' then mark the property modified.
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The backing field holds 0 until assigned, so a new instance reports ID 0 before any key is
    ''' set.
    ''' </summary>
    Private _ID As Integer
    ''' <summary>
    ''' Unlike ID, this setter compares nothing, so assigning the same string again still reports
    ''' Name as changed.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            ' The changing notice is raised before validation. If SetValidValue throws, the
            ' changed notice is never raised and _Name keeps its previous value.
            Me.ReportPropertyChanging("Name")
            ' False makes Name required. SetValidValue throws a ConstraintException for Nothing.
            Me._Name = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    ''' <summary>
    ''' The field stays Nothing on an instance made with New rather than with CreateRMRDescription,
    ''' until Name is assigned.
    ''' </summary>
    Private _Name As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this collection out of XML and SOAP serialization, while
    ''' DataMember still includes it in data contract serialization. The class's IsReference setting
    ''' lets entities that appear more than once keep a single identity there.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpRMRDescription", "Provider")>
    Public Property Providers() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Provider)
        Get
            ' The attribute gives the namespace and relationship name separately, but
            ' RelationshipManager needs the qualified form "CAREData.FK_...". The "Provider"
            ' argument selects which end of the association is returned.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpRMRDescription", "Provider")
        End Get
        Set
            ' Nothing is ignored, keeping the existing collection. InitializeRelatedCollection
            ' binds a deserialized collection to this entity.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpRMRDescription", "Provider", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The role here is tlkpRegionalMarketRate, while RegionalMarketRate names this end
    ''' RMRDescription. Both strings must match the model's association ends exactly.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRegionalMarketRate_tlkpRMRDescription", "tlkpRegionalMarketRate")>
    Public Property tlkpRegionalMarketRates() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of RegionalMarketRate)
        Get
            ' Same lookup as Providers, with a different association and role, so each collection
            ' is tracked through its own relationship.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RegionalMarketRate)("CAREData.FK_tlkpRegionalMarketRate_tlkpRMRDescription", "tlkpRegionalMarketRate")
        End Get
        Set
            ' As in Providers, assigning Nothing leaves the current collection in place instead of
            ' clearing it.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RegionalMarketRate)("CAREData.FK_tlkpRegionalMarketRate_tlkpRMRDescription", "tlkpRegionalMarketRate", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The getter returns a collection object even when it is empty or not yet loaded. Use Load on
    ''' it for explicit loading.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRMRMultiplier_tlkpRMRDescription", "tlkpRMRMultiplier")>
    Public Property tlkpRMRMultipliers() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of RMRMultiplier)
        Get
            ' Changes to the returned collection go through the RelationshipManager, so adding a
            ' multiplier here also ties that multiplier to this description.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RMRMultiplier)("CAREData.FK_tlkpRMRMultiplier_tlkpRMRDescription", "tlkpRMRMultiplier")
        End Get
        Set
            If (Not value Is Nothing) Then
                ' This setter is mainly used when deserialization hands in a collection. Each of
                ' the three collections is bound under its own association and role strings.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RMRMultiplier)("CAREData.FK_tlkpRMRMultiplier_tlkpRMRDescription", "tlkpRMRMultiplier", value)
            End If
        End Set
    End Property

#End Region

End Class
