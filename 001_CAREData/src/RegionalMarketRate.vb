''' <summary>
''' Holds one row of a regional market rate: a decimal Rate with a Short key. Each row ties to a
''' description, a provider type, an age bracket, a care time and a rate type. Each of these is
''' stored twice, as a scalar foreign-key ID and as a navigation property that the Entity Framework
''' RelationshipManager resolves. The scalar setters wrap each store in ReportPropertyChanging and
''' ReportPropertyChanged, so the ObjectContext change tracker and any PropertyChanged listeners see
''' the edit. DataContract with IsReference lets a shared or cyclic object graph serialize each
''' object once instead of duplicating or looping.
''' </summary>
<Global.System.Serializable()>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="RegionalMarketRate")>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class RegionalMarketRate
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new RegionalMarketRate object.
    '''</summary>
    Public Shared Function CreateRegionalMarketRate(id As Short, rMRDescriptionID As Integer, effectiveDate As Date, providerTypeID As Integer, ageBracketID As Byte, careTimeID As Integer, rateTypeID As Integer, rate As Decimal) As RegionalMarketRate
        ' Builds a detached entity and fills every non-nullable scalar through the public setters,
        ' so each assignment raises the same notifications as a later edit. The navigation
        ' properties stay empty until they are set or loaded.
        Dim newRegionalMarketRate As New RegionalMarketRate()
        ' The Short parameter limits ids to -32768..32767. Passing 0 leaves the ID setter's guard
        ' false, because a new instance already holds 0, so no change is reported.
        newRegionalMarketRate.ID = id
        newRegionalMarketRate.RMRDescriptionID = rMRDescriptionID
        newRegionalMarketRate.EffectiveDate = effectiveDate
        newRegionalMarketRate.ProviderTypeID = providerTypeID
        newRegionalMarketRate.AgeBracketID = ageBracketID
        newRegionalMarketRate.CareTimeID = careTimeID
        newRegionalMarketRate.RateTypeID = rateTypeID
        newRegionalMarketRate.Rate = rate
        Return newRegionalMarketRate
    End Function

#Region "Primitive Properties"

    ''' <summary>
    ''' Entity key property. Only this setter compares before it reports. Assigning the current
    ''' value again reports nothing. A new value goes through ReportPropertyChanging, where the
    ''' change tracker rejects key edits on an entity attached in a state other than Added.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Short
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                ' For a non-nullable value type, SetValidValue returns the value unchanged; the
                ' call only keeps every scalar setter on one pattern.
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Short
    ''' <summary>
    ''' Scalar foreign key for the RMRDescription association. Unlike ID, this setter and the ones
    ''' after it report a change on every assignment, even when the value is the same.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RMRDescriptionID() As Integer
        Get
            Return Me._RMRDescriptionID
        End Get
        Set
            ' Changing must come before the store and Changed after it, so the tracker can capture
            ' the original value before it is overwritten.
            Me.ReportPropertyChanging("RMRDescriptionID")
            Me._RMRDescriptionID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RMRDescriptionID")
        End Set
    End Property
    Private _RMRDescriptionID As Integer
    ''' <summary>
    ''' EffectiveDate is non-nullable, so an instance not built by the factory holds Date's default
    ''' value rather than Nothing.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property EffectiveDate() As Date
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date
    ''' <summary>
    ''' Scalar key for the ProviderType association below; it is not read by the ProviderType
    ''' property.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ProviderTypeID() As Integer
        Get
            Return Me._ProviderTypeID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderTypeID")
            Me._ProviderTypeID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderTypeID")
        End Set
    End Property
    Private _ProviderTypeID As Integer
    ''' <summary>
    ''' The Byte type limits age bracket ids to 0..255. Widening it also means changing the factory
    ''' parameter and the AgeBracket key type it matches.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AgeBracketID() As Byte
        Get
            Return Me._AgeBracketID
        End Get
        Set
            Me.ReportPropertyChanging("AgeBracketID")
            Me._AgeBracketID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AgeBracketID")
        End Set
    End Property
    Private _AgeBracketID As Byte
    ''' <summary>
    ''' Scalar key for the CareTime association; it changes independently of the CareTime navigation
    ''' property.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CareTimeID() As Integer
        Get
            Return Me._CareTimeID
        End Get
        Set
            Me.ReportPropertyChanging("CareTimeID")
            Me._CareTimeID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Integer
    ''' <summary>
    ''' Scalar key for the RateType association below.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RateTypeID() As Integer
        Get
            Return Me._RateTypeID
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeID")
            Me._RateTypeID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Integer
    ''' <summary>
    ''' Decimal keeps the rate exact, and SetValidValue does no rounding here.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Rate() As Decimal
        Get
            Return Me._Rate
        End Get
        Set
            Me.ReportPropertyChanging("Rate")
            Me._Rate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Rate")
        End Set
    End Property
    Private _Rate As Decimal

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Reads and writes the AgeBracket end of FK_tlkpRegionalMarketRate_tlkpAgeBracket. The string
    ''' must match the model's association and role names exactly, or the RelationshipManager call
    ''' fails at run time. XmlIgnore and SoapIgnore stop XML and SOAP serialization from following
    ''' this link, while DataContract serialization still includes it.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRegionalMarketRate_tlkpAgeBracket", "AgeBracket")>
    Public Property AgeBracket() As AgeBracket
        Get
            ' Returns Nothing until the related AgeBracket has been loaded, for example by Include
            ' in the query or by Load on AgeBracketReference. It does not consult AgeBracketID.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AgeBracket)("CAREData.FK_tlkpRegionalMarketRate_tlkpAgeBracket", "AgeBracket").Value
        End Get
        Set
            ' Assigning Nothing clears the link; assigning an entity replaces whatever the
            ' reference held.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AgeBracket)("CAREData.FK_tlkpRegionalMarketRate_tlkpAgeBracket", "AgeBracket").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself, for Load, IsLoaded and EntityKey. Browsable(False) hides
    ''' it from designers and property grids.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.ComponentModel.Browsable(False)>
    Public Property AgeBracketReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of AgeBracket)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AgeBracket)("CAREData.FK_tlkpRegionalMarketRate_tlkpAgeBracket", "AgeBracket")
        End Get
        Set
            ' A Nothing value is ignored, so a serializer that assigns Nothing cannot wipe the
            ' existing reference. A non-null reference is bound to this entity's
            ' RelationshipManager through InitializeRelatedReference, which is how a deserialized
            ' reference is reattached.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AgeBracket)("CAREData.FK_tlkpRegionalMarketRate_tlkpAgeBracket", "AgeBracket", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as AgeBracket for the CareTime association; the getter and the
    ''' CareTimeReference below share one EntityReference.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRegionalMarketRate_tlkpCareTime", "CareTime")>
    Public Property CareTime() As CareTime
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tlkpRegionalMarketRate_tlkpCareTime", "CareTime").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tlkpRegionalMarketRate_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.ComponentModel.Browsable(False)>
    Public Property CareTimeReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of CareTime)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tlkpRegionalMarketRate_tlkpCareTime", "CareTime")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tlkpRegionalMarketRate_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern for the ProviderType association; ProviderTypeID is the matching scalar.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRegionalMarketRate_tlkpProviderType", "ProviderType")>
    Public Property ProviderType() As ProviderType
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderType)("CAREData.FK_tlkpRegionalMarketRate_tlkpProviderType", "ProviderType").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderType)("CAREData.FK_tlkpRegionalMarketRate_tlkpProviderType", "ProviderType").Value = value
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.ComponentModel.Browsable(False)>
    Public Property ProviderTypeReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ProviderType)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderType)("CAREData.FK_tlkpRegionalMarketRate_tlkpProviderType", "ProviderType")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderType)("CAREData.FK_tlkpRegionalMarketRate_tlkpProviderType", "ProviderType", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern for the RateType association; the association string must stay identical in all
    ''' four calls that use it.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRegionalMarketRate_tlkpRateType", "RateType")>
    Public Property RateType() As RateType
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tlkpRegionalMarketRate_tlkpRateType", "RateType").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tlkpRegionalMarketRate_tlkpRateType", "RateType").Value = value
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.ComponentModel.Browsable(False)>
    Public Property RateTypeReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of RateType)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tlkpRegionalMarketRate_tlkpRateType", "RateType")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tlkpRegionalMarketRate_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern for the RMRDescription association.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRegionalMarketRate_tlkpRMRDescription", "RMRDescription")>
    Public Property RMRDescription() As RMRDescription
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RMRDescription)("CAREData.FK_tlkpRegionalMarketRate_tlkpRMRDescription", "RMRDescription").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RMRDescription)("CAREData.FK_tlkpRegionalMarketRate_tlkpRMRDescription", "RMRDescription").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the same EntityReference that RMRDescription reads through, so calling Load on it
    ''' fills RMRDescription.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.ComponentModel.Browsable(False)>
    Public Property RMRDescriptionReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of RMRDescription)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RMRDescription)("CAREData.FK_tlkpRegionalMarketRate_tlkpRMRDescription", "RMRDescription")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RMRDescription)("CAREData.FK_tlkpRegionalMarketRate_tlkpRMRDescription", "RMRDescription", value)
            End If
        End Set
    End Property

#End Region

End Class
