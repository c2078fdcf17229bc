' Maps one payment history row of the CAREData entity model onto an Entity Framework EntityObject,
' so an ObjectContext can track, load and save it. Each scalar property keeps its value in a
' private field and wraps the store between ReportPropertyChanging and ReportPropertyChanged,
' which is how the change tracker learns what to write back. The shared factory fills every
' non-nullable column through those same setters. Navigation properties hold no state here: each
' reads and writes an EntityReference kept by the RelationshipManager, found by relationship name
' and target role. Serialization is set by attributes: a data contract with preserved references,
' binary serialization, and XML/SOAP exclusion of related entities.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
''' <summary>
''' The EDM attribute binds this class to the entity type of the same name in the CAREData model
''' namespace; if either string disagrees with the model, the mapping fails at run time, not at
''' compile time. IsReference:=True makes the data contract serializer write a shared object once
''' and refer back to it, so graphs that loop through the navigation properties serialize without
''' endless recursion.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderPaymentHistoryItem"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class ProviderPaymentHistoryItem
    Inherits EntityObject

    ''' <summary>
    ''' Builds a detached item with every non-nullable scalar set, in parameter order. The nullable
    ''' columns stay Nothing and must be set afterwards if wanted: the queue, export, transfer and
    ''' issue dates, the control, worker and warrant numbers, notes, and the optional family, child,
    ''' schedule and garnishment keys. Values are stored as passed, and no navigation property is
    ''' set.
    ''' </summary>
    Public Shared Function CreateProviderPaymentHistoryItem(id As Int32, voucherDate As Date, batchID As Int32, voucherID As Int32, programID As Int32, providerID As Int32, startDate As Date, stopDate As Date, paymentTypeID As Int32, rateTypeID As Int32, careTimeID As Int32, rate As Decimal, units As Decimal, total As Decimal, inExcessOfMonthlyRMR As Boolean, userID As Int32, void As Boolean, exported As Boolean, directDepositExport As Boolean, payFamily As Byte, breakfast As Boolean, lunch As Boolean, snack As Boolean, dinner As Boolean) As ProviderPaymentHistoryItem
        ' A new instance belongs to no context yet, so the change reports raised by the setters
        ' below reach no tracker.
        Dim newItem As New ProviderPaymentHistoryItem
        ' This goes through the guarded ID setter. When id is 0, which matches the field's
        ' default, the values are equal and no change is reported at all.
        newItem.ID = id
        newItem.VoucherDate = voucherDate
        newItem.BatchID = batchID
        newItem.VoucherID = voucherID
        newItem.ProgramID = programID
        newItem.ProviderID = providerID
        ' StartDate and StopDate are stored as given; nothing here checks that StartDate is not
        ' after StopDate.
        newItem.StartDate = startDate
        newItem.StopDate = stopDate
        newItem.PaymentTypeID = paymentTypeID
        newItem.RateTypeID = rateTypeID
        newItem.CareTimeID = careTimeID
        ' Rate, Units and Total arrive separately. For example, rate 12.50, units 4 and total 45
        ' are stored unchanged, because Total is never derived from Rate times Units here.
        newItem.Rate = rate
        newItem.Units = units
        newItem.Total = total
        newItem.InExcessOfMonthlyRMR = inExcessOfMonthlyRMR
        newItem.UserID = userID
        ' Void, Exported and DirectDepositExport are plain flags at creation. Setting them here
        ' does not fill ExportDate or DirectDepositExportDate, which stay Nothing.
        newItem.Void = void
        newItem.Exported = exported
        newItem.DirectDepositExport = directDepositExport
        ' PayFamily is a Byte, so only 0 through 255 fit. A wider argument must be narrowed by the
        ' caller, and narrowing a value such as 300 overflows before this method runs.
        newItem.PayFamily = payFamily
        ' The four meal flags are independent. Any combination, including all False, is accepted.
        newItem.Breakfast = breakfast
        newItem.Lunch = lunch
        newItem.Snack = snack
        newItem.Dinner = dinner

        ' Returning the item does not attach it. The caller still has to add it to a context
        ' before it can be saved.
        Return newItem
    End Function
    ''' <summary>
    ''' EntityKeyProperty:=True marks ID as the entity key the context uses to identify this row.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property ID As Int32
        Get
            Return _ID
        End Get
        Set(value As Int32)
            ' Only this setter compares before reporting. Entity Framework rejects a reported
            ' change to a key member while the entity is tracked as unchanged or modified, so this
            ' guard lets the same key be assigned again without that error. A different value
            ' still goes on to ReportPropertyChanging and is refused there for such entities.
            If _ID <> value Then
                ' Reporting before the store lets the tracker see the old value. The changing
                ' call, the assignment and the changed call must stay in this order.
                ReportPropertyChanging("ID")
                ' For a non-nullable Int32, SetValidValue returns the value as is.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key. It holds 0 until a value is assigned.
    ''' </summary>
    Private _ID As Int32
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property VoucherDate As Date
        Get
            Return _VoucherDate
        End Get
        Set(value As Date)
            ' Unlike ID, this setter reports every assignment, even one that repeats the current
            ' value, so the tracker is told of it either way.
            ReportPropertyChanging("VoucherDate")
            _VoucherDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VoucherDate")
        End Set
    End Property
    ''' <summary>
    ''' Date is a value type, so this field holds the default Date value until the factory or a
    ''' caller sets it.
    ''' </summary>
    Private _VoucherDate As Date
    ''' <summary>
    ''' IsNullable:=True matches the Nullable(Of Date) type. Nothing is a valid value and stands for
    ''' no queue submission date.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property QueueSubmissionDate As Nullable(Of Date)
        Get
            Return _QueueSubmissionDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("QueueSubmissionDate")
            _QueueSubmissionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("QueueSubmissionDate")
        End Set
    End Property
    Private _QueueSubmissionDate As Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ControlNumber As String
        Get
            Return _ControlNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("ControlNumber")
            ' The True argument tells SetValidValue that Nothing is allowed. With False it would
            ' throw a constraint exception on Nothing. The text is stored as given, with no
            ' trimming or length check here.
            _ControlNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ControlNumber")
        End Set
    End Property
    Private _ControlNumber As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property BatchID As Int32
        Get
            Return _BatchID
        End Get
        Set(value As Int32)
            ReportPropertyChanging("BatchID")
            _BatchID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BatchID")
        End Set
    End Property
    Private _BatchID As Int32
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property VoucherID As Int32
        Get
            Return _VoucherID
        End Get
        Set(value As Int32)
            ReportPropertyChanging("VoucherID")
            _VoucherID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VoucherID")
        End Set
    End Property
    Private _VoucherID As Int32
    ''' <summary>
    ''' FamilyID and the Family navigation property describe the same link. This setter only updates
    ''' the scalar and reports it; nothing in this class copies it into the RelationshipManager, and
    ''' any syncing is left to the framework.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property FamilyID As Nullable(Of Int32)
        Get
            Return _FamilyID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Nullable(Of Int32)
    ''' <summary>
    ''' ChildID may be Nothing; Nothing stands for a row with no child link. The matching navigation
    ''' property is Child.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ChildID As Nullable(Of Int32)
        Get
            Return _ChildID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Nullable(Of Int32)
    ''' <summary>
    ''' ProgramID is non-nullable, so every row carries a program key even while the Program
    ''' reference has not been loaded.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property ProgramID As Int32
        Get
            Return _ProgramID
        End Get
        Set(value As Int32)
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Int32
    ''' <summary>
    ''' ScheduleID and ScheduleDetailID are separate nullable keys. Setting one leaves the other
    ''' unchanged, and neither setter checks that the detail belongs to the schedule.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ScheduleID As Nullable(Of Int32)
        Get
            Return _ScheduleID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Nullable(Of Int32)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ScheduleDetailID As Nullable(Of Int32)
        Get
            Return _ScheduleDetailID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("ScheduleDetailID")
            _ScheduleDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property
    Private _ScheduleDetailID As Nullable(Of Int32)
    ''' <summary>
    ''' ProviderID is non-nullable, unlike ProviderGarnishmentID below, which may be Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property ProviderID As Int32
        Get
            Return _ProviderID
        End Get
        Set(value As Int32)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Int32
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ProviderGarnishmentID As Nullable(Of Int32)
        Get
            Return _ProviderGarnishmentID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("ProviderGarnishmentID")
            _ProviderGarnishmentID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderGarnishmentID")
        End Set
    End Property
    Private _ProviderGarnishmentID As Nullable(Of Int32)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property StartDate As Date
        Get
            Return _StartDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Date
    ''' <summary>
    ''' StopDate is stored independently of StartDate; the order of the two is not enforced in this
    ''' class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property StopDate As Date
        Get
            Return _StopDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Date
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property PaymentTypeID As Int32
        Get
            Return _PaymentTypeID
        End Get
        Set(value As Int32)
            ReportPropertyChanging("PaymentTypeID")
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Int32
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property RateTypeID As Int32
        Get
            Return _RateTypeID
        End Get
        Set(value As Int32)
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Int32
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property CareTimeID As Int32
        Get
            Return _CareTimeID
        End Get
        Set(value As Int32)
            ReportPropertyChanging("CareTimeID")
            _CareTimeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Int32
    ''' <summary>
    ''' Rate, Units and Total are Decimal, so values keep exact base-ten digits in memory. Any
    ''' rounding to the store column's scale happens outside this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Rate As Decimal
        Get
            Return _Rate
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Rate")
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property
    Private _Rate As Decimal
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Units As Decimal
        Get
            Return _Units
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Units")
            _Units = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Units")
        End Set
    End Property
    Private _Units As Decimal
    ''' <summary>
    ''' Total is an independent stored value. Changing Rate or Units does not update it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Total As Decimal
        Get
            Return _Total
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Total")
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
    Private _Total As Decimal
    ''' <summary>
    ''' The flag is stored exactly as assigned; this class attaches no rule or calculation to it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property InExcessOfMonthlyRMR As Boolean
        Get
            Return _InExcessOfMonthlyRMR
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("InExcessOfMonthlyRMR")
            _InExcessOfMonthlyRMR = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InExcessOfMonthlyRMR")
        End Set
    End Property
    Private _InExcessOfMonthlyRMR As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property UserID As Int32
        Get
            Return _UserID
        End Get
        Set(value As Int32)
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Int32
    ''' <summary>
    ''' WorkerNumber is optional text. The True argument in the setter lets it be Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property WorkerNumber As String
        Get
            Return _WorkerNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("WorkerNumber")
            _WorkerNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("WorkerNumber")
        End Set
    End Property
    Private _WorkerNumber As String
    ''' <summary>
    ''' Void is a flag only. Setting it changes no amount, date or other member of this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Void As Boolean
        Get
            Return _Void
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Void")
            _Void = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Void")
        End Set
    End Property
    Private _Void As Boolean
    ''' <summary>
    ''' Exported and ExportDate are separate members. Setting one leaves the other as it was, so
    ''' code that records an export has to set both.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Exported As Boolean
        Get
            Return _Exported
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Exported")
            _Exported = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Exported")
        End Set
    End Property
    Private _Exported As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ExportDate As Nullable(Of Date)
        Get
            Return _ExportDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("ExportDate")
            _ExportDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ExportDate")
        End Set
    End Property
    Private _ExportDate As Nullable(Of Date)
    ''' <summary>
    ''' DirectDepositExport pairs with DirectDepositExportDate in the same way: neither setter
    ''' touches the other member.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property DirectDepositExport As Boolean
        Get
            Return _DirectDepositExport
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("DirectDepositExport")
            _DirectDepositExport = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DirectDepositExport")
        End Set
    End Property
    Private _DirectDepositExport As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property DirectDepositExportDate As Nullable(Of Date)
        Get
            Return _DirectDepositExportDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DirectDepositExportDate")
            _DirectDepositExportDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DirectDepositExportDate")
        End Set
    End Property
    Private _DirectDepositExportDate As Nullable(Of Date)
    ''' <summary>
    ''' IssueDate and WarrantNumber are both optional and set independently. Either may be present
    ''' without the other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property IssueDate As Nullable(Of Date)
        Get
            Return _IssueDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("IssueDate")
            _IssueDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IssueDate")
        End Set
    End Property
    Private _IssueDate As Nullable(Of Date)
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property WarrantNumber As String
        Get
            Return _WarrantNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("WarrantNumber")
            _WarrantNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("WarrantNumber")
        End Set
    End Property
    Private _WarrantNumber As String
    ''' <summary>
    ''' PayFamily is a non-nullable Byte, so it always holds some value from 0 to 255, with 0 as its
    ''' default.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property PayFamily As Byte
        Get
            Return _PayFamily
        End Get
        Set(value As Byte)
            ReportPropertyChanging("PayFamily")
            _PayFamily = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PayFamily")
        End Set
    End Property
    Private _PayFamily As Byte
    ''' <summary>
    ''' Breakfast, Lunch, Snack and Dinner are four independent non-nullable flags, each False until
    ''' set.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Breakfast As Boolean
        Get
            Return _Breakfast
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Breakfast")
            _Breakfast = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Breakfast")
        End Set
    End Property
    Private _Breakfast As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Lunch As Boolean
        Get
            Return _Lunch
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Lunch")
            _Lunch = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Lunch")
        End Set
    End Property
    Private _Lunch As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Snack As Boolean
        Get
            Return _Snack
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Snack")
            _Snack = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Snack")
        End Set
    End Property
    Private _Snack As Boolean
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Dinner As Boolean
        Get
            Return _Dinner
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Dinner")
            _Dinner = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Dinner")
        End Set
    End Property
    Private _Dinner As Boolean
    ''' <summary>
    ''' TransferDate is optional. It stays Nothing unless a caller assigns it after creation.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property TransferDate As Nullable(Of Date)
        Get
            Return _TransferDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("TransferDate")
            _TransferDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TransferDate")
        End Set
    End Property
    Private _TransferDate As Nullable(Of Date)
    ''' <summary>
    ''' Notes is free text that may be Nothing. The setter stores it without any length or content
    ''' check.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property Notes As String
        Get
            Return _Notes
        End Get
        Set(value As String)
            ReportPropertyChanging("Notes")
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String
    ''' <summary>
    ''' Navigation properties keep no field of their own. Each call asks the RelationshipManager for
    ''' the EntityReference named by the relationship and role strings, which must match the model
    ''' exactly. XmlIgnore and SoapIgnore keep the related entity out of XML and SOAP output, while
    ''' DataMember still lets the data contract serializer carry it.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblChild", "Child")>
    Public Property Child As Child
        Get
            ' The cast is needed because EntityObject implements the RelationshipManager member of
            ' IEntityWithRelationships explicitly. Value is Nothing when no Child is held by the
            ' reference; whether a read triggers a load depends on the context's lazy loading
            ' option.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAPLedger_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning an entity links it through the reference, and assigning Nothing clears the
            ' link. This code does not assign _ChildID.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAPLedger_tblChild", "Child").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Browsable(False) hides the raw reference from designers and property grids. Callers use it
    ''' to reach the EntityReference itself, for example to call Load or read its EntityKey, without
    ''' going through Value.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ChildReference As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAPLedger_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' A Nothing value is ignored, so the current reference stays in place.
            ' InitializeRelatedReference attaches a reference built elsewhere, such as by a
            ' deserializer, to this entity under the given relationship and role.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblAPLedger_tblChild", "Child", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as Child, for the nullable FamilyID link. The relationship string appears in
    ''' all four accessors of the pair, and a mismatch compiles and fails only when the property is
    ''' used.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblFamily", "Family")>
    Public Property Family As Family
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblAPLedger_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblAPLedger_tblFamily", "Family").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property FamilyReference As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblAPLedger_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblAPLedger_tblFamily", "Family", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern, for the link whose scalar key ProgramID is non-nullable.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblProgram", "Program")>
    Public Property Program As Program
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblAPLedger_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblAPLedger_tblProgram", "Program").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ProgramReference As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblAPLedger_tblProgram", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblAPLedger_tblProgram", "Program", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern, for the provider link backed by the non-nullable ProviderID.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblProvider", "Provider")>
    Public Property Provider As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAPLedger_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAPLedger_tblProvider", "Provider").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ProviderReference As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAPLedger_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblAPLedger_tblProvider", "Provider", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern, for the optional garnishment link; Value is Nothing when no garnishment is
    ''' related.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblProviderGarnishment", "ProviderGarnishment")>
    Public Property ProviderGarnishment As ProviderGarnishment
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderGarnishment)("CAREData.FK_tblAPLedger_tblProviderGarnishment", "ProviderGarnishment").Value
        End Get
        Set(value As ProviderGarnishment)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderGarnishment)("CAREData.FK_tblAPLedger_tblProviderGarnishment", "ProviderGarnishment").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ProviderGarnishmentReference As EntityReference(Of ProviderGarnishment)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderGarnishment)("CAREData.FK_tblAPLedger_tblProviderGarnishment", "ProviderGarnishment")
        End Get
        Set(value As EntityReference(Of ProviderGarnishment))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderGarnishment)("CAREData.FK_tblAPLedger_tblProviderGarnishment", "ProviderGarnishment", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern. The schedule link is optional, matching the nullable ScheduleID.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblSchedule", "Schedule")>
    Public Property Schedule As Schedule
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblAPLedger_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblAPLedger_tblSchedule", "Schedule").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ScheduleReference As EntityReference(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblAPLedger_tblSchedule", "Schedule")
        End Get
        Set(value As EntityReference(Of Schedule))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblAPLedger_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern. This reference is found independently of Schedule, so the two can point at
    ''' unrelated rows unless callers keep them consistent.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblScheduleDetail", "ScheduleDetail")>
    Public Property ScheduleDetail As ScheduleDetail
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblAPLedger_tblScheduleDetail", "ScheduleDetail").Value
        End Get
        Set(value As ScheduleDetail)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblAPLedger_tblScheduleDetail", "ScheduleDetail").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ScheduleDetailReference As EntityReference(Of ScheduleDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblAPLedger_tblScheduleDetail", "ScheduleDetail")
        End Get
        Set(value As EntityReference(Of ScheduleDetail))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleDetail)("CAREData.FK_tblAPLedger_tblScheduleDetail", "ScheduleDetail", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern. The relationship names from here down use a different table prefix in the
    ''' model, so copy them exactly rather than by analogy with the ones above.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tlkpCareTime", "CareTime")>
    Public Property CareTime As CareTime
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblAPLedger_tlkpCareTime", "CareTime").Value
        End Get
        Set(value As CareTime)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblAPLedger_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property CareTimeReference As EntityReference(Of CareTime)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblAPLedger_tlkpCareTime", "CareTime")
        End Get
        Set(value As EntityReference(Of CareTime))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblAPLedger_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern, for the payment type link behind the non-nullable PaymentTypeID.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tlkpPaymentType", "PaymentType")>
    Public Property PaymentType As PaymentType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblAPLedger_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(value As PaymentType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblAPLedger_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property PaymentTypeReference As EntityReference(Of PaymentType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblAPLedger_tlkpPaymentType", "PaymentType")
        End Get
        Set(value As EntityReference(Of PaymentType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblAPLedger_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern, for the rate type link behind the non-nullable RateTypeID.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tlkpRateType", "RateType")>
    Public Property RateType As RateType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblAPLedger_tlkpRateType", "RateType").Value
        End Get
        Set(value As RateType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblAPLedger_tlkpRateType", "RateType").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property RateTypeReference As EntityReference(Of RateType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblAPLedger_tlkpRateType", "RateType")
        End Get
        Set(value As EntityReference(Of RateType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblAPLedger_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern, for the user link behind the non-nullable UserID.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tlkpUser", "User")>
    Public Property User As User
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblAPLedger_tlkpUser", "User").Value
        End Get
        Set(value As User)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblAPLedger_tlkpUser", "User").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property UserReference As EntityReference(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblAPLedger_tlkpUser", "User")
        End Get
        Set(value As EntityReference(Of User))
            ' As with every reference setter here, Nothing is ignored rather than clearing the
            ' relationship; to unlink, assign Nothing to User instead.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblAPLedger_tlkpUser", "User", value)
            End If
        End Set
    End Property
End Class
