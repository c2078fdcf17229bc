' Holds the columns of one ledger row in private fields for Entity Framework, and reaches related
' rows through the relationship manager that the EntityObject base class supplies. Rows come into
' being in one of two ways. Entity Framework calls the parameterless constructor when it
' materializes query results, and callers use the shared factory, which fills the required columns
' through the same setters. Each scalar setter places its field write between
' ReportPropertyChanging and ReportPropertyChanged, which is how an attached context learns of
' edits before SaveChanges. Each association appears twice: once as a property returning the
' related entity, and once as a Reference property returning the EntityReference used for loading
' and for restoring the link after deserialization. Both members of a pair read the same
' relationship, found by association name and role string.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Archived fee ledger line, mapped to the "FamilyFeeHistoryArchiveItem" type in the CAREData
''' model. It inherits EntityObject, so Entity Framework tracks changes through the
''' ReportPropertyChanging and ReportPropertyChanged calls in each setter. IsReference:=True lets
''' the DataContract serializer write a shared object once and refer back to it. Without it, a graph
''' where related entities point back at each other could not be serialized.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeHistoryArchiveItem")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyFeeHistoryArchiveItem
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields for the mapped columns. Inside this class, assign through the properties
    ''' rather than these fields, or the change tracker never learns of the new value and it is not
    ''' saved.
    ''' </summary>
    Private _LedgerID As Integer
    ''' <summary>
    ''' A Nullable(Of T) field starts with HasValue False. Reading .Value while it is Nothing throws
    ''' InvalidOperationException, so readers should test HasValue or use GetValueOrDefault before
    ''' doing arithmetic or comparisons.
    ''' </summary>
    Private _LedgerDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Plain Integer fields cannot hold Nothing. An unset BatchID, InvoiceID, FamilyID,
    ''' TransactionTypeID or UserID reads as 0, and an added row carrying that 0 sends 0 to the
    ''' store, not NULL.
    ''' </summary>
    Private _BatchID As Integer
    Private _InvoiceID As Integer
    ''' <summary>
    ''' Not nullable. An instance made with New() and never assigned keeps DateTime.MinValue here.
    ''' </summary>
    Private _InvoiceDate As DateTime
    Private _FamilyID As Integer
    Private _ChildID As Nullable(Of Integer)
    Private _ProgramID As Nullable(Of Integer)
    Private _ScheduleID As Nullable(Of Integer)
    Private _ProviderID As Nullable(Of Integer)
    Private _StartDate As Nullable(Of DateTime)
    Private _StopDate As Nullable(Of DateTime)
    Private _PaymentTypeID As Nullable(Of Integer)
    Private _RateTypeID As Nullable(Of Integer)
    Private _CareTimeID As Nullable(Of Integer)
    Private _Rate As Nullable(Of Decimal)
    Private _Units As Nullable(Of Decimal)
    ''' <summary>
    ''' Total is required, while PostingTotal and Amount below may be Nothing. Keep Nothing distinct
    ''' from zero when reading these: a Nothing PostingTotal is not a posted total of 0.
    ''' </summary>
    Private _Total As Decimal
    Private _PostingTotal As Nullable(Of Decimal)
    Private _TransactionTypeID As Integer
    Private _PaymentMethodID As Nullable(Of Integer)
    ''' <summary>
    ''' String fields start as Nothing, and their setters accept Nothing, so callers must allow for
    ''' it before calling string methods on ReferenceNo or Description.
    ''' </summary>
    Private _ReferenceNo As String
    Private _Description As String
    Private _Amount As Nullable(Of Decimal)
    Private _UserID As Integer
    ''' <summary>
    ''' A Boolean defaults to False, so an instance built with New() that never had Void assigned
    ''' reads as not void.
    ''' </summary>
    Private _Void As Boolean

    ''' <summary>
    ''' Entity Framework needs a parameterless constructor to materialize rows. Every field keeps
    ''' its type default here: 0, False, Nothing, or DateTime.MinValue for InvoiceDate.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Takes exactly the nine properties marked IsNullable:=False: LedgerID, BatchID, InvoiceID,
    ''' InvoiceDate, FamilyID, Total, TransactionTypeID, UserID and Void. Every nullable property
    ''' starts as Nothing. If a new non-nullable column is added to the model, add it here too, or
    ''' callers of this factory create rows without it. Values are assigned through the property
    ''' setters, so change notifications fire as usual.
    ''' </summary>
    Public Shared Function CreateFamilyFeeHistoryArchiveItem(ByVal ledgerID As Integer, ByVal batchID As Integer, ByVal invoiceID As Integer, ByVal invoiceDate As DateTime, ByVal familyID As Integer, ByVal total As Decimal, ByVal transactionTypeID As Integer, ByVal userID As Integer, ByVal void As Boolean) As FamilyFeeHistoryArchiveItem
        ' Inside the With block, the dotted names are the new object's properties and the bare
        ' names are the parameters. VB ignores case, so only the leading dot tells .Void from
        ' void. The assignments run in the listed order, each through its setter. The returned
        ' object is not added to any context here, so the caller must add it before SaveChanges
        ' can insert it.
        Return New FamilyFeeHistoryArchiveItem() With {.LedgerID = ledgerID, .BatchID = batchID, .InvoiceID = invoiceID, .InvoiceDate = invoiceDate, .FamilyID = familyID, .Total = total, .TransactionTypeID = transactionTypeID, .UserID = userID, .Void = void}
    End Function

    ''' <summary>
    ''' Entity key. Two instances with the same LedgerID cannot both be attached to one context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property LedgerID() As Integer
        Get
            ' Each scalar getter only returns its backing field. No loading happens and no event
            ' is raised, so reading a column has no side effects on tracking.
            Return _LedgerID
        End Get
        Set(ByVal value As Integer)
            ' Only the key setter compares before reporting. Entity Framework refuses a change to
            ' the key of a tracked entity, so assigning the same value again must not be reported
            ' as a change.
            If _LedgerID <> value Then
                ' ReportPropertyChanging and ReportPropertyChanged work as a pair, with Changing
                ' first. The base class relies on that order to note the old value before the
                ' write and to record the change after it. Every setter in this class keeps the
                ' same three-step shape.
                ReportPropertyChanging("LedgerID")
                ' For an Integer, SetValidValue returns the value unchanged, so after this line
                ' _LedgerID equals value.
                _LedgerID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("LedgerID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' EdmScalarPropertyAttribute ties this property to the model property of the same name. Here
    ''' IsNullable:=True agrees with the Nullable(Of DateTime) type. When a column changes, keep the
    ''' flag, the CLR type and the model in step with each other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LedgerDate() As Nullable(Of DateTime)
        Get
            Return _LedgerDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ' From here on, setters have no equality check. Assigning the value a property already
            ' holds still raises both change notifications.
            ReportPropertyChanging("LedgerDate")
            ' For a Nullable value, Nothing passes through as Nothing. Clearing LedgerDate is
            ' therefore allowed, and it is reported like any other change.
            _LedgerDate = StructuralObject.SetValidValue(value)
            ' Raised after the write, so PropertyChanged handlers bound to this entity already see
            ' the new LedgerDate when they run.
            ReportPropertyChanged("LedgerDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property BatchID() As Integer
        Get
            Return _BatchID
        End Get
        Set(ByVal value As Integer)
            ' The string passed to ReportPropertyChanging and to ReportPropertyChanged must name
            ' this property exactly, in both calls. If the property is renamed, both strings have
            ' to change with it.
            ReportPropertyChanging("BatchID")
            _BatchID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BatchID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property InvoiceID() As Integer
        Get
            Return _InvoiceID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("InvoiceID")
            _InvoiceID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InvoiceID")
        End Set
    End Property

    ''' <summary>
    ''' InvoiceDate is a plain DateTime, while LedgerDate, StartDate and StopDate are nullable. That
    ''' makes InvoiceDate the only date column here that always holds a value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property InvoiceDate() As DateTime
        Get
            Return _InvoiceDate
        End Get
        Set(ByVal value As DateTime)
            ReportPropertyChanging("InvoiceDate")
            ' The value is stored as given, including its DateTimeKind and time of day. Nothing
            ' here converts to or from UTC or truncates to a date.
            _InvoiceDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InvoiceDate")
        End Set
    End Property

    ''' <summary>
    ''' FamilyID is required. The ids that follow, ChildID through CareTimeID, may each be Nothing
    ''' independently of one another.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    ''' <summary>
    ''' Assigning ChildID writes only this field and raises its notifications. Nothing in this class
    ''' updates the Child navigation property to match, and setting Child does not write this field
    ''' either.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChildID() As Nullable(Of Integer)
        Get
            Return _ChildID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramID() As Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ScheduleID() As Nullable(Of Integer)
        Get
            Return _ScheduleID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property

    ''' <summary>
    ''' ProviderID is a single column, while this class has two Provider navigation properties on
    ''' separate associations, Provider and tblProvider. No code here links ProviderID to either of
    ''' them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return _ProviderID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    ''' <summary>
    ''' StartDate and StopDate are set independently and are not related anywhere in this class.
    ''' Either may be Nothing, and no check compares them, so a StopDate earlier than StartDate is
    ''' accepted as given.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartDate() As Nullable(Of DateTime)
        Get
            Return _StartDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate() As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PaymentTypeID() As Nullable(Of Integer)
        Get
            Return _PaymentTypeID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("PaymentTypeID")
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RateTypeID() As Nullable(Of Integer)
        Get
            Return _RateTypeID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CareTimeID() As Nullable(Of Integer)
        Get
            Return _CareTimeID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("CareTimeID")
            _CareTimeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CareTimeID")
        End Set
    End Property

    ''' <summary>
    ''' Rate and Units are separate nullable values. With VB's lifted operators, a product such as
    ''' Rate * Units is Nothing whenever either side is Nothing. For example, Rate 12.50 with Units
    ''' Nothing gives Nothing, not 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Rate() As Nullable(Of Decimal)
        Get
            Return _Rate
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("Rate")
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Units() As Nullable(Of Decimal)
        Get
            Return _Units
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Units accepts any Decimal, including zero or a negative number. There is no range
            ' check, so assigning -2 stores -2.
            ReportPropertyChanging("Units")
            _Units = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Units")
        End Set
    End Property

    ''' <summary>
    ''' Total is assigned directly and is not computed from Rate and Units anywhere in this class.
    ''' It can therefore differ from their product, for example Total 30 with Rate 12.50 and Units
    ''' 2.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Total() As Decimal
        Get
            Return _Total
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("Total")
            ' SetValidValue returns the Decimal as passed, and no rounding to a currency scale
            ' happens here. A value of 10.125 is kept in the field as 10.125.
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PostingTotal() As Nullable(Of Decimal)
        Get
            Return _PostingTotal
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("PostingTotal")
            _PostingTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PostingTotal")
        End Set
    End Property

    ''' <summary>
    ''' TransactionTypeID is a required Integer. The TransactionType navigation property further
    ''' down reads the relationship manager, and this setter never touches it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TransactionTypeID() As Integer
        Get
            Return _TransactionTypeID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TransactionTypeID")
            _TransactionTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TransactionTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PaymentMethodID() As Nullable(Of Integer)
        Get
            Return _PaymentMethodID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("PaymentMethodID")
            _PaymentMethodID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentMethodID")
        End Set
    End Property

    ''' <summary>
    ''' ReferenceNo and Description are the only String columns, and both setters use the
    ''' two-argument SetValidValue overload.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ReferenceNo() As String
        Get
            Return _ReferenceNo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ReferenceNo")
            ' The True argument permits Nothing. With False, SetValidValue throws a
            ' ConstraintException on Nothing. No length limit is checked here, so an overlong
            ' string only fails when the store rejects it.
            _ReferenceNo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReferenceNo")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Description")
            ' Uses the same nullable-string call as ReferenceNo, so Description also accepts
            ' Nothing and has no length check in this setter.
            _Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property

    ''' <summary>
    ''' Amount, like PostingTotal, may be Nothing. Total, PostingTotal and Amount are three separate
    ''' columns, and this class keeps no rule linking one to another.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Amount() As Nullable(Of Decimal)
        Get
            Return _Amount
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("Amount")
            _Amount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Amount")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property UserID() As Integer
        Get
            Return _UserID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property

    ''' <summary>
    ''' Void is a required flag. A row built by the factory must be given an explicit True or False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Void() As Boolean
        Get
            Return _Void
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Void")
            ' Setting Void changes only this flag. Total, Amount and PostingTotal keep their
            ' values, and the row itself stays in place.
            _Void = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Void")
        End Set
    End Property

    'Associations
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblChild", "Child")>
    Public Property Child() As Child
        Get
            ' The relationship name and role strings must match the association in the model
            ' exactly, or the relationship manager throws at run time. Every navigation property
            ' below follows the same rule. The result is whatever the relationship currently
            ' holds. Nothing means no related entity is attached or loaded, even if ChildID has a
            ' value.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tarcARLedger_tblChild", "Child").Value
        End Get
        Set(ByVal value As Child)
            ' Assigning Nothing removes the relationship. An entity from a different context
            ' cannot be assigned here.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tarcARLedger_tblChild", "Child").Value = value
        End Set
    End Property

    ''' <summary>
    ''' The EntityReference exposes loading and the related EntityKey. It is hidden from designers,
    ''' and the plain navigation property is the one for normal use.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            ' Returns the EntityReference itself rather than its Value. Calling Load on it reads
            ' the related row from the store, which requires this entity to be attached to a
            ' context. IsLoaded on the same reference reports whether it has been loaded.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tarcARLedger_tblChild", "Child")
        End Get
        Set(ByVal value As EntityReference(Of Child))
            ' Nothing is ignored. A serializer that writes an empty reference then leaves the
            ' existing one in place. Clearing the relationship goes through the Child property
            ' instead. The same rule holds for every Reference property below.
            If value IsNot Nothing Then
                ' InitializeRelatedReference adopts a reference built elsewhere as this entity's
                ' reference for the Child association. A reference restored by the DataContract
                ' serializer keeps its EntityKey and value this way.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tarcARLedger_tblChild", "Child", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore leave the entity-valued navigation properties out of XmlSerializer
    ''' output, whether plain or SOAP-encoded. DataMember keeps them in DataContract output, where
    ''' IsReference lets shared and circular links be written.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            ' The association name is "CAREData." joined to the name in the attribute above. The
            ' two must stay identical for the getter, for the setter and for the matching
            ' Reference property.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tarcARLedger_tblFamily", "Family").Value
        End Get
        Set(ByVal value As Family)
            ' Assigning a different Family replaces the link this row held. The previously linked
            ' Family is only unlinked, not deleted.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tarcARLedger_tblFamily", "Family").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            ' Reads the same relationship as the Family property, so Value on this reference
            ' returns the same object that Family returns.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tarcARLedger_tblFamily", "Family")
        End Get
        Set(ByVal value As EntityReference(Of Family))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tarcARLedger_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Program and the associations after it repeat the pattern used by Child and Family. Only the
    ''' type, association name and role differ, and each string pair must match its own attribute.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblProgram", "Program")>
    Public Property Program() As Program
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tarcARLedger_tblProgram", "Program").Value
        End Get
        Set(ByVal value As Program)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tarcARLedger_tblProgram", "Program").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tarcARLedger_tblProgram", "Program")
        End Get
        Set(ByVal value As EntityReference(Of Program))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tarcARLedger_tblProgram", "Program", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property uses FK_tarcARLedger_tblProvider. The tblProvider property at the end uses
    ''' FK_tarcARLedger_tblProvider1 with the same role name, so code that reads or sets a provider
    ''' must choose the property tied to the intended association.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tarcARLedger_tblProvider", "Provider").Value
        End Get
        Set(ByVal value As Provider)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tarcARLedger_tblProvider", "Provider").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tarcARLedger_tblProvider", "Provider")
        End Get
        Set(ByVal value As EntityReference(Of Provider))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tarcARLedger_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Schedule is separate from the ScheduleID column above. Setting one leaves the other as it
    ''' was.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblSchedule", "Schedule")>
    Public Property Schedule() As Schedule
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tarcARLedger_tblSchedule", "Schedule").Value
        End Get
        Set(ByVal value As Schedule)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tarcARLedger_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ScheduleReference() As EntityReference(Of Schedule)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tarcARLedger_tblSchedule", "Schedule")
        End Get
        Set(ByVal value As EntityReference(Of Schedule))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tarcARLedger_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' From here on, the association names contain tlkp where the earlier ones contain tbl. They
    ''' are matched character for character against the model and must be kept exactly as written.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpCareTime", "CareTime")>
    Public Property CareTime() As CareTime
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tarcARLedger_tlkpCareTime", "CareTime").Value
        End Get
        Set(ByVal value As CareTime)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tarcARLedger_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property CareTimeReference() As EntityReference(Of CareTime)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tarcARLedger_tlkpCareTime", "CareTime")
        End Get
        Set(ByVal value As EntityReference(Of CareTime))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tarcARLedger_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' PaymentMethod shares only its name with the PaymentMethodID column. This class has no code
    ''' that copies a value between the two.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpPaymentMethod", "PaymentMethod")>
    Public Property PaymentMethod() As PaymentMethod
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentMethod)("CAREData.FK_tarcARLedger_tlkpPaymentMethod", "PaymentMethod").Value
        End Get
        Set(ByVal value As PaymentMethod)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentMethod)("CAREData.FK_tarcARLedger_tlkpPaymentMethod", "PaymentMethod").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property PaymentMethodReference() As EntityReference(Of PaymentMethod)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentMethod)("CAREData.FK_tarcARLedger_tlkpPaymentMethod", "PaymentMethod")
        End Get
        Set(ByVal value As EntityReference(Of PaymentMethod))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentMethod)("CAREData.FK_tarcARLedger_tlkpPaymentMethod", "PaymentMethod", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpPaymentType", "PaymentType")>
    Public Property PaymentType() As PaymentType
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tarcARLedger_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(ByVal value As PaymentType)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tarcARLedger_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tarcARLedger_tlkpPaymentType", "PaymentType")
        End Get
        Set(ByVal value As EntityReference(Of PaymentType))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tarcARLedger_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' RateType, TransactionType and User below follow the same getter, setter and Reference shape.
    ''' Each differs only in its type and its association string.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpRateType", "RateType")>
    Public Property RateType() As RateType
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tarcARLedger_tlkpRateType", "RateType").Value
        End Get
        Set(ByVal value As RateType)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tarcARLedger_tlkpRateType", "RateType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tarcARLedger_tlkpRateType", "RateType")
        End Get
        Set(ByVal value As EntityReference(Of RateType))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tarcARLedger_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpTransactionType", "TransactionType")>
    Public Property TransactionType() As TransactionType
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("CAREData.FK_tarcARLedger_tlkpTransactionType", "TransactionType").Value
        End Get
        Set(ByVal value As TransactionType)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("CAREData.FK_tarcARLedger_tlkpTransactionType", "TransactionType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property TransactionTypeReference() As EntityReference(Of TransactionType)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("CAREData.FK_tarcARLedger_tlkpTransactionType", "TransactionType")
        End Get
        Set(ByVal value As EntityReference(Of TransactionType))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TransactionType)("CAREData.FK_tarcARLedger_tlkpTransactionType", "TransactionType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' UserID is a required column, but the User navigation value may still be Nothing when the
    ''' relationship is not loaded. The two are read from different places.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpUser", "User")>
    Public Property User() As User
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tarcARLedger_tlkpUser", "User").Value
        End Get
        Set(ByVal value As User)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tarcARLedger_tlkpUser", "User").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tarcARLedger_tlkpUser", "User")
        End Get
        Set(ByVal value As EntityReference(Of User))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tarcARLedger_tlkpUser", "User", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a second association to Provider, separate from the Provider property above. Both
    ''' use the role name "Provider" and are told apart only by the association name ending in "1".
    ''' Setting one of them never changes the other.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblProvider1", "Provider")>
    Public Property tblProvider() As Provider
        Get
            ' Because each property reads its own association, Provider and tblProvider can return
            ' two different Provider objects, or the same one, or Nothing independently.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tarcARLedger_tblProvider1", "Provider").Value
        End Get
        Set(ByVal value As Provider)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tarcARLedger_tblProvider1", "Provider").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tblProviderReference() As EntityReference(Of Provider)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tarcARLedger_tblProvider1", "Provider")
        End Get
        Set(ByVal value As EntityReference(Of Provider))
            If value IsNot Nothing Then
                ' Adopts the reference into the association ending in 1. A deserialized
                ' tblProviderReference therefore lands only on tblProvider and never on the
                ' Provider association.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tarcARLedger_tblProvider1", "Provider", value)
            End If
        End Set
    End Property
End Class
