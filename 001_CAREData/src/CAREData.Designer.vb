Imports System.ComponentModel
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeHistoryDetailItem"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Serializable()>  _
Partial Public Class FamilyFeeHistoryDetailItem
    Inherits ComplexObject
    
    Private _InvoiceID As Integer
    
    Private _TransactionType As String
    
    Private _InvoiceDate As Nullable(Of Date)
    
    Private _LedgerDate As Nullable(Of Date)
    
    Private _ChildID As Nullable(Of Integer)
    
    Private _ProgramID As Integer
    
    Private _ProviderID As Nullable(Of Integer)
    
    Private _StartDate As Nullable(Of Date)
    
    Private _StopDate As Nullable(Of Date)
    
    Private _PaymentType As String
    
    Private _RateType As String
    
    Private _CareTime As String
    
    Private _ReferenceNumber As String
    
    Private _Description As String
    
    Private _Units As Nullable(Of Decimal)
    
    Private _Rate As Nullable(Of Decimal)
    
    Private _Total As Decimal
    
    '''<summary>
    '''Create a new FamilyFeeHistoryDetailItem object.
    '''</summary>
    '''<param name="invoiceID">Initial value of the InvoiceID property.</param>
    '''<param name="transactionType">Initial value of the TransactionType property.</param>
    '''<param name="programID">Initial value of the ProgramID property.</param>
    '''<param name="description">Initial value of the Description property.</param>
    '''<param name="total">Initial value of the Total property.</param>
    Public Shared Function CreateFamilyFeeHistoryDetailItem(ByVal invoiceID As Integer, ByVal transactionType As String, ByVal programID As Integer, ByVal description As String, ByVal total As Decimal) As FamilyFeeHistoryDetailItem
        Dim newItem As FamilyFeeHistoryDetailItem = New FamilyFeeHistoryDetailItem()
        newItem.InvoiceID = invoiceID
        newItem.TransactionType = transactionType
        newItem.ProgramID = programID
        newItem.Description = description
        newItem.Total = total
        Return newItem
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property InvoiceID() As Integer
        Get
            Return Me._InvoiceID
        End Get
        Set
            Me.OnInvoiceIDChanging(value)
            Me.ReportPropertyChanging("InvoiceID")
            Me._InvoiceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceID")
            Me.OnInvoiceIDChanged
        End Set
    End Property
    
    Partial Private Sub OnInvoiceIDChanging(ByVal value As Integer)
    End Sub
    
    Partial Private Sub OnInvoiceIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TransactionType() As String
        Get
            Return Me._TransactionType
        End Get
        Set
            Me.OnTransactionTypeChanging(value)
            Me.ReportPropertyChanging("TransactionType")
            Me._TransactionType = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("TransactionType")
            Me.OnTransactionTypeChanged
        End Set
    End Property
    
    Partial Private Sub OnTransactionTypeChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnTransactionTypeChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InvoiceDate() As Nullable(Of Date)
        Get
            Return Me._InvoiceDate
        End Get
        Set
            Me.OnInvoiceDateChanging(value)
            Me.ReportPropertyChanging("InvoiceDate")
            Me._InvoiceDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceDate")
            Me.OnInvoiceDateChanged
        End Set
    End Property
    
    Partial Private Sub OnInvoiceDateChanging(ByVal value As Nullable(Of Date))
    End Sub
    
    Partial Private Sub OnInvoiceDateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LedgerDate() As Nullable(Of Date)
        Get
            Return Me._LedgerDate
        End Get
        Set
            Me.OnLedgerDateChanging(value)
            Me.ReportPropertyChanging("LedgerDate")
            Me._LedgerDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LedgerDate")
            Me.OnLedgerDateChanged
        End Set
    End Property
    
    Partial Private Sub OnLedgerDateChanging(ByVal value As Nullable(Of Date))
    End Sub
    
    Partial Private Sub OnLedgerDateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ChildID() As Nullable(Of Integer)
        Get
            Return Me._ChildID
        End Get
        Set
            Me.OnChildIDChanging(value)
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
            Me.OnChildIDChanged
        End Set
    End Property
    
    Partial Private Sub OnChildIDChanging(ByVal value As Nullable(Of Integer))
    End Sub
    
    Partial Private Sub OnChildIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProgramID() As Integer
        Get
            Return Me._ProgramID
        End Get
        Set
            Me.OnProgramIDChanging(value)
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
            Me.OnProgramIDChanged
        End Set
    End Property
    
    Partial Private Sub OnProgramIDChanging(ByVal value As Integer)
    End Sub
    
    Partial Private Sub OnProgramIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return Me._ProviderID
        End Get
        Set
            Me.OnProviderIDChanging(value)
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
            Me.OnProviderIDChanged
        End Set
    End Property
    
    Partial Private Sub OnProviderIDChanging(ByVal value As Nullable(Of Integer))
    End Sub
    
    Partial Private Sub OnProviderIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.OnStartDateChanging(value)
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
            Me.OnStartDateChanged
        End Set
    End Property
    
    Partial Private Sub OnStartDateChanging(ByVal value As Nullable(Of Date))
    End Sub
    
    Partial Private Sub OnStartDateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.OnStopDateChanging(value)
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
            Me.OnStopDateChanged
        End Set
    End Property
    
    Partial Private Sub OnStopDateChanging(ByVal value As Nullable(Of Date))
    End Sub
    
    Partial Private Sub OnStopDateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PaymentType() As String
        Get
            Return Me._PaymentType
        End Get
        Set
            Me.OnPaymentTypeChanging(value)
            Me.ReportPropertyChanging("PaymentType")
            Me._PaymentType = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("PaymentType")
            Me.OnPaymentTypeChanged
        End Set
    End Property
    
    Partial Private Sub OnPaymentTypeChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnPaymentTypeChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateType() As String
        Get
            Return Me._RateType
        End Get
        Set
            Me.OnRateTypeChanging(value)
            Me.ReportPropertyChanging("RateType")
            Me._RateType = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("RateType")
            Me.OnRateTypeChanged
        End Set
    End Property
    
    Partial Private Sub OnRateTypeChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnRateTypeChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CareTime() As String
        Get
            Return Me._CareTime
        End Get
        Set
            Me.OnCareTimeChanging(value)
            Me.ReportPropertyChanging("CareTime")
            Me._CareTime = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("CareTime")
            Me.OnCareTimeChanged
        End Set
    End Property
    
    Partial Private Sub OnCareTimeChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnCareTimeChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReferenceNumber() As String
        Get
            Return Me._ReferenceNumber
        End Get
        Set
            Me.OnReferenceNumberChanging(value)
            Me.ReportPropertyChanging("ReferenceNumber")
            Me._ReferenceNumber = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("ReferenceNumber")
            Me.OnReferenceNumberChanged
        End Set
    End Property
    
    Partial Private Sub OnReferenceNumberChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnReferenceNumberChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.OnDescriptionChanging(value)
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("Description")
            Me.OnDescriptionChanged
        End Set
    End Property
    
    Partial Private Sub OnDescriptionChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnDescriptionChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Units() As Nullable(Of Decimal)
        Get
            Return Me._Units
        End Get
        Set
            Me.OnUnitsChanging(value)
            Me.ReportPropertyChanging("Units")
            Me._Units = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Units")
            Me.OnUnitsChanged
        End Set
    End Property
    
    Partial Private Sub OnUnitsChanging(ByVal value As Nullable(Of Decimal))
    End Sub
    
    Partial Private Sub OnUnitsChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Rate() As Nullable(Of Decimal)
        Get
            Return Me._Rate
        End Get
        Set
            Me.OnRateChanging(value)
            Me.ReportPropertyChanging("Rate")
            Me._Rate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Rate")
            Me.OnRateChanged
        End Set
    End Property
    
    Partial Private Sub OnRateChanging(ByVal value As Nullable(Of Decimal))
    End Sub
    
    Partial Private Sub OnRateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Total() As Decimal
        Get
            Return Me._Total
        End Get
        Set
            Me.OnTotalChanging(value)
            Me.ReportPropertyChanging("Total")
            Me._Total = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Total")
            Me.OnTotalChanged
        End Set
    End Property
    
    Partial Private Sub OnTotalChanging(ByVal value As Decimal)
    End Sub
    
    Partial Private Sub OnTotalChanged()
    End Sub

End Class

<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeHistorySummaryItem"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Serializable()>  _
Partial Public Class FamilyFeeHistorySummaryItem
    Inherits ComplexObject
    
    Private _ID As String
    
    Private _Division As String
    
    Private _FamilyID As Integer
    
    Private _InvoiceID As Integer
    
    Private _InvoiceDate As Date
    
    Private _InvoiceDateChar As String
    
    Private _TransactionTypeID As Byte
    
    Private _TransactionType As String
    
    Private _Void As String
    
    Private _Credits As Decimal
    
    Private _Debits As Decimal
    
    Private _Balance As Nullable(Of Decimal)
    
    Private _ReferenceNo As String
    
    Private _PPBalance As Nullable(Of Decimal)
    
    '''<summary>
    '''Create a new FamilyFeeHistorySummaryItem object.
    '''</summary>
    '''<param name="familyID">Initial value of the FamilyID property.</param>
    '''<param name="invoiceID">Initial value of the InvoiceID property.</param>
    '''<param name="invoiceDate">Initial value of the InvoiceDate property.</param>
    '''<param name="transactionTypeID">Initial value of the TransactionTypeID property.</param>
    '''<param name="credits">Initial value of the Credits property.</param>
    '''<param name="debits">Initial value of the Debits property.</param>
    Public Shared Function CreateFamilyFeeHistorySummaryItem(ByVal familyID As Integer, ByVal invoiceID As Integer, ByVal invoiceDate As Date, ByVal transactionTypeID As Byte, ByVal credits As Decimal, ByVal debits As Decimal) As FamilyFeeHistorySummaryItem
        Dim newItem As FamilyFeeHistorySummaryItem = New FamilyFeeHistorySummaryItem()
        newItem.FamilyID = familyID
        newItem.InvoiceID = invoiceID
        newItem.InvoiceDate = invoiceDate
        newItem.TransactionTypeID = transactionTypeID
        newItem.Credits = credits
        newItem.Debits = debits
        Return newItem
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ID() As String
        Get
            Return Me._ID
        End Get
        Set
            Me.OnIDChanging(value)
            Me.ReportPropertyChanging("ID")
            Me._ID = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("ID")
            Me.OnIDChanged
        End Set
    End Property
    
    Partial Private Sub OnIDChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Division() As String
        Get
            Return Me._Division
        End Get
        Set
            Me.OnDivisionChanging(value)
            Me.ReportPropertyChanging("Division")
            Me._Division = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("Division")
            Me.OnDivisionChanged
        End Set
    End Property
    
    Partial Private Sub OnDivisionChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnDivisionChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set
            Me.OnFamilyIDChanging(value)
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
            Me.OnFamilyIDChanged
        End Set
    End Property
    
    Partial Private Sub OnFamilyIDChanging(ByVal value As Integer)
    End Sub
    
    Partial Private Sub OnFamilyIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property InvoiceID() As Integer
        Get
            Return Me._InvoiceID
        End Get
        Set
            Me.OnInvoiceIDChanging(value)
            Me.ReportPropertyChanging("InvoiceID")
            Me._InvoiceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceID")
            Me.OnInvoiceIDChanged
        End Set
    End Property
    
    Partial Private Sub OnInvoiceIDChanging(ByVal value As Integer)
    End Sub
    
    Partial Private Sub OnInvoiceIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property InvoiceDate() As Date
        Get
            Return Me._InvoiceDate
        End Get
        Set
            Me.OnInvoiceDateChanging(value)
            Me.ReportPropertyChanging("InvoiceDate")
            Me._InvoiceDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceDate")
            Me.OnInvoiceDateChanged
        End Set
    End Property
    
    Partial Private Sub OnInvoiceDateChanging(ByVal value As Date)
    End Sub
    
    Partial Private Sub OnInvoiceDateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InvoiceDateChar() As String
        Get
            Return Me._InvoiceDateChar
        End Get
        Set
            Me.OnInvoiceDateCharChanging(value)
            Me.ReportPropertyChanging("InvoiceDateChar")
            Me._InvoiceDateChar = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("InvoiceDateChar")
            Me.OnInvoiceDateCharChanged
        End Set
    End Property
    
    Partial Private Sub OnInvoiceDateCharChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnInvoiceDateCharChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TransactionTypeID() As Byte
        Get
            Return Me._TransactionTypeID
        End Get
        Set
            Me.OnTransactionTypeIDChanging(value)
            Me.ReportPropertyChanging("TransactionTypeID")
            Me._TransactionTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TransactionTypeID")
            Me.OnTransactionTypeIDChanged
        End Set
    End Property
    
    Partial Private Sub OnTransactionTypeIDChanging(ByVal value As Byte)
    End Sub
    
    Partial Private Sub OnTransactionTypeIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TransactionType() As String
        Get
            Return Me._TransactionType
        End Get
        Set
            Me.OnTransactionTypeChanging(value)
            Me.ReportPropertyChanging("TransactionType")
            Me._TransactionType = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("TransactionType")
            Me.OnTransactionTypeChanged
        End Set
    End Property
    
    Partial Private Sub OnTransactionTypeChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnTransactionTypeChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Void() As String
        Get
            Return Me._Void
        End Get
        Set
            Me.OnVoidChanging(value)
            Me.ReportPropertyChanging("Void")
            Me._Void = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("Void")
            Me.OnVoidChanged
        End Set
    End Property
    
    Partial Private Sub OnVoidChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnVoidChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Credits() As Decimal
        Get
            Return Me._Credits
        End Get
        Set
            Me.OnCreditsChanging(value)
            Me.ReportPropertyChanging("Credits")
            Me._Credits = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Credits")
            Me.OnCreditsChanged
        End Set
    End Property
    
    Partial Private Sub OnCreditsChanging(ByVal value As Decimal)
    End Sub
    
    Partial Private Sub OnCreditsChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Debits() As Decimal
        Get
            Return Me._Debits
        End Get
        Set
            Me.OnDebitsChanging(value)
            Me.ReportPropertyChanging("Debits")
            Me._Debits = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Debits")
            Me.OnDebitsChanged
        End Set
    End Property
    
    Partial Private Sub OnDebitsChanging(ByVal value As Decimal)
    End Sub
    
    Partial Private Sub OnDebitsChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Balance() As Nullable(Of Decimal)
        Get
            Return Me._Balance
        End Get
        Set
            Me.OnBalanceChanging(value)
            Me.ReportPropertyChanging("Balance")
            Me._Balance = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Balance")
            Me.OnBalanceChanged
        End Set
    End Property
    
    Partial Private Sub OnBalanceChanging(ByVal value As Nullable(Of Decimal))
    End Sub
    
    Partial Private Sub OnBalanceChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReferenceNo() As String
        Get
            Return Me._ReferenceNo
        End Get
        Set
            Me.OnReferenceNoChanging(value)
            Me.ReportPropertyChanging("ReferenceNo")
            Me._ReferenceNo = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("ReferenceNo")
            Me.OnReferenceNoChanged
        End Set
    End Property
    
    Partial Private Sub OnReferenceNoChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnReferenceNoChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PPBalance() As Nullable(Of Decimal)
        Get
            Return Me._PPBalance
        End Get
        Set
            Me.OnPPBalanceChanging(value)
            Me.ReportPropertyChanging("PPBalance")
            Me._PPBalance = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PPBalance")
            Me.OnPPBalanceChanged
        End Set
    End Property
    
    Partial Private Sub OnPPBalanceChanging(ByVal value As Nullable(Of Decimal))
    End Sub
    
    Partial Private Sub OnPPBalanceChanged()
    End Sub

End Class

<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeProjection_CheckStatus_Item"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Serializable()>  _
Partial Public Class FamilyFeeProjection_CheckStatus_Item
    Inherits ComplexObject
    
    Private _TotalRecordCount As Integer
    
    Private _CurrentRecord As Integer
    
    Private _StartDate As Nullable(Of Date)
    
    Private _StopDate As Nullable(Of Date)
    
    Private _CurrentDate As Nullable(Of Date)
    
    '''<summary>
    '''Create a new FamilyFeeProjection_CheckStatus_Item object.
    '''</summary>
    '''<param name="totalRecordCount">Initial value of the TotalRecordCount property.</param>
    '''<param name="currentRecord">Initial value of the CurrentRecord property.</param>
    Public Shared Function CreateFamilyFeeProjection_CheckStatus_Item(ByVal totalRecordCount As Integer, ByVal currentRecord As Integer) As FamilyFeeProjection_CheckStatus_Item
        Dim newItem As FamilyFeeProjection_CheckStatus_Item = New FamilyFeeProjection_CheckStatus_Item()
        newItem.TotalRecordCount = totalRecordCount
        newItem.CurrentRecord = currentRecord
        Return newItem
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TotalRecordCount() As Integer
        Get
            Return Me._TotalRecordCount
        End Get
        Set
            Me.OnTotalRecordCountChanging(value)
            Me.ReportPropertyChanging("TotalRecordCount")
            Me._TotalRecordCount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalRecordCount")
            Me.OnTotalRecordCountChanged
        End Set
    End Property
    
    Partial Private Sub OnTotalRecordCountChanging(ByVal value As Integer)
    End Sub
    
    Partial Private Sub OnTotalRecordCountChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CurrentRecord() As Integer
        Get
            Return Me._CurrentRecord
        End Get
        Set
            Me.OnCurrentRecordChanging(value)
            Me.ReportPropertyChanging("CurrentRecord")
            Me._CurrentRecord = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CurrentRecord")
            Me.OnCurrentRecordChanged
        End Set
    End Property
    
    Partial Private Sub OnCurrentRecordChanging(ByVal value As Integer)
    End Sub
    
    Partial Private Sub OnCurrentRecordChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.OnStartDateChanging(value)
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
            Me.OnStartDateChanged
        End Set
    End Property
    
    Partial Private Sub OnStartDateChanging(ByVal value As Nullable(Of Date))
    End Sub
    
    Partial Private Sub OnStartDateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.OnStopDateChanging(value)
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
            Me.OnStopDateChanged
        End Set
    End Property
    
    Partial Private Sub OnStopDateChanging(ByVal value As Nullable(Of Date))
    End Sub
    
    Partial Private Sub OnStopDateChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CurrentDate() As Nullable(Of Date)
        Get
            Return Me._CurrentDate
        End Get
        Set
            Me.OnCurrentDateChanging(value)
            Me.ReportPropertyChanging("CurrentDate")
            Me._CurrentDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CurrentDate")
            Me.OnCurrentDateChanged
        End Set
    End Property
    
    Partial Private Sub OnCurrentDateChanging(ByVal value As Nullable(Of Date))
    End Sub
    
    Partial Private Sub OnCurrentDateChanged()
    End Sub

End Class

<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeQueue_Families"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Serializable()>  _
Partial Public Class FamilyFeeQueue_Families
    Inherits ComplexObject
    
    Private _FamilyID As Integer
    
    Private _PrimaryFirstName As String
    
    Private _PrimaryLastName As String
    
    Private _DivisionID As Integer
    
    Private _Division As String
    
    Private _SpecialistID As Nullable(Of Integer)
    
    Private _FirstName As String
    
    Private _LastName As String
    
    Private _Total As Nullable(Of Decimal)
    
    '''<summary>
    '''Create a new FamilyFeeQueue_Families object.
    '''</summary>
    '''<param name="familyID">Initial value of the FamilyID property.</param>
    '''<param name="divisionID">Initial value of the DivisionID property.</param>
    Public Shared Function CreateFamilyFeeQueue_Families(ByVal familyID As Integer, ByVal divisionID As Integer) As FamilyFeeQueue_Families
        Dim newItem As FamilyFeeQueue_Families = New FamilyFeeQueue_Families()
        newItem.FamilyID = familyID
        newItem.DivisionID = divisionID
        Return newItem
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set
            Me.OnFamilyIDChanging(value)
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
            Me.OnFamilyIDChanged
        End Set
    End Property
    
    Partial Private Sub OnFamilyIDChanging(ByVal value As Integer)
    End Sub
    
    Partial Private Sub OnFamilyIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PrimaryFirstName() As String
        Get
            Return Me._PrimaryFirstName
        End Get
        Set
            Me.OnPrimaryFirstNameChanging(value)
            Me.ReportPropertyChanging("PrimaryFirstName")
            Me._PrimaryFirstName = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("PrimaryFirstName")
            Me.OnPrimaryFirstNameChanged
        End Set
    End Property
    
    Partial Private Sub OnPrimaryFirstNameChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnPrimaryFirstNameChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PrimaryLastName() As String
        Get
            Return Me._PrimaryLastName
        End Get
        Set
            Me.OnPrimaryLastNameChanging(value)
            Me.ReportPropertyChanging("PrimaryLastName")
            Me._PrimaryLastName = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("PrimaryLastName")
            Me.OnPrimaryLastNameChanged
        End Set
    End Property
    
    Partial Private Sub OnPrimaryLastNameChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnPrimaryLastNameChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DivisionID() As Integer
        Get
            Return Me._DivisionID
        End Get
        Set
            Me.OnDivisionIDChanging(value)
            Me.ReportPropertyChanging("DivisionID")
            Me._DivisionID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DivisionID")
            Me.OnDivisionIDChanged
        End Set
    End Property
    
    Partial Private Sub OnDivisionIDChanging(ByVal value As Integer)
    End Sub
    
    Partial Private Sub OnDivisionIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Division() As String
        Get
            Return Me._Division
        End Get
        Set
            Me.OnDivisionChanging(value)
            Me.ReportPropertyChanging("Division")
            Me._Division = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("Division")
            Me.OnDivisionChanged
        End Set
    End Property
    
    Partial Private Sub OnDivisionChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnDivisionChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SpecialistID() As Nullable(Of Integer)
        Get
            Return Me._SpecialistID
        End Get
        Set
            Me.OnSpecialistIDChanging(value)
            Me.ReportPropertyChanging("SpecialistID")
            Me._SpecialistID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialistID")
            Me.OnSpecialistIDChanged
        End Set
    End Property
    
    Partial Private Sub OnSpecialistIDChanging(ByVal value As Nullable(Of Integer))
    End Sub
    
    Partial Private Sub OnSpecialistIDChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FirstName() As String
        Get
            Return Me._FirstName
        End Get
        Set
            Me.OnFirstNameChanging(value)
            Me.ReportPropertyChanging("FirstName")
            Me._FirstName = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("FirstName")
            Me.OnFirstNameChanged
        End Set
    End Property
    
    Partial Private Sub OnFirstNameChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnFirstNameChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastName() As String
        Get
            Return Me._LastName
        End Get
        Set
            Me.OnLastNameChanging(value)
            Me.ReportPropertyChanging("LastName")
            Me._LastName = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("LastName")
            Me.OnLastNameChanged
        End Set
    End Property
    
    Partial Private Sub OnLastNameChanging(ByVal value As String)
    End Sub
    
    Partial Private Sub OnLastNameChanged()
    End Sub
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Total() As Nullable(Of Decimal)
        Get
            Return Me._Total
        End Get
        Set
            Me.OnTotalChanging(value)
            Me.ReportPropertyChanging("Total")
            Me._Total = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Total")
            Me.OnTotalChanged
        End Set
    End Property
    
    Partial Private Sub OnTotalChanging(ByVal value As Nullable(Of Decimal))
    End Sub
    
    Partial Private Sub OnTotalChanged()
    End Sub

End Class
