' Defines the Program entity of the CAREData Entity Framework model as an EntityObject whose
' values and relationships an object context tracks. Each scalar property keeps its value in a
' private backing field and wraps the assignment in ReportPropertyChanging and
' ReportPropertyChanged, so the change tracker can capture the old value before the field changes
' and record the modification afterwards. The navigation properties keep no field of their own;
' each asks the entity's RelationshipManager for the EntityCollection identified by a relationship
' name and a target role name, and those strings must match the model. CreateProgram is the one
' place that sets the four non-nullable columns together before a new instance is added to a
' context.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable allows binary serialization, EdmEntityTypeAttribute binds the class to the Program
''' type in the CAREData conceptual model, and IsReference:=True makes the data contract serializer
''' write each object once and refer back to it, so cycles such as Program to Child and back to
''' Program serialize without endless recursion.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Program")>
<DataContract(IsReference:=True)>
Public Class Program
    Inherits EntityObject

    ''' <summary>
    ''' Only the four properties marked IsNullable:=False are parameters, so a caller cannot forget
    ''' one. For example, CreateProgram(5, False, 2, True) returns a detached Program with ID 5,
    ''' Inactive False, RMRDescriptionID 2 and UseProviderRMR True. Every nullable property is left
    ''' as Nothing and every collection starts empty. Nothing reaches the database until the
    ''' instance is added to a context and saved.
    ''' </summary>
    Public Shared Function CreateProgram(ByVal id As Integer, ByVal inactive As Boolean, ByVal rMRDescriptionID As Integer, ByVal useProviderRMR As Boolean) As Program
        ' The new instance is not attached to any context, so the change notifications raised by
        ' the assignments below have no tracker to update yet.
        Dim newProgram As Program = New Program()

        ' Assignment goes through the property rather than the field, so any validation and
        ' notification in the setters also applies here. Because _ID starts at 0, passing id 0 is
        ' skipped by the equality guard in the ID setter and leaves the field at 0 without raising
        ' notifications.
        newProgram.ID = id
        ' Inactive has no guard in its setter, so this assignment raises notifications even when
        ' the argument is False, the field's starting value.
        newProgram.Inactive = inactive
        newProgram.RMRDescriptionID = rMRDescriptionID
        newProgram.UseProviderRMR = useProviderRMR
        Return newProgram
    End Function

    ''' <summary>
    ''' EntityKeyProperty:=True makes ID the entity key, so the context identifies this Program by
    ''' ID, and two tracked instances may not share one ID.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            ' The getter returns the field directly; no change tracking is involved in a read.
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Only the key property compares before assigning. Setting the same ID again, as can
            ' happen when an instance is copied or rebuilt, raises no notifications at all; a real
            ' change to the key of an entity the context already tracks is refused by the change
            ' tracker inside ReportPropertyChanging.
            If _ID <> value Then
                ' The Changing call must come before the field is written so the tracker can
                ' record the original value; swapping the order would lose it.
                ReportPropertyChanging("ID")
                ' For a value type such as Integer, SetValidValue returns its argument unchanged,
                ' because an Integer can never be Nothing.
                _ID = StructuralObject.SetValidValue(value)
                ' Raising Changed after the write lets the tracker and any PropertyChanged
                ' listeners read the new value.
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key; it is written only through the ID setter.
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' Nullable string column. Every string setter in this class passes True as the second argument
    ''' of SetValidValue, so Nothing is stored as is instead of being rejected.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            ' Returns Nothing when no name has been set or loaded.
            Return _Name
        End Get
        Set(ByVal value As String)
            ' Unlike the ID setter, no equality check comes first, so assigning the current value
            ' again still raises both notifications.
            ReportPropertyChanging("Name")
            ' The True argument allows Nothing. If it were False, SetValidValue would throw a
            ' ConstraintException for Nothing, which would break callers that clear the name.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for Name; it starts as Nothing.
    ''' </summary>
    Private _Name As String

    ''' <summary>
    ''' Nullable string column, handled in the same way as Name.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Department() As String
        Get
            Return _Department
        End Get
        Set(ByVal value As String)
            ' Same sequence as every scalar setter here: announce the change, store the value,
            ' then confirm it.
            ReportPropertyChanging("Department")
            ' An empty string and Nothing are both accepted and stored as given; SetValidValue
            ' with True changes neither.
            _Department = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Department")
        End Set
    End Property
    Private _Department As String

    ''' <summary>
    ''' Nullable string column; the setter keeps the same Changing, store, Changed order.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CostCenter() As String
        Get
            Return _CostCenter
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CostCenter")
            ' Any string is stored unchanged, including Nothing.
            _CostCenter = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CostCenter")
        End Set
    End Property
    Private _CostCenter As String

    ''' <summary>
    ''' Decimal column that may be Nothing. The value is stored exactly as given, with no range
    ''' check in this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MaxAgeLimit() As Nullable(Of Decimal)
        Get
            Return _MaxAgeLimit
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Assigning Nothing also raises both notifications, so clearing the limit is tracked
            ' as a change like any other value.
            ReportPropertyChanging("MaxAgeLimit")
            ' The Nullable(Of Decimal) overload of SetValidValue returns its argument, so Nothing
            ' and any decimal pass through.
            _MaxAgeLimit = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MaxAgeLimit")
        End Set
    End Property
    ''' <summary>
    ''' A new instance starts with no limit, because the field begins as Nothing.
    ''' </summary>
    Private _MaxAgeLimit As Nullable(Of Decimal)

    ''' <summary>
    ''' Nullable decimal column stored as given; no total is computed here from related rows.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TotalEncumb() As Nullable(Of Decimal)
        Get
            Return _TotalEncumb
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Notifications surround the write so the tracker sees both the old and the new
            ' amount.
            ReportPropertyChanging("TotalEncumb")
            _TotalEncumb = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalEncumb")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing until it is loaded or set.
    ''' </summary>
    Private _TotalEncumb As Nullable(Of Decimal)

    ''' <summary>
    ''' Nullable string column. No uniqueness is enforced in this class, so two Programs can share
    ''' the same Code as far as this code is concerned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Code")
            ' Nothing is allowed because of the True argument.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    ''' <summary>
    ''' Nullable integer column that is stored only as a number. No navigation property in this
    ''' class resolves it to another entity, and setting it does not change ProgramGroupPrograms.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramGroupID() As Nullable(Of Integer)
        Get
            Return _ProgramGroupID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("ProgramGroupID")
            ' Nothing is passed through; SetValidValue does no lookup or range check on the id.
            _ProgramGroupID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramGroupID")
        End Set
    End Property
    Private _ProgramGroupID As Nullable(Of Integer)

    ''' <summary>
    ''' Nullable decimal column; any value, including zero or a negative number, is stored
    ''' unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ReimbursementRate() As Nullable(Of Decimal)
        Get
            Return _ReimbursementRate
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ReimbursementRate")
            ' Stored exactly as given; no rounding or scaling takes place here.
            _ReimbursementRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReimbursementRate")
        End Set
    End Property
    Private _ReimbursementRate As Nullable(Of Decimal)

    ''' <summary>
    ''' Nullable integer column stored as a plain number. No navigation property resolves it, so no
    ''' related entity is checked when it is set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyFeeSpecialistID() As Nullable(Of Integer)
        Get
            Return _FamilyFeeSpecialistID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("FamilyFeeSpecialistID")
            ' Nothing clears the value and is tracked as a change.
            _FamilyFeeSpecialistID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeSpecialistID")
        End Set
    End Property
    Private _FamilyFeeSpecialistID As Nullable(Of Integer)

    ''' <summary>
    ''' Non-nullable Boolean column, one of the four values CreateProgram requires.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Inactive() As Boolean
        Get
            Return _Inactive
        End Get
        Set(ByVal value As Boolean)
            ' Always raises both notifications, even when the flag already holds the new value.
            ReportPropertyChanging("Inactive")
            _Inactive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Inactive")
        End Set
    End Property
    ''' <summary>
    ''' Defaults to False on a new instance until it is set or loaded.
    ''' </summary>
    Private _Inactive As Boolean

    ''' <summary>
    ''' Non-nullable integer column required by CreateProgram. Zero is accepted here like any other
    ''' value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RMRDescriptionID() As Integer
        Get
            Return _RMRDescriptionID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("RMRDescriptionID")
            ' An Integer cannot be Nothing, so SetValidValue simply returns the value.
            _RMRDescriptionID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RMRDescriptionID")
        End Set
    End Property
    Private _RMRDescriptionID As Integer

    ''' <summary>
    ''' Non-nullable Boolean column required by CreateProgram.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property UseProviderRMR() As Boolean
        Get
            Return _UseProviderRMR
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("UseProviderRMR")
            ' Stored unchanged. This class does not read this flag, and setting it changes no
            ' other property.
            _UseProviderRMR = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UseProviderRMR")
        End Set
    End Property
    Private _UseProviderRMR As Boolean

    ''' <summary>
    ''' Nullable integer column stored as a plain number; no schedule entity is loaded or checked
    ''' when it is set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyFeeSchedule() As Nullable(Of Integer)
        Get
            Return _FamilyFeeSchedule
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("FamilyFeeSchedule")
            ' Nothing is passed through and tracked as a change.
            _FamilyFeeSchedule = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeSchedule")
        End Set
    End Property
    Private _FamilyFeeSchedule As Nullable(Of Integer)

    ''' <summary>
    ''' Nullable string column stored as given, with no format check.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property GLNumber() As String
        Get
            Return _GLNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("GLNumber")
            ' The True argument allows Nothing; an empty string is kept as an empty string.
            _GLNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("GLNumber")
        End Set
    End Property
    Private _GLNumber As String

    ''' <summary>
    ''' Nullable string column kept separate from Code, so each can be set without affecting the
    ''' other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DisplayCode() As String
        Get
            Return _DisplayCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DisplayCode")
            ' Stored unchanged, including Nothing.
            _DisplayCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DisplayCode")
        End Set
    End Property
    Private _DisplayCode As String

    ''' <summary>
    ''' Nullable count of months stored as given. Zero, negative values and Nothing are all accepted
    ''' by this setter.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AdditionalMonthsForCalculation() As Nullable(Of Integer)
        Get
            Return _AdditionalMonthsForCalculation
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("AdditionalMonthsForCalculation")
            ' SetValidValue returns the Nullable(Of Integer) unchanged.
            _AdditionalMonthsForCalculation = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AdditionalMonthsForCalculation")
        End Set
    End Property
    Private _AdditionalMonthsForCalculation As Nullable(Of Integer)

    ''' <summary>
    ''' Nullable date column. Start and stop are stored in separate fields and each setter handles
    ''' only its own value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ContractServicePeriodStartDate() As Nullable(Of Date)
        Get
            Return _ContractServicePeriodStartDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("ContractServicePeriodStartDate")
            ' The time part of the Date is kept as given; nothing here truncates it to the day.
            _ContractServicePeriodStartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ContractServicePeriodStartDate")
        End Set
    End Property
    Private _ContractServicePeriodStartDate As Nullable(Of Date)

    ''' <summary>
    ''' Nullable date column paired with ContractServicePeriodStartDate; setting one does not read
    ''' or change the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ContractServicePeriodStopDate() As Nullable(Of Date)
        Get
            Return _ContractServicePeriodStopDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("ContractServicePeriodStopDate")
            ' Nothing is stored as is, so an open-ended period can be represented without a value.
            _ContractServicePeriodStopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ContractServicePeriodStopDate")
        End Set
    End Property
    Private _ContractServicePeriodStopDate As Nullable(Of Date)

    ''' <summary>
    ''' Nullable integer column stored as a plain number; no related entity is resolved from it in
    ''' this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOATypeID() As Nullable(Of Integer)
        Get
            Return _NOATypeID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("NOATypeID")
            ' Nothing is passed through and tracked as a change.
            _NOATypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NOATypeID")
        End Set
    End Property
    Private _NOATypeID As Nullable(Of Integer)

    ''' <summary>
    ''' XmlIgnore and SoapIgnore leave the collection out of XML and SOAP serialization, while
    ''' DataMember keeps it in data contract serialization, where IsReference on the class lets the
    ''' back-references from each Child resolve.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tblProgram", "Child")>
    Public Property ChildDefaultPrograms() As EntityCollection(Of Child)
        Get
            ' GetRelatedCollection finds the collection for relationship
            ' CAREData.FK_tblChild_tblProgram and role Child, and creates an empty one on first
            ' use. The getter therefore returns an EntityCollection and not Nothing.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Child)("CAREData.FK_tblChild_tblProgram", "Child")
        End Get
        Set(value As EntityCollection(Of Child))
            ' Nothing is ignored, so a serializer that writes Nothing leaves the existing
            ' collection in place instead of detaching it.
            If (value IsNot Nothing) Then
                ' InitializeRelatedCollection attaches a collection that was built elsewhere, such
                ' as during deserialization, under the same relationship and role that the getter
                ' uses. The two string pairs must stay identical, or the getter and setter would
                ' refer to different ends.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Child)("CAREData.FK_tblChild_tblProgram", "Child", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The target role is tblScheduleDetail, not the class name ScheduleDetail. Role names come
    ''' from the model, so a lookup by class name would not find the relationship end.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tblProgram", "tblScheduleDetail")>
    Public Property ScheduleDetails() As EntityCollection(Of ScheduleDetail)
        Get
            ' Returns the ScheduleDetail rows whose foreign key refers to this Program in the
            ' FK_tblScheduleDetail_tblProgram relationship.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tblProgram", "tblScheduleDetail")
        End Get
        Set(value As EntityCollection(Of ScheduleDetail))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tblProgram", "tblScheduleDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The relationship is named after timesheet results, but its target type is
    ''' ProviderPaymentEntry with the role ProviderPaymentEntry.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblProgram", "ProviderPaymentEntry")>
    Public Property ProviderPaymentEntries() As EntityCollection(Of ProviderPaymentEntry)
        Get
            ' Role ProviderPaymentEntry matches the class name here, unlike most roles in this
            ' class.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblProgram", "ProviderPaymentEntry")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentEntry))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblProgram", "ProviderPaymentEntry", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The FamilyFeeEntry collection is reached through the relationship and role named
    ''' tblFamilyFeeResult, so renaming the class does not change these strings.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeResult_tblProgram", "tblFamilyFeeResult")>
    Public Property FamilyFeeEntries() As EntityCollection(Of FamilyFeeEntry)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblProgram", "tblFamilyFeeResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeEntry))
            ' A Nothing value is ignored, in the same way as for every other collection setter
            ' here.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblProgram", "tblFamilyFeeResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Queue items are reached through role tblProviderPaymentQueue. This collection is separate
    ''' from ProviderPaymentEntries, so an item in one is not added to the other.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblProgram", "tblProviderPaymentQueue")>
    Public Property ProviderPaymentQueues() As EntityCollection(Of ProviderPaymentQueueItem)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblProgram", "tblProviderPaymentQueue")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentQueueItem))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblProgram", "tblProviderPaymentQueue", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property keeps the model's role name tlnkFamilyST101 as its name, while the element type
    ''' is FamilyCalWorksHistory_Detail.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyST101_tblProgram", "tlnkFamilyST101")>
    Public Property tlnkFamilyST101() As EntityCollection(Of FamilyCalWorksHistory_Detail)
        Get
            ' The relationship string and the role string both repeat tlnkFamilyST101, and the
            ' setter below must use the same pair.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyCalWorksHistory_Detail)("CAREData.FK_tlnkFamilyST101_tblProgram", "tlnkFamilyST101")
        End Get
        Set(value As EntityCollection(Of FamilyCalWorksHistory_Detail))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyCalWorksHistory_Detail)("CAREData.FK_tlnkFamilyST101_tblProgram", "tlnkFamilyST101", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This relationship is separate from the one behind ScheduleDetails. Rows in
    ''' ScheduleDetailTemp link to this Program through their own foreign key, and moving data
    ''' between the two collections is not done here.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tblProgram", "tmpScheduleDetail")>
    Public Property ScheduleDetailsTemp() As EntityCollection(Of ScheduleDetailTemp)
        Get
            ' Uses role tmpScheduleDetail of relationship FK_tmpScheduleDetail_tblProgram.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tblProgram", "tmpScheduleDetail")
        End Get
        Set(value As EntityCollection(Of ScheduleDetailTemp))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tblProgram", "tmpScheduleDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ChildProgram link rows are reached here. This is a different relationship from
    ''' ChildDefaultPrograms, so a Child can appear through either path or through both.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildProgram_tblProgram", "tlnkChildProgram")>
    Public Property ChildPrograms() As EntityCollection(Of ChildProgram)
        Get
            ' Uses role tlnkChildProgram; getter and setter share the relationship and role
            ' strings.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildProgram)("CAREData.FK_tlnkChildProgram_tblProgram", "tlnkChildProgram")
        End Get
        Set(value As EntityCollection(Of ChildProgram))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildProgram)("CAREData.FK_tlnkChildProgram_tblProgram", "tlnkChildProgram", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' FamilyFeeHistoryItem rows are reached through the tblARLedger relationship. Archived rows of
    ''' the same kind are in tarcARLedgers.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tblProgram", "tblARLedger")>
    Public Property FamilyFeeHistoryItems() As EntityCollection(Of FamilyFeeHistoryItem)
        Get
            ' The role name tblARLedger differs from the element type FamilyFeeHistoryItem; the
            ' string, not the type, selects the end.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tblProgram", "tblARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryItem))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tblProgram", "tblARLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' CashReceiptEntry rows are reached through the relationship and role named
    ''' tblCashReceiptResult.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCashReceiptResult_tblProgram", "tblCashReceiptResult")>
    Public Property CashReceiptEntryItems() As EntityCollection(Of CashReceiptEntry)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CashReceiptEntry)("CAREData.FK_tblCashReceiptResult_tblProgram", "tblCashReceiptResult")
        End Get
        Set(value As EntityCollection(Of CashReceiptEntry))
            ' Ignoring Nothing keeps a collection that is already initialized when a serializer
            ' writes a missing member as Nothing.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CashReceiptEntry)("CAREData.FK_tblCashReceiptResult_tblProgram", "tblCashReceiptResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ProviderPaymentHistoryItem rows are reached through the tblAPLedger relationship. Archived
    ''' rows are in tarcAPLedgers, a different relationship and type.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblProgram", "tblAPLedger")>
    Public Property ProviderPaymentHistoryItems() As EntityCollection(Of ProviderPaymentHistoryItem)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblProgram", "tblAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryItem))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblProgram", "tblAPLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' FamilyFeeQueueItem rows are reached through role tblFamilyFeeQueue, separate from the
    ''' provider payment queue above.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tblProgram", "tblFamilyFeeQueue")>
    Public Property FamilyFeeQueueItems() As EntityCollection(Of FamilyFeeQueueItem)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tblProgram", "tblFamilyFeeQueue")
        End Get
        Set(value As EntityCollection(Of FamilyFeeQueueItem))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tblProgram", "tblFamilyFeeQueue", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ProgramGroupProgram link rows are reached here. They are a separate relationship from the
    ''' scalar ProgramGroupID, and changing one does not update the other.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProgramGroupProgram_tblProgram", "tlnkProgramGroupProgram")>
    Public Property ProgramGroupPrograms() As EntityCollection(Of ProgramGroupProgram)
        Get
            ' Uses role tlnkProgramGroupProgram of FK_tlnkProgramGroupProgram_tblProgram.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProgramGroupProgram)("CAREData.FK_tlnkProgramGroupProgram_tblProgram", "tlnkProgramGroupProgram")
        End Get
        Set(value As EntityCollection(Of ProgramGroupProgram))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProgramGroupProgram)("CAREData.FK_tlnkProgramGroupProgram_tblProgram", "tlnkProgramGroupProgram", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' AttendanceSheet rows are reached through the relationship and role named tblTimeSheet.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheet_tblProgram", "tblTimeSheet")>
    Public Property AttendanceSheets() As EntityCollection(Of AttendanceSheet)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceSheet)("CAREData.FK_tblTimeSheet_tblProgram", "tblTimeSheet")
        End Get
        Set(value As EntityCollection(Of AttendanceSheet))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceSheet)("CAREData.FK_tblTimeSheet_tblProgram", "tblTimeSheet", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' AttendanceSheetStatusGroupProgram link rows are reached through role
    ''' tlnkTimeSheetStatusGroupProgram.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkTimeSheetStatusGroupProgram_tblProgram", "tlnkTimeSheetStatusGroupProgram")>
    Public Property AttendanceSheetStatusGroupPrograms() As EntityCollection(Of AttendanceSheetStatusGroupProgram)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceSheetStatusGroupProgram)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tblProgram", "tlnkTimeSheetStatusGroupProgram")
        End Get
        Set(value As EntityCollection(Of AttendanceSheetStatusGroupProgram))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceSheetStatusGroupProgram)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tblProgram", "tlnkTimeSheetStatusGroupProgram", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' AccountCode rows are reached through role tlkpAccountCode of FK_tlkpAccountCode_tblProgram.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpAccountCode_tblProgram", "tlkpAccountCode")>
    Public Property AccountCodes() As EntityCollection(Of AccountCode)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountCode)("CAREData.FK_tlkpAccountCode_tblProgram", "tlkpAccountCode")
        End Get
        Set(value As EntityCollection(Of AccountCode))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountCode)("CAREData.FK_tlkpAccountCode_tblProgram", "tlkpAccountCode", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ScheduleFixedFee rows are reached through the relationship and role named tblScheduleFee.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleFee_tblProgram", "tblScheduleFee")>
    Public Property ScheduleFixedFees() As EntityCollection(Of ScheduleFixedFee)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleFixedFee)("CAREData.FK_tblScheduleFee_tblProgram", "tblScheduleFee")
        End Get
        Set(value As EntityCollection(Of ScheduleFixedFee))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleFixedFee)("CAREData.FK_tblScheduleFee_tblProgram", "tblScheduleFee", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' FullTimeCutoffByProgram rows are reached through role tlkpFTCutoffProgram.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpFTCutoffProgram_tblProgram", "tlkpFTCutoffProgram")>
    Public Property FullTimeCutoffsByPrograms() As EntityCollection(Of FullTimeCutoffByProgram)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FullTimeCutoffByProgram)("CAREData.FK_tlkpFTCutoffProgram_tblProgram", "tlkpFTCutoffProgram")
        End Get
        Set(value As EntityCollection(Of FullTimeCutoffByProgram))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FullTimeCutoffByProgram)("CAREData.FK_tlkpFTCutoffProgram_tblProgram", "tlkpFTCutoffProgram", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property keeps the model name tlkpNOATemplates while its element type is
    ''' FamilyNOATemplate.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpNOATemplate_tblProgram", "tlkpNOATemplate")>
    Public Property tlkpNOATemplates() As EntityCollection(Of FamilyNOATemplate)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOATemplate)("CAREData.FK_tlkpNOATemplate_tblProgram", "tlkpNOATemplate")
        End Get
        Set(value As EntityCollection(Of FamilyNOATemplate))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOATemplate)("CAREData.FK_tlkpNOATemplate_tblProgram", "tlkpNOATemplate", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' RateBookDetailDescription rows are reached through role tlkpRateBookDetailDescription.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRateBookDetailDescription_tblProgram", "tlkpRateBookDetailDescription")>
    Public Property tlkpRateBookDetailDescriptions() As EntityCollection(Of RateBookDetailDescription)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RateBookDetailDescription)("CAREData.FK_tlkpRateBookDetailDescription_tblProgram", "tlkpRateBookDetailDescription")
        End Get
        Set(value As EntityCollection(Of RateBookDetailDescription))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RateBookDetailDescription)("CAREData.FK_tlkpRateBookDetailDescription_tblProgram", "tlkpRateBookDetailDescription", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' AttendanceHistoryDetailItem rows are reached through role tblAttendanceHistoryDetail.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistoryDetail_tblProgram", "tblAttendanceHistoryDetail")>
    Public Property tblAttendanceHistoryDetails() As EntityCollection(Of AttendanceHistoryDetailItem)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceHistoryDetailItem)("CAREData.FK_tblAttendanceHistoryDetail_tblProgram", "tblAttendanceHistoryDetail")
        End Get
        Set(value As EntityCollection(Of AttendanceHistoryDetailItem))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceHistoryDetailItem)("CAREData.FK_tblAttendanceHistoryDetail_tblProgram", "tblAttendanceHistoryDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property and tblFamilyFeeAdjustmentResults1 have the same element type and the same
    ''' role name, and only the relationship suffix _Actual or _Billed tells them apart. A
    ''' FamilyFeeAdjustmentItem can therefore point at one Program as actual and another as billed.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblProgram_Actual", "tblFamilyFeeAdjustmentResult")>
    Public Property tblFamilyFeeAdjustmentResults() As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            ' The relationship string ending in _Actual is the only thing that separates this
            ' collection from the billed one. Copying it into the other property would make both
            ' return the same rows.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Actual", "tblFamilyFeeAdjustmentResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeAdjustmentItem))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Actual", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the _Billed counterpart of tblFamilyFeeAdjustmentResults. Adding an item here sets
    ''' its billed Program, not its actual one.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblProgram_Billed", "tblFamilyFeeAdjustmentResult")>
    Public Property tblFamilyFeeAdjustmentResults1() As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            ' The relationship string ending in _Billed selects the end, because the role
            ' tblFamilyFeeAdjustmentResult is the same for both relationships.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Billed", "tblFamilyFeeAdjustmentResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeAdjustmentItem))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProgram_Billed", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ProviderProgram link rows are reached through role tlnkProviderProgram.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderProgram_tblProgram", "tlnkProviderProgram")>
    Public Property ProviderPrograms() As EntityCollection(Of ProviderProgram)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderProgram)("CAREData.FK_tlnkProviderProgram_tblProgram", "tlnkProviderProgram")
        End Get
        Set(value As EntityCollection(Of ProviderProgram))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderProgram)("CAREData.FK_tlnkProviderProgram_tblProgram", "tlnkProviderProgram", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Archived ProviderPaymentHistoryArchiveItem rows are reached through the tarcAPLedger
    ''' relationship, kept apart from ProviderPaymentHistoryItems.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblProgram", "tarcAPLedger")>
    Public Property tarcAPLedgers() As EntityCollection(Of ProviderPaymentHistoryArchiveItem)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblProgram", "tarcAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryArchiveItem))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblProgram", "tarcAPLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Archived FamilyFeeHistoryArchiveItem rows are reached through the tarcARLedger relationship,
    ''' kept apart from FamilyFeeHistoryItems.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblProgram", "tarcARLedger")>
    Public Property tarcARLedgers() As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblProgram", "tarcARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryArchiveItem))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblProgram", "tarcARLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' FixedPayment rows are reached through role tblFixedPayment. Their results are in a separate
    ''' relationship, FixedPaymentResults.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tblProgram", "tblFixedPayment")>
    Public Property FixedPayments() As EntityCollection(Of FixedPayment)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tblProgram", "tblFixedPayment")
        End Get
        Set(value As EntityCollection(Of FixedPayment))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tblProgram", "tblFixedPayment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' FixedPaymentResult rows are reached through role tblFixedPaymentResult. Adding a
    ''' FixedPayment does not create a result here.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tblProgram", "tblFixedPaymentResult")>
    Public Property FixedPaymentResults() As EntityCollection(Of FixedPaymentResult)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tblProgram", "tblFixedPaymentResult")
        End Get
        Set(value As EntityCollection(Of FixedPaymentResult))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tblProgram", "tblFixedPaymentResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' FamilyFeeProjectionResult rows are reached through role tblFamilyFeeProjectionResult.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblProgram", "tblFamilyFeeProjectionResult")>
    Public Property tblFamilyFeeProjectionResults() As EntityCollection(Of FamilyFeeProjectionResult)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblProgram", "tblFamilyFeeProjectionResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeProjectionResult))
            ' As with every collection setter in this class, Nothing is ignored and a non-null
            ' collection is attached under the same relationship and role that the getter reads.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblProgram", "tblFamilyFeeProjectionResult", value)
            End If
        End Set
    End Property

End Class
