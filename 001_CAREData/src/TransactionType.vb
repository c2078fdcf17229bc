' Entity Framework entity for a transaction-type lookup row in the CAREData model. It holds a key,
' a required name, an optional code and an optional flag for cash receipt entry. Each scalar
' setter wraps its field write in ReportPropertyChanging and ReportPropertyChanged so the object
' context can track the change. The navigation properties keep no fields; they reach the related
' fee history, cash receipt and archive rows through the relationship manager.
' CreateTransactionType builds an instance with only the two required values set.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' DataContract with IsReference lets data contract serialization keep object identity, so a
''' related item that points back to this type is written once instead of recursing.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="TransactionType")>
<DataContract(IsReference:=True)>
Public Class TransactionType
    Inherits EntityObject
#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Notifications fire only when the key actually differs, so assigning the same ID to
            ' an attached entity reports no change; the Name, Code and flag setters below notify
            ' on every assignment, even an unchanged value.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    Private _ID As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            ' With isNullable False, SetValidValue rejects Nothing with a constraint error,
            ' matching the non-nullable mapping; the changing notification on the line above has
            ' already been raised by then.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property

    Private _Name As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Code")
            ' Nothing is accepted here because Code is mapped as nullable.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property

    Private _Code As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ShowInCashReceiptEntry() As Nullable(Of Boolean)
        Get
            Return _ShowInCashReceiptEntry
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("ShowInCashReceiptEntry")
            _ShowInCashReceiptEntry = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ShowInCashReceiptEntry")
        End Set
    End Property

    Private _ShowInCashReceiptEntry As Nullable(Of Boolean)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related collection out of XML and SOAP output, while
    ''' DataMember still includes it in data contract serialization.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpTransactionType", "FamilyFeeHistoryItem")>
    Public Property FamilyFeeHistoryItems As EntityCollection(Of FamilyFeeHistoryItem)
        Get
            ' The collection is looked up on every get by the qualified association name and the
            ' target role name; the role string must match the one passed in the setter.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpTransactionType", "FamilyFeeHistoryItem")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryItem))
            ' A Nothing value is ignored, so this setter never clears the relationship; a non-null
            ' collection is handed to InitializeRelatedCollection, as when a serializer restores
            ' the property.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpTransactionType", "FamilyFeeHistoryItem", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCashReceiptResult_tlkpTransactionType", "CashReceiptEntry")>
    Public Property CashReceiptEntries As EntityCollection(Of CashReceiptEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CashReceiptEntry)("CAREData.FK_tblCashReceiptResult_tlkpTransactionType", "CashReceiptEntry")
        End Get
        Set(value As EntityCollection(Of CashReceiptEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CashReceiptEntry)("CAREData.FK_tblCashReceiptResult_tlkpTransactionType", "CashReceiptEntry", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpTransactionType", "tarcARLedger")>
    Public Property tarcARLedgers As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpTransactionType", "tarcARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpTransactionType", "tarcARLedger", value)
            End If
        End Set
    End Property

#End Region

#Region "Factory Method"

    ''' <summary>
    ''' Only the non-nullable columns are parameters; Code and ShowInCashReceiptEntry are left
    ''' Nothing. A null name fails inside the Name setter.
    ''' </summary>
    Public Shared Function CreateTransactionType(id As Integer, name As String) As TransactionType
        Dim _TransactionType = New TransactionType()

        _TransactionType.ID = id
        _TransactionType.Name = name
        Return _TransactionType
    End Function

#End Region

End Class
