' An Entity Framework entity for the CAREData model's ScheduleDetail type. It is a keyed row of
' times, hours, rates, co-pays, meal flags and other flags, with navigation links to a program, a
' schedule, a payment type, a rate type, two rate-book details and several child collections. Each
' scalar sits in a private backing field and is written only through its property setter. The
' setter wraps the write in ReportPropertyChanging and ReportPropertyChanged so that an
' ObjectContext tracking the object records the change. Navigation properties keep no fields. They
' read and write through the RelationshipManager, using relationship and role strings that must
' match the model's metadata exactly. The shared factory sets only the non-nullable scalars, so
' nullable values and relationships stay empty until assigned.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' With IsReference set to True, the data contract serializer writes each instance once and refers
''' back to it afterwards. A related entity that points back to this one can then serialize without
''' endless recursion.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleDetail")>
<DataContractAttribute(IsReference:=True)>
Public Class ScheduleDetail
    Inherits EntityObject

    #Region "Fields"
    ''' <summary>
    ''' Holds the entity key. The ID setter reports a change only when the new value differs,
    ''' because key changes are restricted on tracked entities.
    ''' </summary>
    Private _ID As Integer
    Private _Variable As Boolean
    ''' <summary>
    ''' Nullable fields start as Nothing and the factory never sets them. A freshly created detail
    ''' therefore has no start or stop time, hours, rates, co-pays or rate-book IDs until something
    ''' assigns them.
    ''' </summary>
    Private _StartTime As Date?
    Private _StopTime As Date?
    Private _Hours As Decimal?
    Private _WeeklyHours As Decimal?
    ''' <summary>
    ''' Boolean fields default to False and cannot be Nothing, which matches the IsNullable:=false
    ''' mapping on their properties.
    ''' </summary>
    Private _Evening As Boolean
    Private _Weekend As Boolean
    Private _FullTimeRate As Decimal?
    Private _PartTimeRate As Decimal?
    Private _FullTimeCoPay As Decimal?
    Private _PartTimeCoPay As Decimal?
    Private _FullFeeRate As Decimal?
    ''' <summary>
    ''' These nullable IDs are plain scalars in this class. The rate-book detail entities are
    ''' reached separately through the tblRateBookDetail and tblRateBookDetail1 navigation
    ''' properties, and nothing here copies values between the two.
    ''' </summary>
    Private _RateBookDetailID As Integer?
    Private _FullFeeRateBookDetailID As Integer?
    Private _Breakfast As Boolean
    Private _Lunch As Boolean
    Private _Snack As Boolean
    Private _Dinner As Boolean
    Private _FixedFee As Boolean
    #End Region

    #Region "Factory Method"
    ''' <summary>
    ''' Create a new ScheduleDetail object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="variable">Initial value of the Variable property.</param>
    Public Shared Function CreateScheduleDetail(
                        id As Integer, 
                        variable As Boolean, 
                        evening As Boolean, 
                        weekend As Boolean, 
                        breakfast As Boolean, 
                        lunch As Boolean, 
                        snack As Boolean, 
                        dinner As Boolean, 
                        fixedFee As Boolean) As ScheduleDetail
        ' Runs each property setter in turn, so each non-nullable value passes through the
        ' change-reporting path. For example, CreateScheduleDetail(0, False, False, False, False,
        ' False, False, False, False) raises no ID notification, because 0 equals the field's
        ' default. It does raise notifications for all eight Boolean properties, since their
        ' setters report unconditionally.
        Return New ScheduleDetail With {.ID = id, 
                        .Variable = variable, 
                        .Evening = evening, 
                        .Weekend = weekend, 
                        .Breakfast = breakfast, 
                        .Lunch = lunch, 
                        .Snack = snack, 
                        .Dinner = dinner, 
                        .FixedFee = fixedFee}
    End Function
    #End Region

    #Region "Primitive Properties"
    ''' <summary>
    ''' EntityKeyProperty:=true marks ID as the key that Entity Framework uses to identify this
    ''' object in the ObjectStateManager and to build its EntityKey.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=true, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Comparing first means that assigning the same key to an attached entity is a no-op.
            ' Entity Framework throws when ReportPropertyChanging is called for a key property of
            ' a tracked entity, so an unconditional report would fail even for an unchanged value.
            If (_ID <> value) Then
                ' The changing notification must come before the field write so the state manager
                ' can capture the original value. The changed notification after the write marks
                ' the property as modified.
                ReportPropertyChanging("ID")
                ' For a non-nullable value type, SetValidValue returns the value as given. It is
                ' kept for the same shape as the other setters.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsNullable:=false tells the model that the column requires a value. The Boolean type already
    ''' guarantees one on the client side.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property Variable() As Boolean
        Get
            Return _Variable
        End Get
        Set(value As Boolean)
            ' Unlike ID, this setter reports every assignment, including one that leaves the value
            ' unchanged. On a tracked entity, that can mark the property modified even when its
            ' value is the same.
            ReportPropertyChanging("Variable")
            _Variable = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Variable")
        End Set
    End Property

    ''' <summary>
    ''' IsNullable:=true allows Nothing, which the setter stores and reports like any other value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property StartTime() As Date?
        Get
            Return _StartTime
        End Get
        Set(value As Date?)
            ReportPropertyChanging("StartTime")
            ' SetValidValue passes a nullable Date through, Nothing included, so clearing
            ' StartTime is a valid assignment.
            _StartTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartTime")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property StopTime() As Date?
        Get
            Return _StopTime
        End Get
        Set(value As Date?)
            ' StopTime is stored independently of StartTime. This class does not check their
            ' order, so a stop before a start is accepted here.
            ReportPropertyChanging("StopTime")
            _StopTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopTime")
        End Set
    End Property

    ''' <summary>
    ''' Hours and WeeklyHours are separate nullable decimals. Neither is computed from the start and
    ''' stop times or from the other in this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property Hours() As Decimal?
        Get
            Return _Hours
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("Hours")
            ' The decimal is stored at whatever scale it arrives with. Any rounding to the
            ' column's precision happens outside this setter.
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property WeeklyHours() As Decimal?
        Get
            Return _WeeklyHours
        End Get
        Set(value As Decimal?)
            ' Same reporting pattern as Hours: every assignment, even an unchanged one, raises
            ' both notifications.
            ReportPropertyChanging("WeeklyHours")
            _WeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHours")
        End Set
    End Property

    ''' <summary>
    ''' Evening and Weekend are required Boolean flags that the factory sets at creation.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property Evening() As Boolean
        Get
            Return _Evening
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Evening")
            ' The field is written between the two notifications, as in every scalar setter, so
            ' listeners see the old value during changing and the new value after.
            _Evening = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Evening")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property Weekend() As Boolean
        Get
            Return _Weekend
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Weekend")
            _Weekend = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Weekend")
        End Set
    End Property

    ''' <summary>
    ''' The four rate and co-pay properties are nullable decimals. Nothing stands for no value,
    ''' which is distinct from a stored zero.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property FullTimeRate() As Decimal?
        Get
            Return _FullTimeRate
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("FullTimeRate")
            ' Reporting uses the literal "FullTimeRate". The string must match the property name,
            ' or the state manager cannot find the member being changed.
            _FullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property PartTimeRate() As Decimal?
        Get
            Return _PartTimeRate
        End Get
        Set(value As Decimal?)
            ' PartTimeRate follows the same path as FullTimeRate but stands alone; no value here
            ' is derived from the other.
            ReportPropertyChanging("PartTimeRate")
            _PartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property FullTimeCoPay() As Decimal?
        Get
            Return _FullTimeCoPay
        End Get
        Set(value As Decimal?)
            ' FullTimeCoPay, like the rates, may be Nothing and is never defaulted by the factory.
            ReportPropertyChanging("FullTimeCoPay")
            _FullTimeCoPay = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeCoPay")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property PartTimeCoPay() As Decimal?
        Get
            Return _PartTimeCoPay
        End Get
        Set(value As Decimal?)
            ' The PartTimeCoPay setter repeats the notify, write, notify order shared by every
            ' scalar property in the class.
            ReportPropertyChanging("PartTimeCoPay")
            _PartTimeCoPay = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeCoPay")
        End Set
    End Property

    ''' <summary>
    ''' FullFeeRate is a nullable decimal, kept apart from the full-time and part-time rates above.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property FullFeeRate() As Decimal?
        Get
            Return _FullFeeRate
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("FullFeeRate")
            _FullFeeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRate")
        End Set
    End Property

    ''' <summary>
    ''' RateBookDetailID is a nullable integer scalar. Setting it does not by itself load or attach
    ''' a RateBookDetail through this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property RateBookDetailID() As Integer?
        Get
            Return _RateBookDetailID
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("RateBookDetailID")
            _RateBookDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateBookDetailID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property FullFeeRateBookDetailID() As Integer?
        Get
            Return _FullFeeRateBookDetailID
        End Get
        Set(value As Integer?)
            ' The FullFeeRateBookDetailID setter reports like any scalar. The matching navigation
            ' property is tblRateBookDetail1, reached through the FullFee relationship.
            ReportPropertyChanging("FullFeeRateBookDetailID")
            _FullFeeRateBookDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRateBookDetailID")
        End Set
    End Property

    ''' <summary>
    ''' The four meal properties are required Booleans set by the factory. Each one is reported on
    ''' every assignment.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property Breakfast() As Boolean
        Get
            Return _Breakfast
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Breakfast")
            _Breakfast = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Breakfast")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property Lunch() As Boolean
        Get
            Return _Lunch
        End Get
        Set(value As Boolean)
            ' The Lunch setter follows the same pattern as Breakfast, with its own property name
            ' string.
            ReportPropertyChanging("Lunch")
            _Lunch = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Lunch")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property Snack() As Boolean
        Get
            Return _Snack
        End Get
        Set(value As Boolean)
            ' The name passed to ReportPropertyChanging and ReportPropertyChanged must be
            ' identical, here "Snack", for the pair to refer to the same member.
            ReportPropertyChanging("Snack")
            _Snack = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Snack")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property Dinner() As Boolean
        Get
            Return _Dinner
        End Get
        Set(value As Boolean)
            ' The Dinner setter follows the same pattern: change notification, stored value, then
            ' changed notification.
            ReportPropertyChanging("Dinner")
            _Dinner = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Dinner")
        End Set
    End Property

    ''' <summary>
    ''' FixedFee is the last required Boolean and the last argument of the factory.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property FixedFee() As Boolean
        Get
            Return _FixedFee
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("FixedFee")
            _FixedFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FixedFee")
        End Set
    End Property
    #End Region

    #Region "Navigation Properties"
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from walking into related
    ''' entities. DataMember keeps the relationship in data contract serialization, where
    ''' IsReference handles cycles.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tblProgram", "tblProgram")>
    Public Property Program() As Program
        Get
            ' Value returns Nothing when no Program is related or the reference has not been
            ' loaded. Callers must check for Nothing before use.
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblScheduleDetail_tblProgram", "tblProgram").Value
        End Get
        Set(value As Program)
            ' Assigning Value on a tracked entity changes the relationship in the state manager.
            ' Assigning Nothing removes it rather than deleting the Program.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblScheduleDetail_tblProgram", "tblProgram").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(false) hides the raw EntityReference from designers and property grids, so binding
    ''' tools show the Program property instead.
    ''' </summary>
    <BrowsableAttribute(false), DataMemberAttribute()>
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            ' Returns the EntityReference object itself. Its Load method and IsLoaded flag are
            ' available to fetch or test the related Program explicitly.
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblScheduleDetail_tblProgram", "tblProgram")
        End Get
        Set(value As EntityReference(Of Program))
            ' A Nothing value is ignored, leaving any existing reference untouched. This setter
            ' exists mainly so a deserializer can hand back a reference object.
            If (value IsNot Nothing) Then
                ' InitializeRelatedReference wires the supplied reference into this entity's
                ' RelationshipManager under the same relationship and role names the getter uses.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblScheduleDetail_tblProgram", "tblProgram", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The attribute gives namespace and relationship name separately, while the code joins them as
    ''' "CAREData.FK_tblScheduleDetail_tblSchedule". Both must name the same relationship in the
    ''' model.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tblSchedule", "Schedule")>
    Public Property Schedule() As Schedule
        Get
            ' Value returns Nothing when the Schedule has not been loaded or attached.
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblScheduleDetail_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            ' Setting a Schedule here updates the relationship only. It does not touch any scalar
            ' property on this object.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblScheduleDetail_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    <BrowsableAttribute(false), DataMemberAttribute()>
    Public Property ScheduleReference() As EntityReference(Of Schedule)
        Get
            ' The reference object is created by the RelationshipManager on request, so this
            ' getter does not return Nothing.
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblScheduleDetail_tblSchedule", "Schedule")
        End Get
        Set(value As EntityReference(Of Schedule))
            ' Skipping Nothing keeps a deserializer that sends no reference from clearing the one
            ' already held.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblScheduleDetail_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tlkpPaymentType", "PaymentType")>
    Public Property PaymentType() As PaymentType
        Get
            ' Value reads through the relationship "FK_tblScheduleDetail_tlkpPaymentType" with the
            ' role "PaymentType". A misspelled role string fails at runtime, not at compile time.
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblScheduleDetail_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(value As PaymentType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblScheduleDetail_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designers like the other Reference properties. It gives access to Load for the
    ''' PaymentType.
    ''' </summary>
    <BrowsableAttribute(false), DataMemberAttribute()>
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblScheduleDetail_tlkpPaymentType", "PaymentType")
        End Get
        Set(value As EntityReference(Of PaymentType))
            ' A Nothing reference is ignored, consistent with every Reference setter in this
            ' class.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblScheduleDetail_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tlkpRateType", "RateType")>
    Public Property RateType() As RateType
        Get
            ' RateType follows the same reference pattern as PaymentType, using its own
            ' relationship name.
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblScheduleDetail_tlkpRateType", "RateType").Value
        End Get
        Set(value As RateType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblScheduleDetail_tlkpRateType", "RateType").Value = value
        End Set
    End Property

    <BrowsableAttribute(false), DataMemberAttribute()>
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblScheduleDetail_tlkpRateType", "RateType")
        End Get
        Set(value As EntityReference(Of RateType))
            ' A Nothing value is skipped, so the RateType reference already held by the
            ' RelationshipManager stays in place.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblScheduleDetail_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The collection is exposed through a relationship whose role is "ProviderPaymentEntry". The
    ''' property name and role differ in form, and only the role string must match the model.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblScheduleDetail", "ProviderPaymentEntry")>
    Public Property ProviderPaymentEntries() As EntityCollection(Of ProviderPaymentEntry)
        Get
            ' GetRelatedCollection creates the collection on first request, so this getter does
            ' not return Nothing. On an attached entity it holds only rows already loaded, unless
            ' Load, an Include query or lazy loading fills it.
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblScheduleDetail", "ProviderPaymentEntry")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentEntry))
            ' A Nothing collection is ignored. A non-null one is installed through
            ' InitializeRelatedCollection, which is the path a deserializer uses to restore the
            ' children.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblScheduleDetail", "ProviderPaymentEntry", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The role string "tblFamilyFeeResult" is used as it stands. It must match the model even
    ''' though it does not match the FamilyFeeEntry type name.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeResult_tblScheduleDetail", "tblFamilyFeeResult")>
    Public Property FamilyFeeEntries() As EntityCollection(Of FamilyFeeEntry)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblScheduleDetail", "tblFamilyFeeResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeEntry))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblScheduleDetail", "tblFamilyFeeResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Items reached here belong to the relationship
    ''' "FK_tblProviderPaymentQueue_tblScheduleDetail". Adding to or removing from the collection on
    ''' a tracked entity changes that relationship.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblScheduleDetail", "tblProviderPaymentQueue")>
    Public Property ProviderPaymentQueues() As EntityCollection(Of ProviderPaymentQueueItem)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblScheduleDetail", "tblProviderPaymentQueue")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentQueueItem))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblScheduleDetail", "tblProviderPaymentQueue", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ScheduleDetailDays uses the role "tlnkScheduleDetailDay". Like every collection here, it is
    ''' read and written only through the RelationshipManager.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkScheduleDetailDay_tblScheduleDetail", "tlnkScheduleDetailDay")>
    Public Property ScheduleDetailDays() As EntityCollection(Of ScheduleDetailDay)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedCollection(Of ScheduleDetailDay)("CAREData.FK_tlnkScheduleDetailDay_tblScheduleDetail", "tlnkScheduleDetailDay")
        End Get
        Set(value As EntityCollection(Of ScheduleDetailDay))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetailDay)("CAREData.FK_tlnkScheduleDetailDay_tblScheduleDetail", "tlnkScheduleDetailDay", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property keeps the name tblAPLedgers while holding ProviderPaymentHistoryItem objects.
    ''' Code should rely on the type, not the name.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblScheduleDetail", "tblAPLedger")>
    Public Property tblAPLedgers() As EntityCollection(Of ProviderPaymentHistoryItem)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblScheduleDetail", "tblAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryItem))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblScheduleDetail", "tblAPLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' RateBookDetail is reached through two relationships with the same target role. This property
    ''' uses "FK_tblScheduleDetail_tblRateBookDetail", and only the relationship name tells it apart
    ''' from tblRateBookDetail1.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tblRateBookDetail", "tblRateBookDetail")>
    Public Property tblRateBookDetail() As RateBookDetail
        Get
            ' Value returns Nothing until a RateBookDetail is attached or loaded through this
            ' relationship.
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail", "tblRateBookDetail").Value
        End Get
        Set(value As RateBookDetail)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail", "tblRateBookDetail").Value = value
        End Set
    End Property

    <BrowsableAttribute(false), DataMemberAttribute()>
    Public Property tblRateBookDetailReference() As EntityReference(Of RateBookDetail)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail", "tblRateBookDetail")
        End Get
        Set(value As EntityReference(Of RateBookDetail))
            ' A Nothing reference is skipped, as in every Reference setter in this class.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateBookDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail", "tblRateBookDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the "_FullFee" relationship to RateBookDetail. Setting it leaves tblRateBookDetail
    ''' unchanged, because the two references are tracked independently.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tblRateBookDetail_FullFee", "tblRateBookDetail")>
    Public Property tblRateBookDetail1() As RateBookDetail
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail_FullFee", "tblRateBookDetail").Value
        End Get
        Set(value As RateBookDetail)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail_FullFee", "tblRateBookDetail").Value = value
        End Set
    End Property

    <BrowsableAttribute(false), DataMemberAttribute()>
    Public Property tblRateBookDetail1Reference() As EntityReference(Of RateBookDetail)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail_FullFee", "tblRateBookDetail")
        End Get
        Set(value As EntityReference(Of RateBookDetail))
            ' The FullFee reference is initialized only from a non-null value, like every other
            ' reference setter.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateBookDetail)("CAREData.FK_tblScheduleDetail_tblRateBookDetail_FullFee", "tblRateBookDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The collection reached through "FK_tblAttendanceHistoryDetail_tblScheduleDetail" holds
    ''' AttendanceHistoryDetailItem objects. It stays empty until loaded on an attached entity.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistoryDetail_tblScheduleDetail", "tblAttendanceHistoryDetail")>
    Public Property tblAttendanceHistoryDetails() As EntityCollection(Of AttendanceHistoryDetailItem)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedCollection(Of AttendanceHistoryDetailItem)("CAREData.FK_tblAttendanceHistoryDetail_tblScheduleDetail", "tblAttendanceHistoryDetail")
        End Get
        Set(value As EntityCollection(Of AttendanceHistoryDetailItem))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceHistoryDetailItem)("CAREData.FK_tblAttendanceHistoryDetail_tblScheduleDetail", "tblAttendanceHistoryDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Adjustment items are linked through their own relationship, separate from the
    ''' FamilyFeeEntries collection, even though both concern family fees by name.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblScheduleDetail", "tblFamilyFeeAdjustmentResult")>
    Public Property tblFamilyFeeAdjustmentResults() As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblScheduleDetail", "tblFamilyFeeAdjustmentResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeAdjustmentItem))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblScheduleDetail", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' tarcAPLedgers holds ProviderPaymentHistoryArchiveItem objects through a relationship
    ''' distinct from the tblAPLedgers one, so items in one collection do not appear in the other.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblScheduleDetail", "tarcAPLedger")>
    Public Property tarcAPLedgers() As EntityCollection(Of ProviderPaymentHistoryArchiveItem)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblScheduleDetail", "tarcAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryArchiveItem))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblScheduleDetail", "tarcAPLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last collection uses the relationship
    ''' "FK_tblFamilyFeeProjectionResult_tblScheduleDetail". Like the others, it is created on first
    ''' access, and a Nothing assignment is ignored.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblScheduleDetail", "tblFamilyFeeProjectionResult")>
    Public Property tblFamilyFeeProjectionResults() As EntityCollection(Of FamilyFeeProjectionResult)
        Get
            Return (CType(Me, IEntityWithRelationships)).RelationshipManager.GetRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblScheduleDetail", "tblFamilyFeeProjectionResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeProjectionResult))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblScheduleDetail", "tblFamilyFeeProjectionResult", value)
            End If
        End Set
    End Property
    #End Region

End Class
