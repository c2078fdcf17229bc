' Defines an Entity Framework ObjectContext entity that holds one ledger row of payment data. That
' data covers identifiers, a service period, rate, units and total, export and issue details, and
' meal flags, plus navigation to the child, family, program, provider, garnishment, schedule,
' schedule detail, care time, payment type, rate type and user rows it relates to. The shared
' factory fills every non-nullable scalar property and leaves the nullable ones empty. Each scalar
' setter brackets its write between ReportPropertyChanging and ReportPropertyChanged, so an
' attached context and PropertyChanged listeners see the change. Each navigation pair reads and
' writes one named association through the entity's RelationshipManager: the first property gives
' the related entity, the second the EntityReference that holds it.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' DataContract with IsReference:=True makes DataContractSerializer write each object once and
''' refer back to it afterwards, so a graph where related entities point back to this item
''' serializes without repeats or endless loops. EdmEntityTypeAttribute binds the class to the
''' CAREData conceptual type of this name, and the class and model names must stay in step or
''' mapping fails at runtime.
''' </summary>
<Serializable(), EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderPaymentHistoryArchiveItem"), System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class ProviderPaymentHistoryArchiveItem
    Inherits EntityObject
    ''' <summary>
    ''' Takes exactly the 26 properties whose EDM attribute says IsNullable:=False, in the order
    ''' they are declared, so a new item can't be built with a required column missing. Many
    ''' adjacent Integer parameters mean swapped arguments such as familyID and childID still
    ''' compile, so named arguments are the safer call style. No value is checked or derived: rate
    ''' 25.50, units 4 and total 100 are stored as 25.50, 4 and 100.
    ''' </summary>
    Public Shared Function CreateProviderPaymentHistoryArchiveItem(ledgerID As Integer, ledgerDate As Date, batchID As Integer, voucherID As Integer, familyID As Integer, childID As Integer, programID As Integer, providerID As Integer, startDate As Date, stopDate As Date, paymentTypeID As Integer, rateTypeID As Integer, careTimeID As Integer, rate As Decimal, units As Decimal, total As Decimal, inExcessOfMonthlyRMR As Boolean, userID As Integer, [void] As Boolean, exported As Boolean, directDepositExport As Boolean, payFamily As Byte, breakfast As Boolean, lunch As Boolean, snack As Boolean, dinner As Boolean) As ProviderPaymentHistoryArchiveItem
        ' Writes go through the public properties rather than the backing fields, so each runs
        ' SetValidValue and raises the change notifications. No context tracks the new object yet,
        ' so nothing is recorded as modified.
        Dim ProviderPaymentHistoryArchiveItem As New ProviderPaymentHistoryArchiveItem()
        ' LedgerID is the only property marked EntityKeyProperty:=True, so this value becomes the
        ' item's identity once a context tracks it.
        ProviderPaymentHistoryArchiveItem.LedgerID = ledgerID
        ProviderPaymentHistoryArchiveItem.LedgerDate = ledgerDate
        ProviderPaymentHistoryArchiveItem.BatchID = batchID
        ProviderPaymentHistoryArchiveItem.VoucherID = voucherID
        ProviderPaymentHistoryArchiveItem.FamilyID = familyID
        ProviderPaymentHistoryArchiveItem.ChildID = childID
        ProviderPaymentHistoryArchiveItem.ProgramID = programID
        ProviderPaymentHistoryArchiveItem.ProviderID = providerID
        ProviderPaymentHistoryArchiveItem.StartDate = startDate
        ProviderPaymentHistoryArchiveItem.StopDate = stopDate
        ProviderPaymentHistoryArchiveItem.PaymentTypeID = paymentTypeID
        ProviderPaymentHistoryArchiveItem.RateTypeID = rateTypeID
        ProviderPaymentHistoryArchiveItem.CareTimeID = careTimeID
        ProviderPaymentHistoryArchiveItem.Rate = rate
        ProviderPaymentHistoryArchiveItem.Units = units
        ProviderPaymentHistoryArchiveItem.Total = total
        ProviderPaymentHistoryArchiveItem.InExcessOfMonthlyRMR = inExcessOfMonthlyRMR
        ProviderPaymentHistoryArchiveItem.UserID = userID
        ProviderPaymentHistoryArchiveItem.Void = [void]
        ProviderPaymentHistoryArchiveItem.Exported = exported
        ProviderPaymentHistoryArchiveItem.DirectDepositExport = directDepositExport
        ProviderPaymentHistoryArchiveItem.PayFamily = payFamily
        ProviderPaymentHistoryArchiveItem.Breakfast = breakfast
        ProviderPaymentHistoryArchiveItem.Lunch = lunch
        ProviderPaymentHistoryArchiveItem.Snack = snack
        ProviderPaymentHistoryArchiveItem.Dinner = dinner
        ' The caller gets a detached, unsaved object with the 12 nullable properties (five dates,
        ' four strings, three IDs) still Nothing; it must be added to a context before SaveChanges
        ' can insert it.
        Return ProviderPaymentHistoryArchiveItem
    End Function
    ''' <summary>
    ''' An item whose key was never assigned reports 0 here, because the backing Integer starts at
    ''' its default and the attribute forbids null.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property LedgerID() As Integer
        Get
            Return Me._LedgerID
        End Get
        Set(value As Integer)
            ' Only this setter compares before writing, so assigning the current key again raises
            ' no notifications. That matters because Entity Framework refuses a reported change to
            ' a key property on an entity it already tracks, other than one still in the Added
            ' state; a different value still goes through and can be refused that way.
            If Me._LedgerID <> value Then
                ' Changing must come before the write and Changed after it. The context captures
                ' the old value on Changing and the new one on Changed, and a Changed without a
                ' matching Changing for the same member makes the tracker throw.
                Me.ReportPropertyChanging("LedgerID")
                ' For value types SetValidValue hands back the value unchanged; the call keeps all
                ' setters in one shape, and only the string overload below does any checking.
                Me._LedgerID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LedgerID")
            End If
        End Set
    End Property
    Private _LedgerID As Integer
    ''' <summary>
    ''' From here on no setter compares old and new values, so assigning the value a property
    ''' already holds still raises both notifications.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property LedgerDate() As Date
        Get
            Return Me._LedgerDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("LedgerDate")
            Me._LedgerDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LedgerDate")
        End Set
    End Property
    Private _LedgerDate As Date
    ''' <summary>
    ''' Nothing means no date recorded, and a factory-built item starts that way; readers must test
    ''' HasValue before using Value or they get an InvalidOperationException.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property QueueSubmissionDate() As Nullable(Of Date)
        Get
            Return Me._QueueSubmissionDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("QueueSubmissionDate")
            Me._QueueSubmissionDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("QueueSubmissionDate")
        End Set
    End Property
    Private _QueueSubmissionDate As Nullable(Of Date)
    ''' <summary>
    ''' Declared nullable in the model, and the setter agrees by passing True to SetValidValue.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ControlNumber() As String
        Get
            Return Me._ControlNumber
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ControlNumber")
            ' The second argument tells SetValidValue that null is allowed, so Nothing is stored
            ' as is; with False, a Nothing value would raise a ConstraintException before the
            ' field changed.
            Me._ControlNumber = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ControlNumber")
        End Set
    End Property
    Private _ControlNumber As String
    ''' <summary>
    ''' Required IDs are plain Integers, so a property never assigned reads 0 rather than Nothing;
    ''' the factory is what guarantees each one is given a value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property BatchID() As Integer
        Get
            Return Me._BatchID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("BatchID")
            Me._BatchID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BatchID")
        End Set
    End Property
    Private _BatchID As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property VoucherID() As Integer
        Get
            Return Me._VoucherID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("VoucherID")
            Me._VoucherID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("VoucherID")
        End Set
    End Property
    Private _VoucherID As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer
    ''' <summary>
    ''' ChildID holds the raw column value, while the Child navigation further down goes through the
    ''' relationship manager. No code in this class copies one into the other, so setting one leaves
    ''' the other as it was here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ChildID() As Integer
        Get
            Return Me._ChildID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ProgramID() As Integer
        Get
            Return Me._ProgramID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Integer
    ''' <summary>
    ''' One of three optional IDs, with ScheduleDetailID and ProviderGarnishmentID; the factory
    ''' takes none of them, so all three start as Nothing and must be checked with HasValue before
    ''' use.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ScheduleID() As Nullable(Of Integer)
        Get
            Return Me._ScheduleID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("ScheduleID")
            Me._ScheduleID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ScheduleDetailID() As Nullable(Of Integer)
        Get
            Return Me._ScheduleDetailID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("ScheduleDetailID")
            Me._ScheduleDetailID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property
    Private _ScheduleDetailID As Nullable(Of Integer)
    ''' <summary>
    ''' Required, unlike the garnishment ID that follows, so every item built through the factory
    ''' carries a provider ID.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ProviderGarnishmentID() As Nullable(Of Integer)
        Get
            Return Me._ProviderGarnishmentID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("ProviderGarnishmentID")
            Me._ProviderGarnishmentID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderGarnishmentID")
        End Set
    End Property
    Private _ProviderGarnishmentID As Nullable(Of Integer)
    ''' <summary>
    ''' No setter here compares StartDate with StopDate, so a StopDate earlier than StartDate is
    ''' stored without complaint.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property StartDate() As Date
        Get
            Return Me._StartDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Date
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property StopDate() As Date
        Get
            Return Me._StopDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Date
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property PaymentTypeID() As Integer
        Get
            Return Me._PaymentTypeID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("PaymentTypeID")
            Me._PaymentTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property RateTypeID() As Integer
        Get
            Return Me._RateTypeID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("RateTypeID")
            Me._RateTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property CareTimeID() As Integer
        Get
            Return Me._CareTimeID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("CareTimeID")
            Me._CareTimeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Integer
    ''' <summary>
    ''' Decimal keeps these amounts exact in base ten, so a rate such as 12.35 doesn't pick up
    ''' binary rounding error when stored or compared.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Rate() As Decimal
        Get
            Return Me._Rate
        End Get
        Set(value As Decimal)
            Me.ReportPropertyChanging("Rate")
            Me._Rate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Rate")
        End Set
    End Property
    Private _Rate As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Units() As Decimal
        Get
            Return Me._Units
        End Get
        Set(value As Decimal)
            Me.ReportPropertyChanging("Units")
            Me._Units = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Units")
        End Set
    End Property
    Private _Units As Decimal
    ''' <summary>
    ''' Rate, Units and Total are set independently. Changing Units from 4 to 5 on an item with rate
    ''' 25.50 leaves Total at its earlier value, since nothing here recomputes it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Total() As Decimal
        Get
            Return Me._Total
        End Get
        Set(value As Decimal)
            Me.ReportPropertyChanging("Total")
            Me._Total = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Total")
        End Set
    End Property
    Private _Total As Decimal
    ''' <summary>
    ''' A stored flag only: nothing in this class sets it from Total or any other amount.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property InExcessOfMonthlyRMR() As Boolean
        Get
            Return Me._InExcessOfMonthlyRMR
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("InExcessOfMonthlyRMR")
            Me._InExcessOfMonthlyRMR = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InExcessOfMonthlyRMR")
        End Set
    End Property
    Private _InExcessOfMonthlyRMR As Boolean
    ''' <summary>
    ''' Required and set by the factory; the User navigation at the end of the class is the way to
    ''' reach the related row itself.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property UserID() As Integer
        Get
            Return Me._UserID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Integer
    ''' <summary>
    ''' Nullable string with the same SetValidValue(value, True) rule as ControlNumber, so Nothing
    ''' and an empty string are both accepted and kept distinct.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property WorkerNumber() As String
        Get
            Return Me._WorkerNumber
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("WorkerNumber")
            Me._WorkerNumber = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("WorkerNumber")
        End Set
    End Property
    Private _WorkerNumber As String
    ''' <summary>
    ''' Setting Void to True changes no other property in this class; Total and the export fields
    ''' keep their values.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Void() As Boolean
        Get
            Return Me._Void
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Void")
            Me._Void = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Void")
        End Set
    End Property
    Private _Void As Boolean
    ''' <summary>
    ''' Exported and ExportDate are separate setters that never touch each other, so Exported can be
    ''' True while ExportDate is still Nothing, or the reverse.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Exported() As Boolean
        Get
            Return Me._Exported
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Exported")
            Me._Exported = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Exported")
        End Set
    End Property
    Private _Exported As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ExportDate() As Nullable(Of Date)
        Get
            Return Me._ExportDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("ExportDate")
            Me._ExportDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ExportDate")
        End Set
    End Property
    Private _ExportDate As Nullable(Of Date)
    ''' <summary>
    ''' Paired with DirectDepositExportDate the same way Exported is paired with ExportDate: two
    ''' independent values with no check that they agree.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property DirectDepositExport() As Boolean
        Get
            Return Me._DirectDepositExport
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("DirectDepositExport")
            Me._DirectDepositExport = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DirectDepositExport")
        End Set
    End Property
    Private _DirectDepositExport As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DirectDepositExportDate() As Nullable(Of Date)
        Get
            Return Me._DirectDepositExportDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("DirectDepositExportDate")
            Me._DirectDepositExportDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DirectDepositExportDate")
        End Set
    End Property
    Private _DirectDepositExportDate As Nullable(Of Date)
    ''' <summary>
    ''' Another optional date; a factory-built item leaves IssueDate and WarrantNumber empty until
    ''' they are assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property IssueDate() As Nullable(Of Date)
        Get
            Return Me._IssueDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("IssueDate")
            Me._IssueDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IssueDate")
        End Set
    End Property
    Private _IssueDate As Nullable(Of Date)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property WarrantNumber() As String
        Get
            Return Me._WarrantNumber
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("WarrantNumber")
            Me._WarrantNumber = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("WarrantNumber")
        End Set
    End Property
    Private _WarrantNumber As String
    ''' <summary>
    ''' A Byte, not a Boolean, so it holds any whole number from 0 to 255 and is required, with 0 as
    ''' its default when unset.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property PayFamily() As Byte
        Get
            Return Me._PayFamily
        End Get
        Set(value As Byte)
            Me.ReportPropertyChanging("PayFamily")
            Me._PayFamily = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PayFamily")
        End Set
    End Property
    Private _PayFamily As Byte
    ''' <summary>
    ''' The four meal flags are independent Booleans; any combination, including all four True or
    ''' all False, is stored as given.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Breakfast() As Boolean
        Get
            Return Me._Breakfast
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Breakfast")
            Me._Breakfast = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Breakfast")
        End Set
    End Property
    Private _Breakfast As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Lunch() As Boolean
        Get
            Return Me._Lunch
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Lunch")
            Me._Lunch = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Lunch")
        End Set
    End Property
    Private _Lunch As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Snack() As Boolean
        Get
            Return Me._Snack
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Snack")
            Me._Snack = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Snack")
        End Set
    End Property
    Private _Snack As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Dinner() As Boolean
        Get
            Return Me._Dinner
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Dinner")
            Me._Dinner = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Dinner")
        End Set
    End Property
    Private _Dinner As Boolean
    ''' <summary>
    ''' The last of the optional dates; like the others it is never set by the factory.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property TransferDate() As Nullable(Of Date)
        Get
            Return Me._TransferDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("TransferDate")
            Me._TransferDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TransferDate")
        End Set
    End Property
    Private _TransferDate As Nullable(Of Date)
    ''' <summary>
    ''' Nullable string accepted through SetValidValue(value, True); no length is checked in this
    ''' setter.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Notes")
            Me._Notes = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep XmlSerializer, in literal and SOAP-encoded modes, from walking
    ''' into the related Child. DataMember still includes it for DataContractSerializer, which
    ''' relies on the class's IsReference setting for back-references. The namespace and association
    ''' name here must match the "CAREData.FK_tarcAPLedger_tblChild" string used in both accessors.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblChild", "Child")>
    Public Property Child() As Child
        Get
            ' Returns whatever entity the reference currently holds; this can be Nothing when the
            ' related Child hasn't been loaded or attached, even though ChildID is set.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tarcAPLedger_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning through the reference updates the relationship in the tracking context,
            ' and assigning Nothing removes it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tarcAPLedger_tblChild", "Child").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Browsable(False) hides this from property grids and designers. The EntityReference gives
    ''' Load, IsLoaded and EntityKey for the Child association, which the plain Child property
    ''' doesn't expose.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tarcAPLedger_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' A Nothing value is ignored rather than clearing anything, so this setter can't be
            ' used to drop a relationship; assign Nothing to Child instead.
            If value IsNot Nothing Then
                ' InitializeRelatedReference registers an incoming EntityReference, such as one
                ' rebuilt by DataContractSerializer from the DataMember above, under this
                ' association and role name.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tarcAPLedger_tblChild", "Child", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as Child, for the family association; the association string appears four times
    ''' in this block and every copy must change together if it is renamed.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tarcAPLedger_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tarcAPLedger_tblFamily", "Family").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tarcAPLedger_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tarcAPLedger_tblFamily", "Family", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The second argument to GetRelatedReference, "Program", is the role name of the target end. A
    ''' name that doesn't match the model compiles but throws when the property is first used.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblProgram", "Program")>
    Public Property Program() As Program
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tarcAPLedger_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tarcAPLedger_tblProgram", "Program").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tarcAPLedger_tblProgram", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tarcAPLedger_tblProgram", "Program", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' ProviderID above and this navigation are separate; comparing them requires the Provider
    ''' entity to be loaded first.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tarcAPLedger_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tarcAPLedger_tblProvider", "Provider").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tarcAPLedger_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tarcAPLedger_tblProvider", "Provider", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The factory takes no garnishment argument, so on a newly built item this navigation returns
    ''' Nothing until a ProviderGarnishment is assigned or its reference initialized.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblProviderGarnishment", "ProviderGarnishment")>
    Public Property ProviderGarnishment() As ProviderGarnishment
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderGarnishment)("CAREData.FK_tarcAPLedger_tblProviderGarnishment", "ProviderGarnishment").Value
        End Get
        Set(value As ProviderGarnishment)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderGarnishment)("CAREData.FK_tarcAPLedger_tblProviderGarnishment", "ProviderGarnishment").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ProviderGarnishmentReference() As EntityReference(Of ProviderGarnishment)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderGarnishment)("CAREData.FK_tarcAPLedger_tblProviderGarnishment", "ProviderGarnishment")
        End Get
        Set(value As EntityReference(Of ProviderGarnishment))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderGarnishment)("CAREData.FK_tarcAPLedger_tblProviderGarnishment", "ProviderGarnishment", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Schedule and ScheduleDetail below are separate associations. Nothing in this class ties them
    ''' together, so setting one leaves the other unchanged.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblSchedule", "Schedule")>
    Public Property Schedule() As Schedule
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tarcAPLedger_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tarcAPLedger_tblSchedule", "Schedule").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ScheduleReference() As EntityReference(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tarcAPLedger_tblSchedule", "Schedule")
        End Get
        Set(value As EntityReference(Of Schedule))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tarcAPLedger_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Each accessor asks the relationship manager for the reference afresh instead of caching it,
    ''' so the pair always reflects the manager's current state.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblScheduleDetail", "ScheduleDetail")>
    Public Property ScheduleDetail() As ScheduleDetail
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tarcAPLedger_tblScheduleDetail", "ScheduleDetail").Value
        End Get
        Set(value As ScheduleDetail)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tarcAPLedger_tblScheduleDetail", "ScheduleDetail").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ScheduleDetailReference() As EntityReference(Of ScheduleDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tarcAPLedger_tblScheduleDetail", "ScheduleDetail")
        End Get
        Set(value As EntityReference(Of ScheduleDetail))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleDetail)("CAREData.FK_tarcAPLedger_tblScheduleDetail", "ScheduleDetail", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' CareTimeID is required by the factory, but nothing in this class loads the CareTime entity.
    ''' Reading this before loading CareTimeReference can give Nothing while CareTimeID holds a
    ''' value.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tlkpCareTime", "CareTime")>
    Public Property CareTime() As CareTime
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tarcAPLedger_tlkpCareTime", "CareTime").Value
        End Get
        Set(value As CareTime)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tarcAPLedger_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property CareTimeReference() As EntityReference(Of CareTime)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tarcAPLedger_tlkpCareTime", "CareTime")
        End Get
        Set(value As EntityReference(Of CareTime))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tarcAPLedger_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Assigning a PaymentType tracked by a different context than this item makes Entity Framework
    ''' throw; both entities must belong to the same context, or one must still be detached.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tlkpPaymentType", "PaymentType")>
    Public Property PaymentType() As PaymentType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tarcAPLedger_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(value As PaymentType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tarcAPLedger_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tarcAPLedger_tlkpPaymentType", "PaymentType")
        End Get
        Set(value As EntityReference(Of PaymentType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tarcAPLedger_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' When this item is tracked, assigning a RateType not yet known to its context brings that
    ''' RateType in as a new entity. Lookup values should therefore come from the same context.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tlkpRateType", "RateType")>
    Public Property RateType() As RateType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tarcAPLedger_tlkpRateType", "RateType").Value
        End Get
        Set(value As RateType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tarcAPLedger_tlkpRateType", "RateType").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tarcAPLedger_tlkpRateType", "RateType")
        End Get
        Set(value As EntityReference(Of RateType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tarcAPLedger_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Last navigation pair, for the user association; it follows the same getter, setter and
    ''' reference pattern as the pairs above.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tlkpUser", "User")>
    Public Property User() As [User]
        Get
            ' As with the other getters, Value reads the reference as it currently stands and can
            ' be Nothing even though UserID was set by the factory.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of [User])("CAREData.FK_tarcAPLedger_tlkpUser", "User").Value
        End Get
        Set(value As [User])
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of [User])("CAREData.FK_tarcAPLedger_tlkpUser", "User").Value = value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property UserReference() As EntityReference(Of [User])
        Get
            ' Callers can use this reference's IsLoaded and Load to fetch the User explicitly
            ' before reading User.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of [User])("CAREData.FK_tarcAPLedger_tlkpUser", "User")
        End Get
        Set(value As EntityReference(Of [User]))
            ' As with every reference setter here, passing Nothing leaves the current User
            ' reference in place.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of [User])("CAREData.FK_tarcAPLedger_tlkpUser", "User", value)
            End If
        End Set
    End Property
End Class
