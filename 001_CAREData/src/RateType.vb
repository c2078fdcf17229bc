' Defines an Entity Framework ObjectContext entity for the rate-type lookup. It holds three
' validated scalar columns keyed by an integer ID, plus navigation collections for every table
' whose foreign-key relationship names this rate type. Each scalar setter wraps its write in
' ReportPropertyChanging and ReportPropertyChanged so the context's state manager records the
' edit. The collection properties keep no fields. They hand off to the RelationshipManager, so the
' related rows belong to the context's relationship graph. The type can be serialized in binary,
' XML and DataContract form, and XML and SOAP output skip the collections.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable allows binary serialization. IsReference on the data contract keeps object
''' identity, so an entity reached twice through the graph is written once and referenced after
''' that. Navigation graphs that loop back need this to avoid endless recursion.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="RateType")>
<DataContractAttribute(IsReference:=True)>
Public Class RateType
    Inherits EntityObject

    ''' <summary>
    ''' These backing fields hold only the scalar column values. Related collections live in the
    ''' RelationshipManager and have no field in this class.
    ''' </summary>
    Private _ID As Integer
    Private _Name As String
    Private _NameSpanish As String
    Private _Code As String

    ''' <summary>
    ''' Builds an entity with the two non-nullable columns set through their property setters, so
    ''' change reporting runs and a Nothing name throws here. NameSpanish and Code stay Nothing.
    ''' Example: CreateRateType(0, n) leaves _ID at its default 0, so the ID guard sees no change
    ''' and reports nothing for the key.
    ''' </summary>
    Public Shared Function CreateRateType(id As Integer, name As String) As RateType
        Return New RateType() With {.ID = id, .Name = name}
    End Function

    ''' <summary>
    ''' EntityKeyProperty marks ID as the entity key, so this value identifies the row in the
    ''' context's identity map. IsNullable False matches an Integer that can never be Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Only a real change is reported, so assigning the same key again does nothing and
            ' sends no spurious notification to the tracker. For an entity attached to a context,
            ' the tracker refuses a key change during the Changing call.
            If _ID <> value Then
                ' Changing must come before the write and Changed after it. The tracker captures
                ' the original value between the two, so reordering or dropping either call loses
                ' the modified state.
                ReportPropertyChanging("ID")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged.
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
            ' Unlike ID, Name has no equality guard, so assigning the same text again still
            ' reports a change and marks the property modified.
            ReportPropertyChanging("Name")
            ' The False argument declares the column non-nullable. A Nothing value makes
            ' SetValidValue throw a ConstraintException before _Name is assigned, so the old name
            ' stays in place.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NameSpanish() As String
        Get
            Return _NameSpanish
        End Get
        Set(value As String)
            ReportPropertyChanging("NameSpanish")
            ' True permits Nothing, so clearing the Spanish name is accepted and stored as a null
            ' column value. Like Name, this setter reports a change even when the value is
            ' unchanged.
            _NameSpanish = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NameSpanish")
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
            ' Code follows the same nullable rule as NameSpanish. No format, length or uniqueness
            ' check happens here, so any string or Nothing is accepted.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this collection out of XML and SOAP output, while DataMember
    ''' includes it in DataContract serialization. The relationship and role names in the attribute
    ''' must match the strings used in the getter and setter for the model mapping to resolve.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tlkpRateType", "ProviderPaymentEntry")>
    Public Property ProviderPaymentEntries() As EntityCollection(Of ProviderPaymentEntry)
        Get
            ' Nothing is stored on the entity. The RelationshipManager creates the collection on
            ' first request and returns the same one after that, looked up by the
            ' namespace-qualified relationship name and the target role name. Adding or removing
            ' items through it also updates the other end of the association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tlkpRateType", "ProviderPaymentEntry")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentEntry))
            ' Nothing is ignored, so a null member during deserialization leaves the manager's own
            ' collection in place. A non-null value goes to InitializeRelatedCollection, which
            ' binds a collection that has no owner yet to this entity under the same relationship
            ' and role.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tlkpRateType", "ProviderPaymentEntry", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tlkpRateType", "tblScheduleDetail")>
    Public Property ScheduleDetails() As EntityCollection(Of ScheduleDetail)
        Get
            ' The role name here is tblScheduleDetail rather than the class name ScheduleDetail.
            ' It must be identical in the attribute, the getter and the setter, and a mismatch
            ' only shows up at run time when the relationship lookup fails.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tlkpRateType", "tblScheduleDetail")
        End Get
        Set(value As EntityCollection(Of ScheduleDetail))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tlkpRateType", "tblScheduleDetail", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeResult_tlkpRateType", "tblFamilyFeeResult")>
    Public Property FamilyFeeEntries() As EntityCollection(Of FamilyFeeEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tlkpRateType", "tblFamilyFeeResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tlkpRateType", "tblFamilyFeeResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tlkpRateType", "tblProviderPaymentQueue")>
    Public Property ProviderPaymentQueues() As EntityCollection(Of ProviderPaymentQueueItem)
        Get
            ' Each navigation property in this class repeats the same get and initialize pattern,
            ' varying only the relationship name, role name and element type. Changing one
            ' relationship therefore means editing the attribute, getter and setter strings
            ' together.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tlkpRateType", "tblProviderPaymentQueue")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentQueueItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tlkpRateType", "tblProviderPaymentQueue", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tlkpRateType", "tmpScheduleDetail")>
    Public Property ScheduleDetailsTemp() As EntityCollection(Of ScheduleDetailTemp)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tlkpRateType", "tmpScheduleDetail")
        End Get
        Set(value As EntityCollection(Of ScheduleDetailTemp))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tlkpRateType", "tmpScheduleDetail", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpRateType", "tblARLedger")>
    Public Property FamilyFeeHistoryItems() As EntityCollection(Of FamilyFeeHistoryItem)
        Get
            ' The relationship FK_tblARLedger_tlkpRateType with role tblARLedger backs the
            ' FamilyFeeHistoryItem collection. The property name is free to differ from the table
            ' and role names, because only the mapping strings take part in the lookup.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpRateType", "tblARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpRateType", "tblARLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tlkpRateType", "tblAPLedger")>
    Public Property tblAPLedgers() As EntityCollection(Of ProviderPaymentHistoryItem)
        Get
            ' The element type ProviderPaymentHistoryItem and the role tblAPLedger have different
            ' names. The generic argument must match the entity type that the model maps to that
            ' role, or the lookup fails at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tlkpRateType", "tblAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tlkpRateType", "tblAPLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tlkpRateType", "tblFamilyFeeQueue")>
    Public Property tblFamilyFeeQueues() As EntityCollection(Of FamilyFeeQueueItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tlkpRateType", "tblFamilyFeeQueue")
        End Get
        Set(value As EntityCollection(Of FamilyFeeQueueItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tlkpRateType", "tblFamilyFeeQueue", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblOtherRateType_tlkpRateType", "ScheduleOtherRateType")>
    Public Property tblOtherRateTypes() As EntityCollection(Of ScheduleOtherRate)
        Get
            ' The role name ScheduleOtherRateType differs from both the table part of the
            ' relationship name and the element type ScheduleOtherRate. The lookup uses only the
            ' role string.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleOtherRate)("CAREData.FK_tblOtherRateType_tlkpRateType", "ScheduleOtherRateType")
        End Get
        Set(value As EntityCollection(Of ScheduleOtherRate))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleOtherRate)("CAREData.FK_tblOtherRateType_tlkpRateType", "ScheduleOtherRateType", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblRateBookDetailRate_tlkpRateType", "tblRateBookDetailRate")>
    Public Property tblRateBookDetailRates() As EntityCollection(Of RateBookDetailRate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RateBookDetailRate)("CAREData.FK_tblRateBookDetailRate_tlkpRateType", "tblRateBookDetailRate")
        End Get
        Set(value As EntityCollection(Of RateBookDetailRate))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RateBookDetailRate)("CAREData.FK_tblRateBookDetailRate_tlkpRateType", "tblRateBookDetailRate", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRegionalMarketRate_tlkpRateType", "tlkpRegionalMarketRate")>
    Public Property tlkpRegionalMarketRates() As EntityCollection(Of RegionalMarketRate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RegionalMarketRate)("CAREData.FK_tlkpRegionalMarketRate_tlkpRateType", "tlkpRegionalMarketRate")
        End Get
        Set(value As EntityCollection(Of RegionalMarketRate))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RegionalMarketRate)("CAREData.FK_tlkpRegionalMarketRate_tlkpRateType", "tlkpRegionalMarketRate", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistoryDetail_tlkpRateType", "tblAttendanceHistoryDetail")>
    Public Property tblAttendanceHistoryDetails() As EntityCollection(Of AttendanceHistoryDetailItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceHistoryDetailItem)("CAREData.FK_tblAttendanceHistoryDetail_tlkpRateType", "tblAttendanceHistoryDetail")
        End Get
        Set(value As EntityCollection(Of AttendanceHistoryDetailItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceHistoryDetailItem)("CAREData.FK_tblAttendanceHistoryDetail_tlkpRateType", "tblAttendanceHistoryDetail", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Actual", "tblFamilyFeeAdjustmentResult")>
    Public Property tblFamilyFeeAdjustmentResults() As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            ' This property and tblFamilyFeeAdjustmentResults1 both hold FamilyFeeAdjustmentItem
            ' under the same role name, and only the relationship suffixes _Actual and _Billed
            ' tell them apart. Example: an item whose actual rate type is this one and whose
            ' billed rate type is another appears here only. An item that points to this rate type
            ' through both keys appears in both collections.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Actual", "tblFamilyFeeAdjustmentResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeAdjustmentItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Actual", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Billed", "tblFamilyFeeAdjustmentResult")>
    Public Property tblFamilyFeeAdjustmentResults1() As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            ' This is the _Billed counterpart of the previous property. Swapping the relationship
            ' strings between the two would silently exchange which adjustments each collection
            ' returns.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Billed", "tblFamilyFeeAdjustmentResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeAdjustmentItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpRateType_Billed", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tlkpRateType", "tarcAPLedger")>
    Public Property tarcAPLedgers() As EntityCollection(Of ProviderPaymentHistoryArchiveItem)
        Get
            ' Archived provider ledger rows use their own relationship.
            ' ProviderPaymentHistoryArchiveItem rows are reached only through this collection,
            ' apart from the ProviderPaymentHistoryItem rows in tblAPLedgers.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tlkpRateType", "tarcAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tlkpRateType", "tarcAPLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpRateType", "tarcARLedger")>
    Public Property tarcARLedgers() As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            ' Archived family ledger rows are likewise kept apart from FamilyFeeHistoryItems, each
            ' collection having its own relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpRateType", "tarcARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpRateType", "tarcARLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tlkpRateType", "tblFixedPaymentResult")>
    Public Property tblFixedPaymentResults() As EntityCollection(Of FixedPaymentResult)
        Get
            ' The getter is read on demand. Unless the related rows were loaded or attached by
            ' other code, the returned collection can be empty even when the database holds
            ' matching rows.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tlkpRateType", "tblFixedPaymentResult")
        End Get
        Set(value As EntityCollection(Of FixedPaymentResult))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tlkpRateType", "tblFixedPaymentResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentWaivedDelinquentFee_tlkpRateType", "tblProviderPaymentWaivedDelinquentFee")>
    Public Property tblProviderPaymentWaivedDelinquentFees() As EntityCollection(Of ProviderPaymentWaivedDelinquentFee)
        Get
            ' The relationship name here is long and is repeated verbatim three times, so a typo
            ' in any single copy breaks only that accessor. The other two accessors keep working.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentWaivedDelinquentFee)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpRateType", "tblProviderPaymentWaivedDelinquentFee")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentWaivedDelinquentFee))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentWaivedDelinquentFee)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpRateType", "tblProviderPaymentWaivedDelinquentFee", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tlkpRateType", "tblFamilyFeeProjectionResult")>
    Public Property tblFamilyFeeProjectionResults() As EntityCollection(Of FamilyFeeProjectionResult)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpRateType", "tblFamilyFeeProjectionResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeProjectionResult))
            ' As in every collection setter here, assigning Nothing leaves the current collection
            ' untouched. To empty the collection, clear its items instead, which also removes each
            ' item's relationship to this rate type in the context.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpRateType", "tblFamilyFeeProjectionResult", value)
            End If
        End Set
    End Property

End Class
