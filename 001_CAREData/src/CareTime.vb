' Maps one lookup row of the CAREData model onto an Entity Framework EntityObject. The row has a
' key ID, a required Name, an optional Code and optional start and stop hours. Every scalar setter
' follows the same order: it reports the coming change, passes the value through
' StructuralObject.SetValidValue, writes the private backing field, then reports the finished
' change, so the change tracker sees both the old and the new value. None of the collection
' properties keeps a field. Each one asks the inherited RelationshipManager for the set of
' dependent rows, keyed by a relationship name and a role name that must match the model metadata.
' CreateCareTime is the factory that fills the two non-nullable columns before the entity is used.
Option Explicit On
Option Strict On
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CareTime"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class CareTime
    Inherits EntityObject
    ''' <summary>
    ''' Create a new CareTime object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateCareTime(id As Integer, name As String) As CareTime
        ' Only ID and Name are set here, so Code, HoursStart and HoursStop stay Nothing, which
        ' their IsNullable=True mappings allow. The values go through the property setters rather
        ' than the fields, so the same validation and change reporting apply as for any later
        ' assignment.
        Dim careTime As New CareTime()
        ' Because the ID setter skips equal values, an id of 0 matches the field's default and
        ' leaves the object without any change notification for ID. Any other id, for example 7,
        ' runs the full report-and-write sequence.
        careTime.ID = id
        ' A Nothing name fails here at creation time, since the Name setter validates with
        ' nullability turned off.
        careTime.Name = name
        Return careTime
    End Function
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            ' Reads the backing field directly, so reading the key never touches change tracking.
            Return _ID
        End Get
        Set
            ' The guard stops assignments of an unchanged key from reaching the tracking calls.
            ' Entity Framework does not allow a key property of an attached entity to be reported
            ' as changing, so without this guard even a same-value assignment during
            ' materialization or re-serialization could raise that error.
            If (_ID <> Value) Then
                ' ReportPropertyChanging must run before the field is overwritten, so the tracker
                ' can still read the original value. Swapping it with the assignment would record
                ' the new value as the original.
                ReportPropertyChanging("ID")
                ' For a non-nullable Integer, SetValidValue has nothing to reject and returns the
                ' value unchanged. The call keeps every scalar setter on the same pattern.
                _ID = StructuralObject.SetValidValue(Value)
                ' Raised only after the field holds the new value, so listeners that read ID
                ' inside the notification see the updated key.
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the entity key. It is written only through the ID setter in this class.
    ''' </summary>
    Private _ID As Integer
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property Name As String
        Get
            ' Returns the stored string as is, including the Nothing it holds before any
            ' assignment.
            Return _Name
        End Get
        Set
            ' Name has no equality guard, unlike ID. Assigning the same string again still raises
            ' both notifications and can mark the entity as modified.
            ReportPropertyChanging("Name")
            ' The False argument declares the column non-nullable, so SetValidValue throws a
            ' ConstraintException for Nothing. Because the exception comes after
            ' ReportPropertyChanging, the changing notification has already gone out while _Name
            ' keeps its old value.
            _Name = StructuralObject.SetValidValue(Value, False)
            ' Reached only when validation passed and the field was written.
            ReportPropertyChanged("Name")
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the required name. Until a value is assigned, it is Nothing even though
    ''' the column is non-nullable.
    ''' </summary>
    Private _Name As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Code As String
        Get
            ' May return Nothing, because the column is nullable.
            Return _Code
        End Get
        Set
            ' Like Name, there is no equality check, so every assignment is reported.
            ReportPropertyChanging("Code")
            ' True marks the column nullable, so Nothing passes validation and clears the code
            ' instead of throwing.
            _Code = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the optional code.
    ''' </summary>
    Private _Code As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property HoursStart As Nullable(Of Decimal)
        Get
            ' Returns an empty Nullable when no start value has been set.
            Return _HoursStart
        End Get
        Set
            ' Each assignment is reported, even when the new value equals the old one.
            ReportPropertyChanging("HoursStart")
            ' The Nullable(Of Decimal) overload accepts an empty value, so clearing the start
            ' hours is valid.
            _HoursStart = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursStart")
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the optional start value. It is kept separately from the stop value, and
    ''' neither setter reads the other.
    ''' </summary>
    Private _HoursStart As Nullable(Of Decimal)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property HoursStop As Nullable(Of Decimal)
        Get
            ' Returns an empty Nullable when no stop value has been set.
            Return _HoursStop
        End Get
        Set
            ReportPropertyChanging("HoursStop")
            ' Validated the same way as HoursStart: empty values are accepted and stored.
            _HoursStop = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursStop")
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the optional stop value.
    ''' </summary>
    Private _HoursStop As Nullable(Of Decimal)

    '''<summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tlkpCareTime", "ProviderPaymentEntry")> _
    Public Property ProviderPaymentEntries As EntityCollection(Of ProviderPaymentEntry)
        Get
            ' The collection lives in the RelationshipManager, not in this class. The getter looks
            ' it up each time by the namespace-qualified relationship name and the target role
            ' name. Both strings must match the model's association and end names exactly, or the
            ' lookup fails at run time.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tlkpCareTime", "ProviderPaymentEntry")
        End Get
        Set
            ' A Nothing assignment is ignored and the current collection stays in place. Only a
            ' real collection is handed to InitializeRelatedCollection, which registers it as this
            ' entity's end of the relationship.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tlkpCareTime", "ProviderPaymentEntry", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeResult_tlkpCareTime", "tblFamilyFeeResult")> _
    Public Property FamilyFeeEntries As EntityCollection(Of FamilyFeeEntry)
        Get
            ' The role name here is the table-style "tblFamilyFeeResult", not the FamilyFeeEntry
            ' type name. The role string has to stay as the model declares it, whatever the
            ' property or class is called.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tlkpCareTime", "tblFamilyFeeResult")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tlkpCareTime", "tblFamilyFeeResult", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tlkpCareTime", "tblProviderPaymentQueue")> _
    Public Property ProviderPaymentQueues As EntityCollection(Of ProviderPaymentQueueItem)
        Get
            ' Same lookup pattern as the other collections. The role name
            ' "tblProviderPaymentQueue" belongs to this association, while the element type is
            ' ProviderPaymentQueueItem.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tlkpCareTime", "tblProviderPaymentQueue")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tlkpCareTime", "tblProviderPaymentQueue", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendance_tlkpCareTime", "tblAttendance")> _
    Public Property AttendanceEntries As EntityCollection(Of AttendanceEntry)
        Get
            ' Dependent attendance rows whose foreign key points at this record. They are resolved
            ' only through the FK_tblAttendance_tlkpCareTime association.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceEntry)("CAREData.FK_tblAttendance_tlkpCareTime", "tblAttendance")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceEntry)("CAREData.FK_tblAttendance_tlkpCareTime", "tblAttendance", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpCareTime", "tblARLedger")> _
    Public Property FamilyFeeHistoryItems As EntityCollection(Of FamilyFeeHistoryItem)
        Get
            ' Uses the FK_tblARLedger association. Rows reached through the archive association
            ' further down belong to a different type and are not included here.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpCareTime", "tblARLedger")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpCareTime", "tblARLedger", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tlkpCareTime", "tblAPLedger")> _
    Public Property tblAPLedgers As EntityCollection(Of ProviderPaymentHistoryItem)
        Get
            ' Live provider payment history rows. Their archived counterparts are reached
            ' separately through tarcAPLedgers.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tlkpCareTime", "tblAPLedger")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tlkpCareTime", "tblAPLedger", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tlkpCareTime", "tblFamilyFeeQueue")> _
    Public Property tblFamilyFeeQueues As EntityCollection(Of FamilyFeeQueueItem)
        Get
            ' Queue items for family fees, resolved by the "tblFamilyFeeQueue" role of their own
            ' association.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tlkpCareTime", "tblFamilyFeeQueue")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tlkpCareTime", "tblFamilyFeeQueue", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblOtherRateType_tlkpCareTime", "ScheduleOtherRateType")> _
    Public Property tblOtherRateTypes As EntityCollection(Of ScheduleOtherRate)
        Get
            ' The role name "ScheduleOtherRateType" differs from the element type
            ' ScheduleOtherRate, and the lookup depends on the role string, not the type name.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleOtherRate)("CAREData.FK_tblOtherRateType_tlkpCareTime", "ScheduleOtherRateType")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleOtherRate)("CAREData.FK_tblOtherRateType_tlkpCareTime", "ScheduleOtherRateType", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRegionalMarketRate_tlkpCareTime", "tlkpRegionalMarketRate")> _
    Public Property tlkpRegionalMarketRates As EntityCollection(Of RegionalMarketRate)
        Get
            ' Regional market rate rows linked to this record through their foreign key to it.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RegionalMarketRate)("CAREData.FK_tlkpRegionalMarketRate_tlkpCareTime", "tlkpRegionalMarketRate")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RegionalMarketRate)("CAREData.FK_tlkpRegionalMarketRate_tlkpCareTime", "tlkpRegionalMarketRate", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistory_tlkpCareTime", "tblAttendanceHistory")> _
    Public Property tblAttendanceHistories As EntityCollection(Of AttendanceHistoryItem)
        Get
            ' Attendance history rows. These are a different association and type from the
            ' AttendanceEntries collection above.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceHistoryItem)("CAREData.FK_tblAttendanceHistory_tlkpCareTime", "tblAttendanceHistory")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceHistoryItem)("CAREData.FK_tblAttendanceHistory_tlkpCareTime", "tblAttendanceHistory", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Actual", "tblFamilyFeeAdjustmentResult")> _
    Public Property tblFamilyFeeAdjustmentResults As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            ' FamilyFeeAdjustmentItem points at this entity through two separate foreign keys,
            ' "_Actual" and "_Billed". This property follows the Actual association. The same
            ' adjustment row can therefore appear in both collections: once for its actual value
            ' and once for its billed value.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Actual", "tblFamilyFeeAdjustmentResult")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Actual", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Billed", "tblFamilyFeeAdjustmentResult")> _
    Public Property tblFamilyFeeAdjustmentResults1 As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            ' Follows the "_Billed" association, with the same role name and element type as the
            ' property above. Only the relationship name tells the two collections apart, so
            ' editing that string would merge or swap them.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Billed", "tblFamilyFeeAdjustmentResult")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpCareTime_Billed", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tlkpCareTime", "tarcAPLedger")> _
    Public Property tarcAPLedgers As EntityCollection(Of ProviderPaymentHistoryArchiveItem)
        Get
            ' Archived provider payment history rows, reached through the tarcAPLedger association
            ' and kept apart from the live ledger collection.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tlkpCareTime", "tarcAPLedger")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tlkpCareTime", "tarcAPLedger", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpCareTime", "tarcARLedger")> _
    Public Property tarcARLedgers As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            ' Archived family fee history rows, reached through the tarcARLedger association and
            ' kept apart from FamilyFeeHistoryItems.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpCareTime", "tarcARLedger")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpCareTime", "tarcARLedger", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentWaivedDelinquentFee_tlkpCareTime", "tblProviderPaymentWaivedDelinquentFee")> _
    Public Property tblProviderPaymentWaivedDelinquentFees As EntityCollection(Of ProviderPaymentWaivedDelinquentFee)
        Get
            ' Waived delinquent fee rows that reference this record, resolved through their own
            ' foreign key association.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentWaivedDelinquentFee)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpCareTime", "tblProviderPaymentWaivedDelinquentFee")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentWaivedDelinquentFee)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpCareTime", "tblProviderPaymentWaivedDelinquentFee", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tlkpCareTime", "tblFamilyFeeProjectionResult")> _
    Public Property tblFamilyFeeProjectionResults As EntityCollection(Of FamilyFeeProjectionResult)
        Get
            ' Family fee projection results linked to this record. Like every navigation setter
            ' here, a Nothing assignment below is skipped.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpCareTime", "tblFamilyFeeProjectionResult")
        End Get
        Set
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpCareTime", "tblFamilyFeeProjectionResult", value)
            End If
        End Set
    End Property
End Class
