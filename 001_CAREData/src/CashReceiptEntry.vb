' Represents one cash receipt transaction as an Entity Framework entity. It carries a key,
' invoice, family, program, user and amount values, optional payment method, provider and date
' values, and navigation links to Family, Program, User, PaymentMethod and TransactionType.
' CreateCashReceiptEntry fills every non-nullable scalar, and each scalar setter then reports its
' change to the object context. Each navigation property goes through the RelationshipManager by
' relationship and role name and is paired with a designer-hidden EntityReference property that
' DataContractSerializer also carries. Two plain properties at the end hold extra values that are
' neither mapped nor change-tracked.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports CAREData.CaseComment

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CashReceiptEntry")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class CashReceiptEntry	'This is an EF data object created from tblCashReceiptEntry.
    Inherits EntityObject

    ''' <summary>
    ''' The Nullable(Of ...) fields match the properties flagged IsNullable:=True below. The plain
    ''' Integer, Decimal and DateTime fields default to 0 or DateTime.MinValue until assigned, and
    ''' the factory takes a value for each of them.
    ''' </summary>
    Private _ID As Integer
    Private _InvoiceID As Integer
    Private _FamilyID As Integer
    Private _ProgramID As Integer
    Private _TransactionDate As DateTime
    Private _TransactionTypeID As Integer
    Private _PaymentMethodID As Nullable(Of Integer)
    Private _ReferenceNumber As String
    Private _Description As String
    Private _PaymentAmount As Decimal
    Private _AppliedAmount As Decimal
    Private _UserID As Integer
    Private _ProviderID As Nullable(Of Integer)
    Private _QueueSubmissionDate As Nullable(Of DateTime)
    Private _PortalPayment As Nullable(Of Byte)
    Private _EntryDate As Nullable(Of DateTime)

    ''' <summary>
    ''' The nine arguments cover exactly the properties mapped with IsNullable:=False.
    ''' ReferenceNumber, Description and the Nullable fields stay Nothing, and no navigation link is
    ''' set. Each assignment runs its setter, so every non-key value raises change events even when
    ''' it equals the default. An id of 0 raises none, because the key setter ignores same-value
    ''' writes.
    ''' </summary>
    Public Shared Function CreateCashReceiptEntry(id As Integer, invoiceID As Integer, familyID As Integer, programID As Integer, transactionDate As DateTime, transactionTypeID As Integer, paymentAmount As Decimal, appliedAmount As Decimal, userID As Integer) As CashReceiptEntry
        Return New CashReceiptEntry() With {.ID = id, .InvoiceID = invoiceID, .FamilyID = familyID, .ProgramID = programID, .TransactionDate = transactionDate, .TransactionTypeID = transactionTypeID, .PaymentAmount = paymentAmount, .AppliedAmount = appliedAmount, .UserID = userID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Guarding on inequality makes reassigning the current ID a silent no-op. Entity
            ' Framework refuses a key change on an entity attached to a context, so only a real
            ' change reaches ReportPropertyChanging.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property InvoiceID() As Integer
        Get
            Return _InvoiceID
        End Get
        Set(value As Integer)
            ' InvoiceID is a plain integer with no navigation property in this class, and nothing
            ' here checks that the invoice exists. Unlike ID, it reports a change on every
            ' assignment.
            ReportPropertyChanging("InvoiceID")
            _InvoiceID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InvoiceID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ' The scalar FamilyID and the Family navigation property below are set separately.
            ' This setter writes only the number and does not touch the Family reference.
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProgramID() As Integer
        Get
            Return _ProgramID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TransactionDate() As DateTime
        Get
            Return _TransactionDate
        End Get
        Set(value As DateTime)
            ' The DateTime is stored as given, with its Kind unchanged; this setter does no
            ' conversion to or from local time.
            ReportPropertyChanging("TransactionDate")
            _TransactionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TransactionDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TransactionTypeID() As Integer
        Get
            Return _TransactionTypeID
        End Get
        Set(value As Integer)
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
        Set(value As Nullable(Of Integer))
            ' Assigning Nothing stores no payment method. The value is kept as a bare ID, while
            ' the PaymentMethod navigation property reaches the related row through its own
            ' relationship.
            ReportPropertyChanging("PaymentMethodID")
            _PaymentMethodID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentMethodID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ReferenceNumber() As String
        Get
            Return _ReferenceNumber
        End Get
        Set(value As String)
            ' ReferenceNumber and Description accept Nothing because of the True nullable flag
            ' passed to SetValidValue.
            ReportPropertyChanging("ReferenceNumber")
            _ReferenceNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReferenceNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(value As String)
            ReportPropertyChanging("Description")
            _Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PaymentAmount() As Decimal
        Get
            Return _PaymentAmount
        End Get
        Set(value As Decimal)
            ' Amounts are taken as given, and this class makes no sign, rounding or
            ' PaymentAmount-versus-AppliedAmount check. For example, 100.00 paid with 40.00
            ' applied is stored as exactly those two values.
            ReportPropertyChanging("PaymentAmount")
            _PaymentAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentAmount")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AppliedAmount() As Decimal
        Get
            Return _AppliedAmount
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("AppliedAmount")
            _AppliedAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AppliedAmount")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property UserID() As Integer
        Get
            Return _UserID
        End Get
        Set(value As Integer)
            ' UserID follows the same pattern. The User navigation property below is the
            ' object-level view of the user, reached through its own relationship.
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return _ProviderID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property QueueSubmissionDate() As Nullable(Of DateTime)
        Get
            Return _QueueSubmissionDate
        End Get
        Set(value As Nullable(Of DateTime))
            ' Nothing is a valid value here and, per IsNullable:=True, maps to a null column.
            ' EntryDate below behaves the same way.
            ReportPropertyChanging("QueueSubmissionDate")
            _QueueSubmissionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("QueueSubmissionDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PortalPayment() As Nullable(Of Byte)
        Get
            Return _PortalPayment
        End Get
        Set(value As Nullable(Of Byte))
            ' PortalPayment is a nullable Byte, so it holds Nothing or a value from 0 through 255;
            ' no narrower range is enforced here.
            ReportPropertyChanging("PortalPayment")
            _PortalPayment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PortalPayment")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate() As Nullable(Of DateTime)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCashReceiptResult_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            ' "Family" here is the target role name in the relationship, and the first string must
            ' equal the attribute's namespace joined with its relationship name, or the lookup
            ' fails. Value is Nothing while the related Family is neither loaded nor assigned.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblCashReceiptResult_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblCashReceiptResult_tblFamily", "Family").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblCashReceiptResult_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' A Nothing reference is ignored, so removing the link has to go through the Family
            ' property instead. A non-null EntityReference, for example one produced by
            ' deserialization, is bound into this entity's relationship manager.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblCashReceiptResult_tblFamily", "Family", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCashReceiptResult_tblProgram", "Program")>
    Public Property Program() As Program
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblCashReceiptResult_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblCashReceiptResult_tblProgram", "Program").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblCashReceiptResult_tblProgram", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblCashReceiptResult_tblProgram", "Program", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCashReceiptResult_tlkpUser", "User")>
    Public Property User() As User
        Get
            ' Returns Nothing if the related User is neither loaded nor assigned. The relationship
            ' name ending in tlkpUser must match the model exactly.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblCashReceiptResult_tlkpUser", "User").Value
        End Get
        Set(value As User)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblCashReceiptResult_tlkpUser", "User").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblCashReceiptResult_tlkpUser", "User")
        End Get
        Set(value As EntityReference(Of User))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblCashReceiptResult_tlkpUser", "User", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCashReceiptResult_tlkpPaymentMethod", "tlkpPaymentMethod")>
    Public Property PaymentMethod() As PaymentMethod
        Get
            ' The role name here is "tlkpPaymentMethod", not the property name PaymentMethod. The
            ' getter, the setter and PaymentMethodReference must all pass the same relationship
            ' and role strings, or the lookup fails.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentMethod)("CAREData.FK_tblCashReceiptResult_tlkpPaymentMethod", "tlkpPaymentMethod").Value
        End Get
        Set(value As PaymentMethod)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentMethod)("CAREData.FK_tblCashReceiptResult_tlkpPaymentMethod", "tlkpPaymentMethod").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property PaymentMethodReference() As EntityReference(Of PaymentMethod)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentMethod)("CAREData.FK_tblCashReceiptResult_tlkpPaymentMethod", "tlkpPaymentMethod")
        End Get
        Set(value As EntityReference(Of PaymentMethod))
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentMethod)("CAREData.FK_tblCashReceiptResult_tlkpPaymentMethod", "tlkpPaymentMethod", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCashReceiptResult_tlkpTransactionType", "tlkpTransactionType")>
    Public Property TransactionType() As TransactionType
        Get
            ' The role string is "tlkpTransactionType", matching the attribute's third argument
            ' rather than the property name.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("CAREData.FK_tblCashReceiptResult_tlkpTransactionType", "tlkpTransactionType").Value
        End Get
        Set(value As TransactionType)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("CAREData.FK_tblCashReceiptResult_tlkpTransactionType", "tlkpTransactionType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property TransactionTypeReference() As EntityReference(Of TransactionType)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("CAREData.FK_tblCashReceiptResult_tlkpTransactionType", "tlkpTransactionType")
        End Get
        Set(value As EntityReference(Of TransactionType))
            ' As with the other reference setters, Nothing leaves the current link untouched.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TransactionType)("CAREData.FK_tblCashReceiptResult_tlkpTransactionType", "tlkpTransactionType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' LastBillingChild and FamilyBalance carry no Edm or DataMember attributes. They are therefore
    ''' not part of the mapped model and raise no change events. Because the class is a
    ''' DataContract, DataContractSerializer also leaves them out, so any code that uses them must
    ''' fill them itself after loading.
    ''' </summary>
    Public Property LastBillingChild As String
    ''' <summary>
    ''' FamilyBalance defaults to 0 rather than Nothing when it is never filled, so a zero balance
    ''' cannot be told apart from an unset one.
    ''' </summary>
    Public Property FamilyBalance As Decimal


End Class
