' Maps the CAREData PaymentType entity, a lookup row referenced by many other entity types, onto
' an Entity Framework EntityObject. Scalar setters follow the same sequence: Changing hook,
' change-tracker notification, validation, store, notification, Changed hook. Every navigation
' property is a thin view over the relationship manager, keyed by a relationship name and a role
' name. Navigation properties carry DataMember but also XmlIgnore and SoapIgnore, so only
' data-contract serialization walks them. IsReference on the class keeps shared PaymentType
' instances as single references, so the cycles back from related rows do not repeat the object.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Infrastructure
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="PaymentType"), Serializable(), DataContractAttribute(IsReference:=True)>
Partial Public Class PaymentType
    Inherits EntityObject

    ''' <summary>
    ''' Fills the three non-nullable properties, leaving Code as Nothing. A Nothing name makes the
    ''' Name setter throw, so the method either returns a populated entity or raises an exception.
    ''' </summary>
    Public Shared Function CreatePaymentType(id As Integer, name As String, showOnProviderPaymentEntry As Boolean) As PaymentType
        Return New PaymentType With {.ID = id,
            .Name = name, .ShowOnProviderPaymentEntry = showOnProviderPaymentEntry}
    End Function

#Region "Primitive Properties"
    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Only the key setter skips work when the value is unchanged. Setting 3 over 3 is
            ' silent, while 3 to 4 notifies the change tracker before and after the write.
            If _ID <> value Then
                OnIDChanging(value)
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
                OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub

    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            OnNameChanging(value)
            ReportPropertyChanging("Name")
            ' False marks Name as required, so Nothing raises an exception here, after
            ' ReportPropertyChanging has already been called.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
            OnNameChanged()
        End Set
    End Property
    Private _Name As String
    Partial Private Sub OnNameChanging(value As String)
    End Sub
    Partial Private Sub OnNameChanged()
    End Sub

    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Code As String
        Get
            Return _Code
        End Get
        Set(value As String)
            OnCodeChanging(value)
            ReportPropertyChanging("Code")
            ' True lets Code be cleared to Nothing, matching IsNullable:=True in its attribute.
            ' Keep the two in agreement when changing nullability.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
            OnCodeChanged()
        End Set
    End Property
    Private _Code As String
    Partial Private Sub OnCodeChanging(value As String)
    End Sub
    Partial Private Sub OnCodeChanged()
    End Sub

    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property ShowOnProviderPaymentEntry As Boolean
        Get
            Return _ShowOnProviderPaymentEntry
        End Get
        Set(value As Boolean)
            OnShowOnProviderPaymentEntryChanging(value)
            ReportPropertyChanging("ShowOnProviderPaymentEntry")
            ' Assigning the same Boolean again still reports a change, because this setter has no
            ' equality guard.
            _ShowOnProviderPaymentEntry = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ShowOnProviderPaymentEntry")
            OnShowOnProviderPaymentEntryChanged()
        End Set
    End Property
    Private _ShowOnProviderPaymentEntry As Boolean
    Partial Private Sub OnShowOnProviderPaymentEntryChanging(value As Boolean)
    End Sub
    Partial Private Sub OnShowOnProviderPaymentEntryChanged()
    End Sub

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' The C# property name and the role name differ here: code uses ProviderPaymentEntries, while
    ''' the relationship manager knows the end as ProviderPaymentEntry.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tlkpPaymentType", "ProviderPaymentEntry")>
    Public Property ProviderPaymentEntries As EntityCollection(Of ProviderPaymentEntry)
        Get
            ' Each getter call asks the manager for the collection. Repeated calls on the same
            ' entity yield the collection it holds for this relationship, not a new copy each
            ' time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tlkpPaymentType", "ProviderPaymentEntry")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentEntry))
            ' Ignoring Nothing means a deserializer that sends no collection leaves the existing
            ' one in place rather than detaching related rows.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tlkpPaymentType", "ProviderPaymentEntry", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The role string tblScheduleDetail, not the property name ScheduleDetails, is what the
    ''' manager matches, so renaming the property is safe but changing the string is not.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tlkpPaymentType", "tblScheduleDetail")>
    Public Property ScheduleDetails As EntityCollection(Of ScheduleDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tlkpPaymentType", "tblScheduleDetail")
        End Get
        Set(value As EntityCollection(Of ScheduleDetail))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tlkpPaymentType", "tblScheduleDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same getter and setter pattern as the other navigation properties; only the relationship
    ''' FK_tblFamilyFeeResult_tlkpPaymentType and its role tie it to FamilyFeeEntry.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeResult_tlkpPaymentType", "tblFamilyFeeResult")>
    Public Property FamilyFeeEntries As EntityCollection(Of FamilyFeeEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tlkpPaymentType", "tblFamilyFeeResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tlkpPaymentType", "tblFamilyFeeResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exposes ProviderPaymentQueueItem rows through the tblProviderPaymentQueue role. The property
    ''' name is plural while the role keeps the table-style name.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tlkpPaymentType", "tblProviderPaymentQueue")>
    Public Property ProviderPaymentQueues As EntityCollection(Of ProviderPaymentQueueItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tlkpPaymentType", "tblProviderPaymentQueue")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentQueueItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tlkpPaymentType", "tblProviderPaymentQueue", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Lists AttendanceEntry rows whose payment type is this one, through the
    ''' FK_tblAttendance_tlkpPaymentType relationship.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendance_tlkpPaymentType", "tblAttendance")>
    Public Property AttendanceEntries As EntityCollection(Of AttendanceEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceEntry)("CAREData.FK_tblAttendance_tlkpPaymentType", "tblAttendance")
        End Get
        Set(value As EntityCollection(Of AttendanceEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceEntry)("CAREData.FK_tblAttendance_tlkpPaymentType", "tblAttendance", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Points at ScheduleDetailTemp, a separate entity type from ScheduleDetail above, through its
    ''' own relationship and role, so the two collections never share rows.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tlkpPaymentType", "tmpScheduleDetail")>
    Public Property ScheduleDetailsTemp As EntityCollection(Of ScheduleDetailTemp)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tlkpPaymentType", "tmpScheduleDetail")
        End Get
        Set(value As EntityCollection(Of ScheduleDetailTemp))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tlkpPaymentType", "tmpScheduleDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property name FamilyFeeHistoryItems and the role tblARLedger differ. Lookups go only by
    ''' the relationship and role strings in the getter and setter.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpPaymentType", "tblARLedger")>
    Public Property FamilyFeeHistoryItems As EntityCollection(Of FamilyFeeHistoryItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpPaymentType", "tblARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpPaymentType", "tblARLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Property names from here on keep table-style names such as tblAPLedgers. Callers bind to
    ''' these names as written, so renaming one changes the public surface of the class.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tlkpPaymentType", "tblAPLedger")>
    Public Property tblAPLedgers As EntityCollection(Of ProviderPaymentHistoryItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tlkpPaymentType", "tblAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tlkpPaymentType", "tblAPLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The element type FamilyFeeQueueItem and the role tblFamilyFeeQueue are linked only through
    ''' the relationship name string.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tlkpPaymentType", "tblFamilyFeeQueue")>
    Public Property tblFamilyFeeQueues As EntityCollection(Of FamilyFeeQueueItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tlkpPaymentType", "tblFamilyFeeQueue")
        End Get
        Set(value As EntityCollection(Of FamilyFeeQueueItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tlkpPaymentType", "tblFamilyFeeQueue", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The role name ScheduleOtherRateType differs from both the property name and the element type
    ''' ScheduleOtherRate. All three must stay consistent with the model for the lookup to succeed.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblOtherRateType_tlkpPaymentType", "ScheduleOtherRateType")>
    Public Property tblOtherRateTypes As EntityCollection(Of ScheduleOtherRate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleOtherRate)("CAREData.FK_tblOtherRateType_tlkpPaymentType", "ScheduleOtherRateType")
        End Get
        Set(value As EntityCollection(Of ScheduleOtherRate))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleOtherRate)("CAREData.FK_tblOtherRateType_tlkpPaymentType", "ScheduleOtherRateType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links RateBookDetailDescription rows through the tlkpRateBookDetailDescription role.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRateBookDetailDescription_tlkpPaymentType", "tlkpRateBookDetailDescription")>
    Public Property tlkpRateBookDetailDescriptions As EntityCollection(Of RateBookDetailDescription)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RateBookDetailDescription)("CAREData.FK_tlkpRateBookDetailDescription_tlkpPaymentType", "tlkpRateBookDetailDescription")
        End Get
        Set(value As EntityCollection(Of RateBookDetailDescription))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RateBookDetailDescription)("CAREData.FK_tlkpRateBookDetailDescription_tlkpPaymentType", "tlkpRateBookDetailDescription", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property and tblFamilyFeeAdjustmentResults1 below share the element type and the role
    ''' name. Only the relationship name separates them: _Actual here, _Billed there. Copying one to
    ''' make the other without changing that suffix would silently merge the two collections.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Actual", "tblFamilyFeeAdjustmentResult")>
    Public Property tblFamilyFeeAdjustmentResults As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Actual", "tblFamilyFeeAdjustmentResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeAdjustmentItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Actual", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same role as the previous property, but bound to the _Billed relationship. An adjustment
    ''' item can therefore appear in either collection, or in both if the same payment type fills
    ''' both of its ends.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Billed", "tblFamilyFeeAdjustmentResult")>
    Public Property tblFamilyFeeAdjustmentResults1 As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Billed", "tblFamilyFeeAdjustmentResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeAdjustmentItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tlkpPaymentType_Billed", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses ProviderPaymentHistoryArchiveItem through the tarcAPLedger role, separate from the
    ''' tblAPLedger relationship that tblAPLedgers reads.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tlkpPaymentType", "tarcAPLedger")>
    Public Property tarcAPLedgers As EntityCollection(Of ProviderPaymentHistoryArchiveItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tlkpPaymentType", "tarcAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tlkpPaymentType", "tarcAPLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' FamilyFeeHistoryArchiveItem rows come through FK_tarcARLedger_tlkpPaymentType, which is
    ''' distinct from the tblARLedger relationship behind FamilyFeeHistoryItems.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpPaymentType", "tarcARLedger")>
    Public Property tarcARLedgers As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpPaymentType", "tarcARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpPaymentType", "tarcARLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links FixedPaymentResult rows through the tblFixedPaymentResult role.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tlkpPaymentType", "tblFixedPaymentResult")>
    Public Property FixedPaymentResults As EntityCollection(Of FixedPaymentResult)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tlkpPaymentType", "tblFixedPaymentResult")
        End Get
        Set(value As EntityCollection(Of FixedPaymentResult))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tlkpPaymentType", "tblFixedPaymentResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Role FixedPayment is matched exactly, and it happens to equal the element type name.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tlkpPaymentType", "FixedPayment")>
    Public Property FixedPayments As EntityCollection(Of FixedPayment)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tlkpPaymentType", "FixedPayment")
        End Get
        Set(value As EntityCollection(Of FixedPayment))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tlkpPaymentType", "FixedPayment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last navigation property; the same contract holds: the getter never returns Nothing from the
    ''' manager lookup, and the setter ignores Nothing.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tlkpPaymentType", "tblFamilyFeeProjectionResult")>
    Public Property tblFamilyFeeProjectionResults As EntityCollection(Of FamilyFeeProjectionResult)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpPaymentType", "tblFamilyFeeProjectionResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeProjectionResult))
            If value IsNot Nothing Then
                ' Passes the supplied collection to the manager for this relationship and role so
                ' it becomes the entity's tracked collection for tblFamilyFeeProjectionResults.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpPaymentType", "tblFamilyFeeProjectionResult", value)
            End If
        End Set
    End Property

#End Region

End Class
