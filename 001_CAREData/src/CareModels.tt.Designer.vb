Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<DataContract(IsReference:=true)>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeHistoryItem")>
Public Class FamilyFeeHistoryItem

	Inherits EntityObject
	#Region "Factory Method"
	''' <summary>
	''' Create a new FamilyFeeHistoryItem object.
	''' </summary>
	''' <param name="id">Initial value of the ID property.</param>
	''' <param name="batchID">Initial value of the BatchID property.</param>
	''' <param name="invoiceID">Initial value of the InvoiceID property.</param>
	''' <param name="invoiceDate">Initial value of the InvoiceDate property.</param>
	''' <param name="familyID">Initial value of the FamilyID property.</param>
	''' <param name="total">Initial value of the Total property.</param>
	''' <param name="transactionTypeID">Initial value of the TransactionTypeID property.</param>
	''' <param name="userID">Initial value of the UserID property.</param>
	''' <param name="void">Initial value of the Void property.</param>
	Public Shared Function CreateFamilyFeeHistoryItem(ByVal id As Integer, ByVal batchID As Integer, ByVal invoiceID As Integer, ByVal invoiceDate As Date, ByVal familyID As Integer, ByVal total As Decimal, ByVal transactionTypeID As Integer, ByVal userID As Integer, ByVal void As Boolean) As FamilyFeeHistoryItem
		Dim newItem As New FamilyFeeHistoryItem()
		newItem.ID = id
		newItem.BatchID = batchID
		newItem.InvoiceID = invoiceID
		newItem.InvoiceDate = invoiceDate
		newItem.FamilyID = familyID
		newItem.Total = total
		newItem.TransactionTypeID = transactionTypeID
		newItem.UserID = userID
		newItem.Void = void
		Return newItem
	End Function
	#End Region

	#Region "Primitive Properties"
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>
	<DataMember()>
	Public Property ID() As Integer
		Get
			Return _ID
		End Get
		Set

			If (_ID <> value) Then
				ReportPropertyChanging("ID")
				_ID = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("ID")
			End If
		End Set
	End Property
	Private _ID As Integer
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property LedgerDate() As Nullable(Of Date)
		Get
			Return _LedgerDate
		End Get
		Set

			ReportPropertyChanging("LedgerDate")
			_LedgerDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("LedgerDate")
		End Set
	End Property
	Private _LedgerDate As Nullable(Of Date)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
	<DataMember()>
	Public Property BatchID() As Integer
		Get
			Return _BatchID
		End Get
		Set

			ReportPropertyChanging("BatchID")
			_BatchID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("BatchID")
		End Set
	End Property
	Private _BatchID As Integer
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
	<DataMember()>
	Public Property InvoiceID() As Integer
		Get
			Return _InvoiceID
		End Get
		Set

			ReportPropertyChanging("InvoiceID")
			_InvoiceID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("InvoiceID")
		End Set
	End Property
	Private _InvoiceID As Integer
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
	<DataMember()>
	Public Property InvoiceDate() As Date
		Get
			Return _InvoiceDate
		End Get
		Set

			ReportPropertyChanging("InvoiceDate")
			_InvoiceDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("InvoiceDate")
		End Set
	End Property
	Private _InvoiceDate As Date
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
	<DataMember()>
	Public Property FamilyID() As Integer
		Get
			Return _FamilyID
		End Get
		Set

			ReportPropertyChanging("FamilyID")
			_FamilyID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FamilyID")
		End Set
	End Property
	Private _FamilyID As Integer
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property ChildID() As Nullable(Of Integer)
		Get
			Return _ChildID
		End Get
		Set

			ReportPropertyChanging("ChildID")
			_ChildID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ChildID")
		End Set
	End Property
	Private _ChildID As Nullable(Of Integer)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property ProgramID() As Nullable(Of Integer)
		Get
			Return _ProgramID
		End Get
		Set

			ReportPropertyChanging("ProgramID")
			_ProgramID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProgramID")
		End Set
	End Property
	Private _ProgramID As Nullable(Of Integer)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property ScheduleID() As Nullable(Of Integer)
		Get
			Return _ScheduleID
		End Get
		Set

			ReportPropertyChanging("ScheduleID")
			_ScheduleID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ScheduleID")
		End Set
	End Property
	Private _ScheduleID As Nullable(Of Integer)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property ProviderID() As Nullable(Of Integer)
		Get
			Return _ProviderID
		End Get
		Set

			ReportPropertyChanging("ProviderID")
			_ProviderID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProviderID")
		End Set
	End Property
	Private _ProviderID As Nullable(Of Integer)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property StartDate() As Nullable(Of Date)
		Get
			Return _StartDate
		End Get
		Set

			ReportPropertyChanging("StartDate")
			_StartDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StartDate")
		End Set
	End Property
	Private _StartDate As Nullable(Of Date)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property StopDate() As Nullable(Of Date)
		Get
			Return _StopDate
		End Get
		Set

			ReportPropertyChanging("StopDate")
			_StopDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("StopDate")
		End Set
	End Property
	Private _StopDate As Nullable(Of Date)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property PaymentTypeID() As Nullable(Of Integer)
		Get
			Return _PaymentTypeID
		End Get
		Set

			ReportPropertyChanging("PaymentTypeID")
			_PaymentTypeID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PaymentTypeID")
		End Set
	End Property
	Private _PaymentTypeID As Nullable(Of Integer)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property RateTypeID() As Nullable(Of Integer)
		Get
			Return _RateTypeID
		End Get
		Set

			ReportPropertyChanging("RateTypeID")
			_RateTypeID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("RateTypeID")
		End Set
	End Property
	Private _RateTypeID As Nullable(Of Integer)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property CareTimeID() As Nullable(Of Integer)
		Get
			Return _CareTimeID
		End Get
		Set

			ReportPropertyChanging("CareTimeID")
			_CareTimeID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CareTimeID")
		End Set
	End Property
	Private _CareTimeID As Nullable(Of Integer)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property Rate() As Nullable(Of Decimal)
		Get
			Return _Rate
		End Get
		Set

			ReportPropertyChanging("Rate")
			_Rate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Rate")
		End Set
	End Property
	Private _Rate As Nullable(Of Decimal)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property Units() As Nullable(Of Decimal)
		Get
			Return _Units
		End Get
		Set

			ReportPropertyChanging("Units")
			_Units = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Units")
		End Set
	End Property
	Private _Units As Nullable(Of Decimal)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
	<DataMember()>
	Public Property Total() As Decimal
		Get
			Return _Total
		End Get
		Set

			ReportPropertyChanging("Total")
			_Total = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Total")
		End Set
	End Property
	Private _Total As Decimal
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property PostingTotal() As Nullable(Of Decimal)
		Get
			Return _PostingTotal
		End Get
		Set

			ReportPropertyChanging("PostingTotal")
			_PostingTotal = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PostingTotal")
		End Set
	End Property
	Private _PostingTotal As Nullable(Of Decimal)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
	<DataMember()>
	Public Property TransactionTypeID() As Integer
		Get
			Return _TransactionTypeID
		End Get
		Set

			ReportPropertyChanging("TransactionTypeID")
			_TransactionTypeID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("TransactionTypeID")
		End Set
	End Property
	Private _TransactionTypeID As Integer
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property PaymentMethodID() As Nullable(Of Integer)
		Get
			Return _PaymentMethodID
		End Get
		Set

			ReportPropertyChanging("PaymentMethodID")
			_PaymentMethodID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PaymentMethodID")
		End Set
	End Property
	Private _PaymentMethodID As Nullable(Of Integer)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property ReferenceNumber() As String
		Get
			Return _ReferenceNumber
		End Get
		Set

			ReportPropertyChanging("ReferenceNumber")
			_ReferenceNumber = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("ReferenceNumber")
		End Set
	End Property
	Private _ReferenceNumber As String
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property Description() As String
		Get
			Return _Description
		End Get
		Set

			ReportPropertyChanging("Description")
			_Description = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("Description")
		End Set
	End Property
	Private _Description As String
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property Amount() As Nullable(Of Decimal)
		Get
			Return _Amount
		End Get
		Set

			ReportPropertyChanging("Amount")
			_Amount = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Amount")
		End Set
	End Property
	Private _Amount As Nullable(Of Decimal)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
	<DataMember()>
	Public Property UserID() As Integer
		Get
			Return _UserID
		End Get
		Set

			ReportPropertyChanging("UserID")
			_UserID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("UserID")
		End Set
	End Property
	Private _UserID As Integer
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
	<DataMember()>
	Public Property [Void]() As Boolean
		Get
			Return _Void
		End Get
		Set

			ReportPropertyChanging("Void")
			_Void = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Void")
		End Set
	End Property
	Private _Void As Boolean
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property QueueSubmissionDate() As Nullable(Of Date)
		Get
			Return _QueueSubmissionDate
		End Get
		Set

			ReportPropertyChanging("QueueSubmissionDate")
			_QueueSubmissionDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("QueueSubmissionDate")
		End Set
	End Property
	Private _QueueSubmissionDate As Nullable(Of Date)
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
	<DataMember()>
	Public Property PortalPayment() As Nullable(Of Byte)
		Get
			Return _PortalPayment
		End Get
		Set

			ReportPropertyChanging("PortalPayment")
			_PortalPayment = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PortalPayment")
		End Set
	End Property
	Private _PortalPayment As Nullable(Of Byte)
	#End Region

	#Region "Navigation Properties"
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tblChild", "Child")>
	Public Property Child() As Child
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblARLedger_tblChild", "Child").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblARLedger_tblChild", "Child").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property ChildReference() As EntityReference(Of Child)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblARLedger_tblChild", "Child")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblARLedger_tblChild", "Child", value)
			End If
		End Set
	End Property
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tblFamily", "Family")>
	Public Property Family() As Family
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblARLedger_tblFamily", "Family").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblARLedger_tblFamily", "Family").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property FamilyReference() As EntityReference(Of Family)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblARLedger_tblFamily", "Family")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblARLedger_tblFamily", "Family", value)
			End If
		End Set
	End Property
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tblProgram", "Program")>
	Public Property Program() As Program
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblARLedger_tblProgram", "Program").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblARLedger_tblProgram", "Program").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property ProgramReference() As EntityReference(Of Program)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblARLedger_tblProgram", "Program")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblARLedger_tblProgram", "Program", value)
			End If
		End Set
	End Property
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tblProvider", "Provider")>
	Public Property Provider() As Provider
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblARLedger_tblProvider", "Provider").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblARLedger_tblProvider", "Provider").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property ProviderReference() As EntityReference(Of Provider)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblARLedger_tblProvider", "Provider")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblARLedger_tblProvider", "Provider", value)
			End If
		End Set
	End Property
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tblSchedule", "Schedule")>
	Public Property Schedule() As Schedule
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblARLedger_tblSchedule", "Schedule").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblARLedger_tblSchedule", "Schedule").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property ScheduleReference() As EntityReference(Of Schedule)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblARLedger_tblSchedule", "Schedule")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblARLedger_tblSchedule", "Schedule", value)
			End If
		End Set
	End Property
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpCareTime", "CareTime")>
	Public Property CareTime() As CareTime
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblARLedger_tlkpCareTime", "CareTime").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblARLedger_tlkpCareTime", "CareTime").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property CareTimeReference() As EntityReference(Of CareTime)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblARLedger_tlkpCareTime", "CareTime")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblARLedger_tlkpCareTime", "CareTime", value)
			End If
		End Set
	End Property
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpPaymentType", "PaymentType")>
	Public Property PaymentType() As PaymentType
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblARLedger_tlkpPaymentType", "PaymentType").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblARLedger_tlkpPaymentType", "PaymentType").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblARLedger_tlkpPaymentType", "PaymentType")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblARLedger_tlkpPaymentType", "PaymentType", value)
			End If
		End Set
	End Property
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpRateType", "RateType")>
	Public Property RateType() As RateType
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblARLedger_tlkpRateType", "RateType").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblARLedger_tlkpRateType", "RateType").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property RateTypeReference() As EntityReference(Of RateType)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblARLedger_tlkpRateType", "RateType")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblARLedger_tlkpRateType", "RateType", value)
			End If
		End Set
	End Property
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpUser", "User")>
	Public Property User() As User
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblARLedger_tlkpUser", "User").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblARLedger_tlkpUser", "User").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property UserReference() As EntityReference(Of User)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblARLedger_tlkpUser", "User")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblARLedger_tlkpUser", "User", value)
			End If
		End Set
	End Property
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpPaymentMethod", "tlkpPaymentMethod")>
	Public Property PaymentMethod() As PaymentMethod
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentMethod)("CAREData.FK_tblARLedger_tlkpPaymentMethod", "tlkpPaymentMethod").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentMethod)("CAREData.FK_tblARLedger_tlkpPaymentMethod", "tlkpPaymentMethod").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property PaymentMethodReference() As EntityReference(Of PaymentMethod)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentMethod)("CAREData.FK_tblARLedger_tlkpPaymentMethod", "tlkpPaymentMethod")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentMethod)("CAREData.FK_tblARLedger_tlkpPaymentMethod", "tlkpPaymentMethod", value)
			End If
		End Set
	End Property
	<XmlIgnoreAttribute(),SoapIgnoreAttribute(),DataMemberAttribute(),EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpTransactionType", "tlkpTransactionType")>
	Public Property TransactionType() As TransactionType
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("CAREData.FK_tblARLedger_tlkpTransactionType", "tlkpTransactionType").Value
		End Get
		Set

			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("CAREData.FK_tblARLedger_tlkpTransactionType", "tlkpTransactionType").Value = value
		End Set
	End Property
	<BrowsableAttribute(false),DataMemberAttribute()>
	Public Property TransactionTypeReference() As EntityReference(Of TransactionType)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TransactionType)("CAREData.FK_tblARLedger_tlkpTransactionType", "tlkpTransactionType")
		End Get
		Set

			If (value IsNot Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TransactionType)("CAREData.FK_tblARLedger_tlkpTransactionType", "tlkpTransactionType", value)
			End If
		End Set
	End Property
	#End Region

End Class
