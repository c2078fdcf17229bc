' Represents the PaymentMethod entity, with an Integer key and two required strings, Name and
' Code. It also exposes three collections of dependent rows: FamilyFeeHistoryItem,
' CashReceiptEntry and FamilyFeeHistoryArchiveItem entities, each reached through its own
' relationship name. Scalar setters notify the change tracker and validate through SetValidValue,
' while collection setters bind only non-Nothing collections. Every collection getter returns a
' live EntityCollection, so adding an item there sets that item's relationship to this payment
' method in the tracker.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="PaymentMethod"),
 Serializable(),
 DataContract(IsReference:=True)>
Public Class PaymentMethod
    Inherits EntityObject


    ''' <summary>
    ''' Name and Code are both validated with nullability off, in that order. For example,
    ''' CreatePaymentMethod(2, "Cash", Nothing) sets ID and Name, then throws a ConstraintException
    ''' on Code, so no instance is returned.
    ''' </summary>
    Public Shared Function CreatePaymentMethod(id As Integer, name As String, code As String) As PaymentMethod
        Dim newMethod As New PaymentMethod()
        newMethod.ID = id
        newMethod.Name = name
        newMethod.Code = code

        Return newMethod
    End Function

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Assigning the same key again raises no notifications, and only a changed key is
            ' reported.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' Nothing fails here with a ConstraintException, and the exception comes before the
            ' field is written, so the old name is kept.
            _Name = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            ' Code follows the same rule as Name: Nothing throws, and the previous code stays in
            ' place.
            _Code = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnore(), SoapIgnore(), DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData",
                                                "FK_tblARLedger_tlkpPaymentMethod",
                                                "FamilyFeeHistoryItem")>
    Public Property FamilyFeeHistoryItems() As EntityCollection(Of FamilyFeeHistoryItem)
        Get
            ' Uses the relationship FK_tblARLedger_tlkpPaymentMethod with role
            ' FamilyFeeHistoryItem. Both strings must match the model for the RelationshipManager
            ' lookup to succeed.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                        GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpPaymentMethod",
                                                                      "FamilyFeeHistoryItem")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryItem))
            ' A Nothing value is ignored. Otherwise the given collection is bound through
            ' InitializeRelatedCollection under the same relationship and role.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                        InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpPaymentMethod",
                                                                             "FamilyFeeHistoryItem",
                                                                             value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnore(), SoapIgnore(), DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCashReceiptResult_tlkpPaymentMethod", "CashReceiptEntry")>
    Public Property CashReceiptEntries() As EntityCollection(Of CashReceiptEntry)
        Get
            ' Returns the CashReceiptEntry rows tied to this method through
            ' FK_tblCashReceiptResult_tlkpPaymentMethod. The count is 0 when none are related or
            ' none are loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                        GetRelatedCollection(Of CashReceiptEntry)("CAREData.FK_tblCashReceiptResult_tlkpPaymentMethod",
                                                                  "CashReceiptEntry")
        End Get
        Set(value As EntityCollection(Of CashReceiptEntry))
            ' Follows the same rule as FamilyFeeHistoryItems: Nothing leaves the existing
            ' collection in place.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                        InitializeRelatedCollection(Of CashReceiptEntry)("CAREData.FK_tblCashReceiptResult_tlkpPaymentMethod",
                                                                         "CashReceiptEntry", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnore(), SoapIgnore(), DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData",
                                                "FK_tarcARLedger_tlkpPaymentMethod",
                                                "tarcARLedger")>
    Public Property tarcARLedgers() As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            ' tarcARLedgers holds FamilyFeeHistoryArchiveItem entities under its own relationship,
            ' separate from FamilyFeeHistoryItems. Each item therefore appears in whichever
            ' collection matches its entity type.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                        GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpPaymentMethod",
                                                            "tarcARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryArchiveItem))
            ' A Nothing value is ignored, so only a supplied archive collection is bound to this
            ' entity.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                        InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpPaymentMethod",
                                                               "tarcARLedger", value)
            End If
        End Set
    End Property

End Class
