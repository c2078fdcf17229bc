' Maps one additional rate on a schedule onto an Entity Framework entity: a Decimal rate together
' with care time, rate type, payment type and schedule identifiers. The shared factory fills the
' six non-nullable scalars and leaves Description and the audit fields as Nothing. Every scalar
' setter brackets its store with ReportPropertyChanging and ReportPropertyChanged, and the key
' setter skips values equal to the current one. CareTime, PaymentType, RateType and Schedule are
' each reached through the RelationshipManager under an FK_tblOtherRateType relationship name,
' exposed both as the related object and as its EntityReference.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(), _
 EdmEntityType(NamespaceName:="CAREData", Name:="ScheduleOtherRate"), _
 DataContract(IsReference:=True)> _
Public Class ScheduleOtherRate
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ScheduleOtherRate object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="careTimeID">Initial value of CareTimeID.</param>
    ''' <param name="rateTypeID">Initial value of RateTypeID.</param>
    ''' <param name="paymentTypeID">Initial value of PaymentTypeID.</param>
    ''' <param name="rate">Initial value of Rate.</param>
    ''' <param name="scheduleID">Initial value of ScheduleID.</param>
    Public Shared Function CreateScheduleOtherRate(ByVal id As Int32, ByVal careTimeID As Int32, ByVal rateTypeID As Int32, ByVal paymentTypeID As Int32, ByVal rate As Decimal, ByVal scheduleID As Int32) As ScheduleOtherRate
        ' Starts from a detached instance. ID is assigned first through its guarded setter, then
        ' the three lookup ids, the rate and the schedule id.
        Dim newScheduleOtherRate As New ScheduleOtherRate
        ' An id of 0 equals the default, so the guard skips notification. Any other id is
        ' reported.
        newScheduleOtherRate.ID = id
        newScheduleOtherRate.CareTimeID = careTimeID
        newScheduleOtherRate.RateTypeID = rateTypeID
        newScheduleOtherRate.PaymentTypeID = paymentTypeID
        ' The rate has no range check, so values such as 0 or -5.25 are stored unchanged.
        newScheduleOtherRate.Rate = rate
        newScheduleOtherRate.ScheduleID = scheduleID
        Return newScheduleOtherRate
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), _
     DataMember()> _
    Public Property ID() As Int32
        Get
            Return _ID
        End Get
        Set(ByVal value As Int32)
            ' Comparing first avoids reporting a key change when the key is only reassigned its
            ' own value, which a tracked entity would reject.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Int32

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property CareTimeID() As Int32
        Get
            Return _CareTimeID
        End Get
        Set(ByVal value As Int32)
            ' There is no equality check, so assigning the same CareTimeID again still raises both
            ' notifications.
            ReportPropertyChanging("CareTimeID")
            _CareTimeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Int32

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property RateTypeID() As Int32
        Get
            Return _RateTypeID
        End Get
        Set(ByVal value As Int32)
            ' RateTypeID accepts any Int32. Nothing here checks that a matching RateType entity
            ' exists.
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Int32

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property PaymentTypeID() As Int32
        Get
            Return _PaymentTypeID
        End Get
        Set(ByVal value As Int32)
            ' PaymentTypeID is likewise stored as given, including 0 or negative numbers.
            ReportPropertyChanging("PaymentTypeID")
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Int32

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Description")
            ' Unlike Description on ScheduleFixedFee, this one passes True, so Nothing is accepted
            ' and stored.
            _Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property Rate() As Decimal
        Get
            Return _Rate
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("Rate")
            ' The order matters: ReportPropertyChanging runs before the field changes and
            ' ReportPropertyChanged runs after it. Entity Framework rejects a Changed notification
            ' that has no preceding Changing one.
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property
    Private _Rate As Decimal

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
     DataMember()> _
    Public Property ScheduleID() As Int32
        Get
            Return _ScheduleID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("ScheduleID")
            ' ScheduleID is mandatory in the mapping, yet a bare New instance holds 0 until it is
            ' set.
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Int32

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property UpdateUserID() As Nullable(Of Int32)
        Get
            Return _UpdateUserID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ' The audit fields UpdateUserID, UpdateDate, EntryUserID and EntryDate are all
            ' nullable, and this class never fills them. Assigning Nothing clears the stored value
            ' and still reports the change.
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Int32)

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property EntryUserID() As Nullable(Of Int32)
        Get
            Return _EntryUserID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Int32)

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property EntryDate() As Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <XmlIgnore, _
     SoapIgnore(), _
     DataMember(), _
     EdmRelationshipNavigationProperty("CAREData", "FK_tblOtherRateType_tlkpCareTime", "CareTime")> _
    Public Property CareTime() As CareTime
        Get
            ' Resolves CAREData.FK_tblOtherRateType_tlkpCareTime with role CareTime and returns
            ' its Value. The result is Nothing when no CareTime is related or it has not been
            ' loaded yet.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblOtherRateType_tlkpCareTime", "CareTime").Value
        End Get
        Set(ByVal value As CareTime)
            ' Setting an entity replaces any previous CareTime, and setting Nothing removes the
            ' relationship.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblOtherRateType_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <BrowsableAttribute(False), _
     DataMember()> _
    Public Property CareTimeReference() As EntityReference(Of CareTime)
        Get
            ' Exposes the EntityReference so callers can call Load or read the EntityKey without
            ' materializing the CareTime.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblOtherRateType_tlkpCareTime", "CareTime")
        End Get
        Set(ByVal value As EntityReference(Of CareTime))
            ' A Nothing value is ignored. Otherwise InitializeRelatedReference binds the supplied
            ' reference, as happens when DataContract deserialization restores this member.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblOtherRateType_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <XmlIgnore, _
     SoapIgnore(), _
     DataMember(), _
     EdmRelationshipNavigationProperty("CAREData", "FK_tblOtherRateType_tlkpPaymentType", "PaymentType")> _
    Public Property PaymentType() As PaymentType
        Get
            ' PaymentType uses the same getter and setter pattern under
            ' FK_tblOtherRateType_tlkpPaymentType with role PaymentType.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblOtherRateType_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(ByVal value As PaymentType)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblOtherRateType_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <BrowsableAttribute(False), _
     DataMember()> _
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            ' BrowsableAttribute(False) keeps this raw reference out of property grids, while
            ' DataMember still serializes it.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblOtherRateType_tlkpPaymentType", "PaymentType")
        End Get
        Set(ByVal value As EntityReference(Of PaymentType))
            ' Same null guard as CareTimeReference: Nothing never clears an existing reference.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblOtherRateType_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <XmlIgnore, _
     SoapIgnore(), _
     DataMember(), _
     EdmRelationshipNavigationProperty("CAREData", "FK_tblOtherRateType_tlkpRateType", "RateType")> _
    Public Property RateType() As RateType
        Get
            ' RateType uses FK_tblOtherRateType_tlkpRateType. The relationship and role strings
            ' must match the model, or GetRelatedReference throws when the property is read.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblOtherRateType_tlkpRateType", "RateType").Value
        End Get
        Set(ByVal value As RateType)
            ' Assigning Nothing removes the RateType relationship. This setter does not touch
            ' RateTypeID directly.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblOtherRateType_tlkpRateType", "RateType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <BrowsableAttribute(False), _
     DataMember()> _
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblOtherRateType_tlkpRateType", "RateType")
        End Get
        Set(ByVal value As EntityReference(Of RateType))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblOtherRateType_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <XmlIgnore, _
     SoapIgnore(), _
     DataMember(), _
     EdmRelationshipNavigationProperty("CAREData", "FK_tblOtherRateType_tblSchedule", "Schedule")> _
    Public Property Schedule() As Schedule
        Get
            ' Schedule uses FK_tblOtherRateType_tblSchedule. XmlIgnore and SoapIgnore stop XML and
            ' SOAP serializers from following it, while DataMember keeps it in DataContract
            ' output, where IsReference on the class lets a shared Schedule serialize once.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblOtherRateType_tblSchedule", "Schedule").Value
        End Get
        Set(ByVal value As Schedule)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblOtherRateType_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Navigation property representing the many-to-one or one-to-one end of an association.
    ''' </summary>
    <BrowsableAttribute(False), _
     DataMember()> _
    Public Property ScheduleReference() As EntityReference(Of Schedule)
        Get
            ' Returns the EntityReference for the Schedule relationship, so callers can load the
            ' Schedule or inspect its key.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblOtherRateType_tblSchedule", "Schedule")
        End Get
        Set(ByVal value As EntityReference(Of Schedule))
            ' As with the other reference setters, Nothing leaves the existing reference
            ' untouched.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblOtherRateType_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

#End Region

End Class
