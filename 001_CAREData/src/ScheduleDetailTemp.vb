' Represents one row of a temporary schedule detail table as an Entity Framework EntityObject. It
' holds change-tracked scalar columns, navigation properties to Program, Schedule, PaymentType,
' RateType and two RateBookDetail associations, and a collection of day rows. Scalar setters
' report each change to the state manager before and after writing their backing field, while
' navigation properties hand all work to the entity's RelationshipManager. Seven day-of-week flags
' are not persisted. InitializeDays fills them from whatever day rows ScheduleDetailDaysTemp
' currently holds, so those rows must be loaded first. FixTimes rewrites StartTime and StopTime in
' place onto one fixed date so that only their time of day remains.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Marked as a reference-preserving data contract so that DataContract serialization can handle an
''' entity graph in which related records point back at this one.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleDetailTemp"), Serializable(), DataContract(IsReference:=True)> _
Public Class ScheduleDetailTemp
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ScheduleDetailTemp object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="scheduleID">Initial value of the ScheduleID property.</param>
    ''' <param name="paymentTypeID">Initial value of the PaymentTypeID property.</param>
    ''' <param name="variable">Initial value of the Variable property.</param>
    ''' <param name="evening">Initial value of the Evening property.</param>
    ''' <param name="weekend">Initial value of the Weekend property.</param>
    ''' <param name="breakfast">Initial value of the Breakfast property.</param>
    ''' <param name="lunch">Initial value of the Lunch property.</param>
    ''' <param name="snack">Initial value of the Snack property.</param>
    ''' <param name="dinner">Initial value of the Dinner property.</param>
    ''' <param name="fixedFee">Initial value of the FixedFee property.</param>
    Public Shared Function CreateScheduleDetailTemp(ByVal id As Global.System.Int32, ByVal scheduleID As Global.System.Int32, ByVal paymentTypeID As Global.System.Int32, ByVal variable As Global.System.Boolean, ByVal evening As Global.System.Boolean, ByVal weekend As Global.System.Boolean, ByVal breakfast As Global.System.Boolean, ByVal lunch As Global.System.Boolean, ByVal snack As Global.System.Boolean, ByVal dinner As Global.System.Boolean, ByVal fixedFee As Global.System.Boolean) As ScheduleDetailTemp
        ' Nullable columns are left unset here, and the seven day flags stay False until
        ' InitializeDays is called.
        Dim scheduleDetail As New ScheduleDetailTemp()
        ' Each assignment goes through the public setter rather than the backing field, so the
        ' same change reporting runs here as for any later edit, although the new object is not
        ' yet attached to a context.
        scheduleDetail.ID = id
        ' Only the scalar is written here. The Schedule and PaymentType navigation properties stay
        ' unset, because nothing in this factory touches the RelationshipManager.
        scheduleDetail.ScheduleID = scheduleID
        scheduleDetail.PaymentTypeID = paymentTypeID
        scheduleDetail.Variable = variable
        scheduleDetail.Evening = evening
        scheduleDetail.Weekend = weekend
        scheduleDetail.Breakfast = breakfast
        scheduleDetail.Lunch = lunch
        scheduleDetail.Snack = snack
        scheduleDetail.Dinner = dinner
        ' The order of these assignments does not matter, because every setter writes only its own
        ' backing field and reads no other property.
        scheduleDetail.FixedFee = fixedFee
        ' The object is returned without being added to any context or entity set, so the caller
        ' must add it before it can be saved.
        Return scheduleDetail
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty:=True makes ID the entity key, and DataMember includes it when the entity
    ''' is serialized with a DataContractSerializer.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()> _
    Public Property ID() As Global.System.Int32
        Get
            Return _ID
        End Get
        Set(ByVal value As Global.System.Int32)
            ' Only the key setter skips unchanged values, so assigning the same ID to a tracked
            ' entity raises no change notifications. Entity Framework rejects changes to the key
            ' of an attached entity.
            If _ID <> value Then
                ' Changing has to be reported before the field is written, so the state manager
                ' can capture the old value. Changed then records the new one, and swapping the
                ' two calls would lose the original.
                ReportPropertyChanging("ID")
                ' For a non-nullable Int32, SetValidValue returns the value as given.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' This defaults to 0 for an object built with New instead of through the factory.
    ''' </summary>
    Private _ID As Global.System.Int32

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property SourceScheduleDetailID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _SourceScheduleDetailID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ' Unlike ID, this and the other scalar setters report a change even when the value is
            ' the same, so any assignment marks the property as modified.
            ReportPropertyChanging("SourceScheduleDetailID")
            ' The Nullable overload of SetValidValue accepts a value that holds nothing, and that
            ' value is stored as a database NULL.
            _SourceScheduleDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SourceScheduleDetailID")
        End Set
    End Property
    Private _SourceScheduleDetailID As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMember()> _
    Public Property ScheduleID() As Global.System.Int32
        Get
            Return _ScheduleID
        End Get
        Set(ByVal value As Global.System.Int32)
            ' Because ScheduleID is a plain Integer, assigning Nothing to it in Visual Basic
            ' stores 0 rather than a NULL.
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    ''' <summary>
    ''' Like the other non-nullable columns, this starts at its type's default (0 here) until the
    ''' factory or a caller sets it.
    ''' </summary>
    Private _ScheduleID As Global.System.Int32

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMember()> _
    Public Property PaymentTypeID() As Global.System.Int32
        Get
            Return _PaymentTypeID
        End Get
        Set(ByVal value As Global.System.Int32)
            ReportPropertyChanging("PaymentTypeID")
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Global.System.Int32

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMember()> _
    Public Property Variable() As Global.System.Boolean
        Get
            Return _Variable
        End Get
        Set(ByVal value As Global.System.Boolean)
            ReportPropertyChanging("Variable")
            _Variable = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Variable")
        End Set
    End Property
    Private _Variable As Global.System.Boolean

    ''' <summary>
    ''' StartTime and StopTime keep a full date and time until FixTimes replaces the date part with
    ''' a fixed one.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property StartTime() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return _StartTime
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            ' FixTimes assigns through this setter, so it reports a change on StartTime even when
            ' the fixed value equals the stored one.
            ReportPropertyChanging("StartTime")
            _StartTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartTime")
        End Set
    End Property
    Private _StartTime As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property StopTime() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return _StopTime
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            ReportPropertyChanging("StopTime")
            _StopTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopTime")
        End Set
    End Property
    Private _StopTime As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' Nothing in this class computes Hours or WeeklyHours from StartTime and StopTime. These
    ''' properties hold only what callers assign.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property Hours() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return _Hours
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("Hours")
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property WeeklyHours() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return _WeeklyHours
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("WeeklyHours")
            _WeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHours")
        End Set
    End Property
    Private _WeeklyHours As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMember()> _
    Public Property Evening() As Global.System.Boolean
        Get
            Return _Evening
        End Get
        Set(ByVal value As Global.System.Boolean)
            ReportPropertyChanging("Evening")
            _Evening = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Evening")
        End Set
    End Property
    Private _Evening As Global.System.Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMember()> _
    Public Property Weekend() As Global.System.Boolean
        Get
            Return _Weekend
        End Get
        Set(ByVal value As Global.System.Boolean)
            ReportPropertyChanging("Weekend")
            _Weekend = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Weekend")
        End Set
    End Property
    Private _Weekend As Global.System.Boolean

    ''' <summary>
    ''' RateTypeID is a separate member from the RateType navigation property. This setter changes
    ''' only the scalar and does not touch the RelationshipManager.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property RateTypeID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _RateTypeID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' This and the three amounts below are nullable Decimal columns with no range check in this
    ''' class, so zero, negative or very large amounts pass through unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property FullTimeRate() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return _FullTimeRate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("FullTimeRate")
            _FullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRate")
        End Set
    End Property
    Private _FullTimeRate As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property PartTimeRate() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return _PartTimeRate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("PartTimeRate")
            _PartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRate")
        End Set
    End Property
    Private _PartTimeRate As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property FullTimeCoPay() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return _FullTimeCoPay
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("FullTimeCoPay")
            _FullTimeCoPay = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeCoPay")
        End Set
    End Property
    Private _FullTimeCoPay As Global.System.Nullable(Of Global.System.Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property PartTimeCoPay() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return _PartTimeCoPay
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("PartTimeCoPay")
            _PartTimeCoPay = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeCoPay")
        End Set
    End Property
    Private _PartTimeCoPay As Global.System.Nullable(Of Global.System.Decimal)

    ''' <summary>
    ''' FullFeeRate is independent of the FixedFee flag, and no code here reads or adjusts one when
    ''' the other changes.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property FullFeeRate() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return _FullFeeRate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("FullFeeRate")
            _FullFeeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRate")
        End Set
    End Property
    Private _FullFeeRate As Global.System.Nullable(Of Global.System.Decimal)

    ''' <summary>
    ''' This setter writes only the scalar field. The tblRateBookDetail and tblRateBookDetail1
    ''' navigation properties below are read and written through the RelationshipManager instead.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property RateBookDetailID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _RateBookDetailID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ReportPropertyChanging("RateBookDetailID")
            _RateBookDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateBookDetailID")
        End Set
    End Property
    Private _RateBookDetailID As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property FullFeeRateBookDetailID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _FullFeeRateBookDetailID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ReportPropertyChanging("FullFeeRateBookDetailID")
            _FullFeeRateBookDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRateBookDetailID")
        End Set
    End Property
    Private _FullFeeRateBookDetailID As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' ProgramID is nullable, while ScheduleID and PaymentTypeID are not, so only the program link
    ''' is optional at the column level.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property ProgramID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _ProgramID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' The meal flags are non-nullable Booleans, so the factory must supply each of them, and one
    ''' that is never set reads as False.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False), DataMember()> _
    Public Property Breakfast() As Global.System.Boolean
        Get
            Return _Breakfast
        End Get
        Set(ByVal value As Global.System.Boolean)
            ReportPropertyChanging("Breakfast")
            _Breakfast = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Breakfast")
        End Set
    End Property
    Private _Breakfast As Global.System.Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMember()> _
    Public Property Lunch() As Global.System.Boolean
        Get
            Return _Lunch
        End Get
        Set(ByVal value As Global.System.Boolean)
            ReportPropertyChanging("Lunch")
            _Lunch = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Lunch")
        End Set
    End Property
    Private _Lunch As Global.System.Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMember()> _
    Public Property Snack() As Global.System.Boolean
        Get
            Return _Snack
        End Get
        Set(ByVal value As Global.System.Boolean)
            ReportPropertyChanging("Snack")
            _Snack = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Snack")
        End Set
    End Property
    Private _Snack As Global.System.Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMember()> _
    Public Property Dinner() As Global.System.Boolean
        Get
            Return _Dinner
        End Get
        Set(ByVal value As Global.System.Boolean)
            ReportPropertyChanging("Dinner")
            _Dinner = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Dinner")
        End Set
    End Property
    Private _Dinner As Global.System.Boolean

    <EdmScalarPropertyAttribute(IsNullable:=False), DataMember()> _
    Public Property FixedFee() As Global.System.Boolean
        Get
            Return _FixedFee
        End Get
        Set(ByVal value As Global.System.Boolean)
            ReportPropertyChanging("FixedFee")
            _FixedFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FixedFee")
        End Set
    End Property
    Private _FixedFee As Global.System.Boolean

    ''' <summary>
    ''' ImportStamp is the only String column. Because it is declared nullable, it may hold Nothing,
    ''' and this class applies no length or format check to it.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True), DataMember()> _
    Public Property ImportStamp() As Global.System.String
        Get
            Return _ImportStamp
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("ImportStamp")
            ' The True argument allows Nothing here, to match IsNullable:=True on the column.
            _ImportStamp = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ImportStamp")
        End Set
    End Property
    Private _ImportStamp As Global.System.String

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' Navigation properties are left out of XML and SOAP serialization but are kept for
    ''' DataContract serialization.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tblProgram", "Program")> _
    Public Property Program() As Program
        Get
            ' Value is Nothing both when no Program is linked and when the reference has not been
            ' loaded yet, and reading it does not tell the two cases apart.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tmpScheduleDetail_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            ' Assigning a Program changes the relationship through the RelationshipManager. When
            ' the entity is attached, the context tracks that change along with the scalar edits.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tmpScheduleDetail_tblProgram", "Program").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            ' Returns the EntityReference itself, which exposes IsLoaded and Load for fetching the
            ' related Program explicitly rather than through Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tmpScheduleDetail_tblProgram", "Program")
        End Get
        Set(ByVal value As EntityReference(Of Program))
            ' Assigning Nothing to a reference property is silently ignored. To clear the link,
            ' set the navigation property itself to Nothing.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tmpScheduleDetail_tblProgram", "Program", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tblSchedule", "Schedule")> _
    Public Property Schedule() As Schedule
        Get
            ' This reference is resolved through a different association name than Program, so the
            ' two references are independent even though both go through the same
            ' RelationshipManager.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tmpScheduleDetail_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tmpScheduleDetail_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ScheduleReference() As EntityReference(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tmpScheduleDetail_tblSchedule", "Schedule")
        End Get
        Set(ByVal value As EntityReference(Of Schedule))
            ' This is the same guard as in ProgramReference: a Nothing value leaves the existing
            ' Schedule reference unchanged.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tmpScheduleDetail_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tlkpPaymentType", "PaymentType")> _
    Public Property PaymentType() As PaymentType
        Get
            ' The association and role strings must match the
            ' EdmRelationshipNavigationPropertyAttribute above exactly, or the RelationshipManager
            ' cannot find the relationship in the model metadata and the call fails.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tmpScheduleDetail_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(value As PaymentType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tmpScheduleDetail_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tmpScheduleDetail_tlkpPaymentType", "PaymentType")
        End Get
        Set(ByVal value As EntityReference(Of PaymentType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tmpScheduleDetail_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tlkpRateType", "RateType")> _
    Public Property RateType() As RateType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tmpScheduleDetail_tlkpRateType", "RateType").Value
        End Get
        Set(value As RateType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tmpScheduleDetail_tlkpRateType", "RateType").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            ' Returns the RateType reference for explicit loading, in the same way as
            ' ProgramReference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tmpScheduleDetail_tlkpRateType", "RateType")
        End Get
        Set(ByVal value As EntityReference(Of RateType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tmpScheduleDetail_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This collection is the only source the day flags are built from. InitializeDays reads only
    ''' the rows it currently holds.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetailDay_tmpScheduleDetail", "tmpScheduleDetailDay")> _
    Public Property ScheduleDetailDaysTemp() As EntityCollection(Of ScheduleDetailDayTemp)
        Get
            ' Only rows already in memory are returned. For an entity read from the database, the
            ' day rows must be loaded, for instance with this collection's Load method, before
            ' InitializeDays reflects the stored days.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetailDayTemp)("CAREData.FK_tmpScheduleDetailDay_tmpScheduleDetail", "tmpScheduleDetailDay")
        End Get
        Set(value As EntityCollection(Of ScheduleDetailDayTemp))
            If value IsNot Nothing Then
                ' A Nothing value leaves the current collection in place, so this setter can never
                ' empty the day rows. Removing rows has to go through the collection's own
                ' methods.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetailDayTemp)("CAREData.FK_tmpScheduleDetailDay_tmpScheduleDetail", "tmpScheduleDetailDay", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Two navigation properties target RateBookDetail through different associations. This one
    ''' uses the plain association.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tblRateBookDetail", "tblRateBookDetail")> _
    Public Property tblRateBookDetail() As RateBookDetail
        Get
            ' The role name tblRateBookDetail is shared with tblRateBookDetail1, so only the
            ' relationship name tells the two links apart.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail", "tblRateBookDetail").Value
        End Get
        Set(value As RateBookDetail)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail", "tblRateBookDetail").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property tblRateBookDetailReference() As EntityReference(Of RateBookDetail)
        Get
            ' This reference belongs to the plain association, so calling its Load fetches only
            ' that link and not the FullFee one.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail", "tblRateBookDetail")
        End Get
        Set(ByVal value As EntityReference(Of RateBookDetail))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateBookDetail)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail", "tblRateBookDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This one uses the FullFee association, which is separate from tblRateBookDetail, so the two
    ''' must not be swapped.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tblRateBookDetail_FullFee", "tblRateBookDetail")> _
    Public Property tblRateBookDetail1() As RateBookDetail
        Get
            ' This Value returns the same entity as tblRateBookDetail only when one RateBookDetail
            ' is linked through both associations.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail_FullFee", "tblRateBookDetail").Value
        End Get
        Set(value As RateBookDetail)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail_FullFee", "tblRateBookDetail").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property tblRateBookDetail1Reference() As EntityReference(Of RateBookDetail)
        Get
            ' Returns the reference for the FullFee association, which is loaded and checked
            ' separately from tblRateBookDetailReference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail_FullFee", "tblRateBookDetail")
        End Get
        Set(ByVal value As EntityReference(Of RateBookDetail))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateBookDetail)("CAREData.FK_tmpScheduleDetail_tblRateBookDetail_FullFee", "tblRateBookDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The day flags have no Edm attributes. They are not mapped columns, are not change-tracked,
    ''' and are lost when the entity is reloaded. Setting them does not add or remove rows in
    ''' ScheduleDetailDaysTemp.
    ''' </summary>
    Public Property Sunday() As Boolean
        Get
            Return _Sunday
        End Get
        Set(value As Boolean)
            ' No ReportPropertyChanged call is made here, so PropertyChanged listeners such as
            ' bound controls are not told when a day flag changes.
            _Sunday = value
        End Set
    End Property
    ''' <summary>
    ''' A class-level Dim declares a Private field, just like the backing fields above, and it
    ''' starts as False.
    ''' </summary>
    Dim _Sunday As Boolean

    Public Property Monday() As Boolean
        Get
            Return _Monday
        End Get
        Set(value As Boolean)
            _Monday = value
        End Set
    End Property
    Dim _Monday As Boolean

    Public Property Tuesday() As Boolean
        Get
            Return _Tuesday
        End Get
        Set(value As Boolean)
            _Tuesday = value
        End Set
    End Property
    Dim _Tuesday As Boolean

    Public Property Wednesday() As Boolean
        Get
            Return _Wednesday
        End Get
        Set(value As Boolean)
            _Wednesday = value
        End Set
    End Property
    Dim _Wednesday As Boolean

    Public Property Thursday() As Boolean
        Get
            Return _Thursday
        End Get
        Set(value As Boolean)
            _Thursday = value
        End Set
    End Property
    Dim _Thursday As Boolean

    Public Property Friday() As Boolean
        Get
            Return _Friday
        End Get
        Set(value As Boolean)
            _Friday = value
        End Set
    End Property
    Dim _Friday As Boolean

    Public Property Saturday() As Boolean
        Get
            Return _Saturday
        End Get
        Set(value As Boolean)
            _Saturday = value
        End Set
    End Property
    Dim _Saturday As Boolean

    ''' <summary>
    ''' This rebuilds all seven flags from ScheduleDetailDaysTemp. DayID 1 is Sunday and 7 is
    ''' Saturday. If no day rows are loaded, every flag ends up False.
    ''' </summary>
    Public Sub InitializeDays()
        ' Each GetDay call scans the whole collection, so seven passes are made. With rows for
        ' DayID 2 and 4, Monday and Wednesday become True and the other five False, and a row with
        ' DayID 0 or 8 sets no flag.
        Me.Sunday = GetDay(1)
        Me.Monday = GetDay(2)
        Me.Tuesday = GetDay(3)
        Me.Wednesday = GetDay(4)
        Me.Thursday = GetDay(5)
        Me.Friday = GetDay(6)
        ' Every flag is reassigned here, so any flag set by hand before this call is overwritten.
        ' For example, Saturday set to True with no DayID 7 row becomes False.
        Me.Saturday = GetDay(7)
    End Sub
    ''' <summary>
    ''' A day counts as covered when at least one row has that DayID, so duplicate rows for the same
    ''' day still give True.
    ''' </summary>
    Private Function GetDay(dayID As Byte) As Boolean
        ' Where and FirstOrDefault run as LINQ to Objects over the in-memory EntityCollection, not
        ' as a database query. FirstOrDefault gives Nothing when no row matches.
        Dim day = Me.ScheduleDetailDaysTemp.Where(Function(d) d.DayID = dayID).FirstOrDefault
        ' Only the presence of a matching row matters, and no other value on that row is read.
        Return (day IsNot Nothing)
    End Function

    ''' <summary>
    ''' Both times are moved onto the same fixed date, so comparisons and differences between them
    ''' depend only on the time of day.
    ''' </summary>
    Public Sub FixTimes()
        ' Each time is handled on its own, so a missing StopTime stays Nothing while StartTime is
        ' still fixed. For example, a start of 08:00 on one day and a stop of 17:30 on another
        ' both land on 1 January 1900, and their difference becomes 9 hours 30 minutes.
        If Me.StartTime.HasValue Then Me.StartTime = FixTime(Me.StartTime)
        ' Because of the HasValue guard, FixTime never receives an empty value from here, and
        ' FixTime's DateTime result widens back to Nullable on assignment.
        If Me.StopTime.HasValue Then Me.StopTime = FixTime(Me.StopTime)
    End Sub
    ''' <summary>
    ''' This keeps the hour, minute and second and drops both the original date and any fractional
    ''' seconds. For example, 14:35:20.750 on any day becomes 14:35:20 on 1 January 1900.
    ''' </summary>
    Private Function FixTime(time As DateTime?) As DateTime
        ' A Nullable(Of DateTime) with no value converts to an empty string here instead of
        ' throwing.
        Dim timeString As String = time.ToString

        ' In Visual Basic string comparison, Nothing and the empty string are treated as equal, so
        ' a time with no value takes the Else branch.
        If timeString <> Nothing Then
            ' The text is parsed with the current culture, so it is read back in the same format
            ' ToString produced. Each Parse call reads the same string, so all three calls yield
            ' the same value.
            Return New DateTime(1900, 1, 1, DateTime.Parse(timeString).Hour, DateTime.Parse(timeString).Minute, DateTime.Parse(timeString).Second)
        Else
            ' Returning Nothing from a function typed DateTime gives the type's default value,
            ' midnight on 1 January of year 1, rather than a null. FixTimes never reaches this
            ' branch because it checks HasValue first.
            Return Nothing
        End If
    End Function

#End Region

End Class
