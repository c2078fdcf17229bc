' Maps a user row of the CAREData model to an Entity Framework object that carries logon,
' password-policy, session and division settings, and links it to its division, its group and the
' many payment, fee, ledger, audit and security records that point at it. Every scalar setter
' brackets its field write with ReportPropertyChanging and ReportPropertyChanged, so the owning
' context's change tracker sees each assignment. Navigation properties delegate to the
' RelationshipManager by relationship name and role name. The helper properties at the end derive
' display names and expose the division and group keys through the related references without
' loading those entities.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable and DataContract let the entity cross process or service boundaries;
''' IsReference:=True makes the data-contract serializer write shared objects once and refer back to
''' them, which the User-to-collection-to-User cycles of the navigation properties need.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="User")>
<DataContractAttribute(IsReference:=True)>
Public Class User
	Inherits EntityObject

	''' <summary>
	''' Backing fields are written only inside their property setters, between the changing and
	''' changed reports; writing a field directly would skip change tracking and the change would
	''' not be saved.
	''' </summary>
	Private _ID As Integer
	Private _FirstName As String
	Private _LastName As String
	Private _Logon As String
	Private _Password As String
	Private _PasswordDate As DateTime
	Private _PasswordExpirationDays As Integer
	Private _ForcePasswordChange As Boolean
	Private _LoggedIn As Boolean
	Private _WLLoggedIn As Boolean
	Private _HostName As String
	Private _DivisionAdmin As Boolean
	Private _CELDivisionID As Integer
	Private _CELDivisionAdmin As Boolean
	''' <summary>
	''' Nullable(Of Integer) matches the column marked IsNullable:=True; a value with HasValue False
	''' is stored as a database null.
	''' </summary>
	Private _CELAgencyID As Nullable(Of Integer)
	Private _CELIPAddress As String
	Private _Inactive As Boolean
	Private _MachineKey As String
	Private _Email As String
	''' <summary>
	''' A three-state flag: True, False, or no value, stored as null.
	''' </summary>
	Private _SMSCaseloadOnly As Nullable(Of Boolean)

	''' <summary>
	''' Builds a detached User with every non-nullable scalar filled in; the nullable strings and
	''' nullable flags stay Nothing.
	''' </summary>
	Public Shared Function CreateUser(id As Integer, logon As String, passwordDate As DateTime, passwordExpirationDays As Integer, forcePasswordChange As Boolean, loggedIn As Boolean, wLLoggedIn As Boolean, divisionAdmin As Boolean, cELDivisionID As Integer, cELDivisionAdmin As Boolean, inactive As Boolean) As User
		' The object initializer goes through each property setter, so Logon's non-nullable check
		' applies here and Nothing for logon raises an exception before the user is returned.
		Return New User() With {.ID = id, .Logon = logon, .PasswordDate = passwordDate, .PasswordExpirationDays = passwordExpirationDays, .ForcePasswordChange = forcePasswordChange, .LoggedIn = loggedIn, .WLLoggedIn = wLLoggedIn, .DivisionAdmin = divisionAdmin, .CELDivisionID = cELDivisionID, .CELDivisionAdmin = cELDivisionAdmin, .Inactive = inactive}
	End Function

	''' <summary>
	''' EntityKeyProperty:=True makes ID the entity key, which the context uses to identify, attach
	''' and update this user.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ID As Integer
		Get
			Return _ID
		End Get
		Set(value As Integer)
			' ID is the only setter that compares before reporting, so assigning the current key
			' again raises no change; the other scalar setters report on every assignment, even of
			' an equal value.
			If _ID <> value Then
				ReportPropertyChanging("ID")
				' For value types SetValidValue hands the value back unchanged; the call keeps the
				' same pattern as the nullable-checked setters.
				_ID = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("ID")
			End If
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FirstName As String
		Get
			Return _FirstName
		End Get
		Set(value As String)
			' SetValidValue with True accepts Nothing because FirstName is a nullable column.
			ReportPropertyChanging("FirstName")
			_FirstName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("FirstName")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property LastName As String
		Get
			Return _LastName
		End Get
		Set(value As String)
			ReportPropertyChanging("LastName")
			_LastName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("LastName")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property Logon As String
		Get
			Return _Logon
		End Get
		Set(value As String)
			ReportPropertyChanging("Logon")
			' SetValidValue with False rejects Nothing with an exception, so Logon cannot be
			' cleared once the changing report has already fired.
			_Logon = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("Logon")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Password As String
		Get
			Return _Password
		End Get
		Set(value As String)
			ReportPropertyChanging("Password")
			_Password = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Password")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property PasswordDate As DateTime
		Get
			Return _PasswordDate
		End Get
		Set(value As DateTime)
			' No equality check here, so assigning the same date still sends both change reports
			' to the tracker.
			ReportPropertyChanging("PasswordDate")
			_PasswordDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PasswordDate")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property PasswordExpirationDays As Integer
		Get
			Return _PasswordExpirationDays
		End Get
		Set(value As Integer)
			ReportPropertyChanging("PasswordExpirationDays")
			_PasswordExpirationDays = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PasswordExpirationDays")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ForcePasswordChange As Boolean
		Get
			Return _ForcePasswordChange
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ForcePasswordChange")
			_ForcePasswordChange = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ForcePasswordChange")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property LoggedIn As Boolean
		Get
			Return _LoggedIn
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("LoggedIn")
			_LoggedIn = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("LoggedIn")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property WLLoggedIn As Boolean
		Get
			Return _WLLoggedIn
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("WLLoggedIn")
			_WLLoggedIn = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("WLLoggedIn")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property HostName As String
		Get
			Return _HostName
		End Get
		Set(value As String)
			ReportPropertyChanging("HostName")
			_HostName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("HostName")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property DivisionAdmin As Boolean
		Get
			Return _DivisionAdmin
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("DivisionAdmin")
			_DivisionAdmin = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DivisionAdmin")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property CELDivisionID As Integer
		Get
			Return _CELDivisionID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("CELDivisionID")
			_CELDivisionID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CELDivisionID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property CELDivisionAdmin As Boolean
		Get
			Return _CELDivisionAdmin
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("CELDivisionAdmin")
			_CELDivisionAdmin = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CELDivisionAdmin")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property CELAgencyID As Nullable(Of Integer)
		Get
			Return _CELAgencyID
		End Get
		Set(value As Nullable(Of Integer))
			' Nullable(Of Integer) goes through SetValidValue unchanged; Nothing is kept as a null
			' agency.
			ReportPropertyChanging("CELAgencyID")
			_CELAgencyID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CELAgencyID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property CELIPAddress As String
		Get
			Return _CELIPAddress
		End Get
		Set(value As String)
			ReportPropertyChanging("CELIPAddress")
			_CELIPAddress = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("CELIPAddress")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property Inactive As Boolean
		Get
			Return _Inactive
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("Inactive")
			_Inactive = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Inactive")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property MachineKey As String
		Get
			Return _MachineKey
		End Get
		Set(value As String)
			ReportPropertyChanging("MachineKey")
			_MachineKey = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("MachineKey")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Email As String
		Get
			Return _Email
		End Get
		Set(value As String)
			ReportPropertyChanging("Email")
			_Email = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Email")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property SMSCaseloadOnly As Nullable(Of Boolean)
		Get
			Return _SMSCaseloadOnly
		End Get
		Set(value As Nullable(Of Boolean))
			' Nothing is kept as null rather than turned into False.
			ReportPropertyChanging("SMSCaseloadOnly")
			_SMSCaseloadOnly = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SMSCaseloadOnly")
		End Set
	End Property

	''' <summary>
	''' XmlIgnore and SoapIgnore keep the related Division out of XML and SOAP output, while
	''' DataMember still includes it in data-contract serialization.
	''' </summary>
	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpUser_tlkpDivision", "Division")>
	Public Property Division As Division
		Get
			' Returns whatever Division is currently attached to the reference; if nothing is
			' loaded and lazy loading is off in the context, this is Nothing even when a division
			' key is set.
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tlkpUser_tlkpDivision", "Division").Value
		End Get
		Set(value As Division)
			' Assigning Value ties the user to that division in the relationship, or detaches it
			' when value is Nothing.
			DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tlkpUser_tlkpDivision", "Division").Value = value
		End Set
	End Property

	''' <summary>
	''' Browsable(False) hides the raw reference from property grids; DataMember still serializes it
	''' so the key survives a round trip.
	''' </summary>
	<Browsable(False)>
	<DataMemberAttribute()>
	Public Property DivisionReference As EntityReference(Of Division)
		Get
			' The relationship name and role name strings must match the model exactly; they are
			' resolved at run time, so a typo fails only when the property is used.
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tlkpUser_tlkpDivision", "Division")
		End Get
		Set(value As EntityReference(Of Division))
			' A Nothing value is ignored, so deserializing a missing reference keeps the reference
			' already held by the RelationshipManager.
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tlkpUser_tlkpDivision", "Division", value)
			End If
		End Set
	End Property

	''' <summary>
	''' The role name here is "tlkpGroup", not the property name, and GroupReference and GroupID
	''' must use the same string to reach the same reference.
	''' </summary>
	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpUser_tlkpGroup", "tlkpGroup")>
	Public Property Group As Group
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Group)("CAREData.FK_tlkpUser_tlkpGroup", "tlkpGroup").Value
		End Get
		Set(value As Group)
			DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Group)("CAREData.FK_tlkpUser_tlkpGroup", "tlkpGroup").Value = value
		End Set
	End Property

	<Browsable(False)>
	<DataMemberAttribute()>
	Public Property GroupReference As EntityReference(Of Group)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Group)("CAREData.FK_tlkpUser_tlkpGroup", "tlkpGroup")
		End Get
		Set(value As EntityReference(Of Group))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Group)("CAREData.FK_tlkpUser_tlkpGroup", "tlkpGroup", value)
			End If
		End Set
	End Property

	''' <summary>
	''' Collection properties follow one pattern: the getter returns the live EntityCollection from
	''' the RelationshipManager, and adding to or removing from it changes the relationship.
	''' </summary>
	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tlkpUser", "tblTimeSheetResult")>
	Public Property ProviderPaymentEntries As EntityCollection(Of ProviderPaymentEntry)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tlkpUser", "tblTimeSheetResult")
		End Get
		Set(value As EntityCollection(Of ProviderPaymentEntry))
			' Only non-Nothing collections are attached, which lets deserialization hand a
			' restored collection back to the RelationshipManager.
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tlkpUser", "tblTimeSheetResult", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkSpecialistUser_tlkpUser", "tlnkSpecialistUser")>
	Public Property SpecialistUsers As EntityCollection(Of SpecialistUser)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SpecialistUser)("CAREData.FK_tlnkSpecialistUser_tlkpUser", "tlnkSpecialistUser")
		End Get
		Set(value As EntityCollection(Of SpecialistUser))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SpecialistUser)("CAREData.FK_tlnkSpecialistUser_tlkpUser", "tlnkSpecialistUser", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeResult_tlkpUser", "tblFamilyFeeResult")>
	Public Property FamilyFeeEntries As EntityCollection(Of FamilyFeeEntry)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tlkpUser", "tblFamilyFeeResult")
		End Get
		Set(value As EntityCollection(Of FamilyFeeEntry))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tlkpUser", "tblFamilyFeeResult", value)
			End If
		End Set
	End Property

	''' <summary>
	''' This and LockedProviderPaymentQueues share the role name "tblProviderPaymentQueue"; only the
	''' relationship name tells the two collections apart, so each string must stay paired with its
	''' own property.
	''' </summary>
	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tlkpUser", "tblProviderPaymentQueue")>
	Public Property ProviderPaymentQueues As EntityCollection(Of ProviderPaymentQueueItem)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tlkpUser", "tblProviderPaymentQueue")
		End Get
		Set(value As EntityCollection(Of ProviderPaymentQueueItem))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tlkpUser", "tblProviderPaymentQueue", value)
			End If
		End Set
	End Property

	''' <summary>
	''' Uses the "_Locked" relationship, a second link from queue items back to a user, separate
	''' from ProviderPaymentQueues.
	''' </summary>
	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tlkpUser_Locked", "tblProviderPaymentQueue")>
	Public Property LockedProviderPaymentQueues As EntityCollection(Of ProviderPaymentQueueItem)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tlkpUser_Locked", "tblProviderPaymentQueue")
		End Get
		Set(value As EntityCollection(Of ProviderPaymentQueueItem))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tlkpUser_Locked", "tblProviderPaymentQueue", value)
			End If
		End Set
	End Property

	''' <summary>
	''' UserDivisions is a second, many-side link to divisions through UserDivision rows, separate
	''' from the single Division reference above.
	''' </summary>
	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkUserDivision_tlkpUser", "tlnkUserDivision")>
	Public Property UserDivisions As EntityCollection(Of UserDivision)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of UserDivision)("CAREData.FK_tlnkUserDivision_tlkpUser", "tlnkUserDivision")
		End Get
		Set(value As EntityCollection(Of UserDivision))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of UserDivision)("CAREData.FK_tlnkUserDivision_tlkpUser", "tlnkUserDivision", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tlkpUser", "tblARLedger")>
	Public Property FamilyFeeHistoryItems As EntityCollection(Of FamilyFeeHistoryItem)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpUser", "tblARLedger")
		End Get
		Set(value As EntityCollection(Of FamilyFeeHistoryItem))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tlkpUser", "tblARLedger", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCashReceiptResult_tlkpUser", "tblCashReceiptResult")>
	Public Property CashReceiptEntries As EntityCollection(Of CashReceiptEntry)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CashReceiptEntry)("CAREData.FK_tblCashReceiptResult_tlkpUser", "tblCashReceiptResult")
		End Get
		Set(value As EntityCollection(Of CashReceiptEntry))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CashReceiptEntry)("CAREData.FK_tblCashReceiptResult_tlkpUser", "tblCashReceiptResult", value)
			End If
		End Set
	End Property

	''' <summary>
	''' The relationship name "UserUserPreference" has no FK_ prefix; it is still looked up
	''' verbatim, so it must match the model as written.
	''' </summary>
	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "UserUserPreference", "UserPreference")>
	Public Property UserPreferences As EntityCollection(Of UserPreference)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of UserPreference)("CAREData.UserUserPreference", "UserPreference")
		End Get
		Set(value As EntityCollection(Of UserPreference))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of UserPreference)("CAREData.UserUserPreference", "UserPreference", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tlkpUser", "tblAuditLog")>
	Public Property AuditLogEntries As EntityCollection(Of AuditLogEntry)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tlkpUser", "tblAuditLog")
		End Get
		Set(value As EntityCollection(Of AuditLogEntry))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tlkpUser", "tblAuditLog", value)
			End If
		End Set
	End Property

	''' <summary>
	''' The property name differs from its element type ProviderPaymentHistoryItem; code must go by
	''' the type, not the table-style name.
	''' </summary>
	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tlkpUser", "tblAPLedger")>
	Public Property tblAPLedgers As EntityCollection(Of ProviderPaymentHistoryItem)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tlkpUser", "tblAPLedger")
		End Get
		Set(value As EntityCollection(Of ProviderPaymentHistoryItem))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tlkpUser", "tblAPLedger", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tlkpUser", "tblFamilyFeeQueue")>
	Public Property tblFamilyFeeQueues As EntityCollection(Of FamilyFeeQueueItem)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tlkpUser", "tblFamilyFeeQueue")
		End Get
		Set(value As EntityCollection(Of FamilyFeeQueueItem))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tlkpUser", "tblFamilyFeeQueue", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheet_tlkpUser", "tblTimeSheet")>
	Public Property tblTimeSheets As EntityCollection(Of AttendanceSheet)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceSheet)("CAREData.FK_tblTimeSheet_tlkpUser", "tblTimeSheet")
		End Get
		Set(value As EntityCollection(Of AttendanceSheet))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceSheet)("CAREData.FK_tblTimeSheet_tlkpUser", "tblTimeSheet", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tlkpUser", "tarcAPLedger")>
	Public Property tarcAPLedgers As EntityCollection(Of ProviderPaymentHistoryArchiveItem)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tlkpUser", "tarcAPLedger")
		End Get
		Set(value As EntityCollection(Of ProviderPaymentHistoryArchiveItem))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tlkpUser", "tarcAPLedger", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tlkpUser", "tarcARLedger")>
	Public Property tarcARLedgers As EntityCollection(Of FamilyFeeHistoryArchiveItem)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpUser", "tarcARLedger")
		End Get
		Set(value As EntityCollection(Of FamilyFeeHistoryArchiveItem))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tlkpUser", "tarcARLedger", value)
			End If
		End Set
	End Property

	''' <summary>
	''' EnteredFixedPayments and UpdatedFixedPayments both hold FixedPayment rows under the role
	''' "tblFixedPayment"; they differ only in relationship name, "User1" or "User2".
	''' </summary>
	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tlkpUser1", "tblFixedPayment")>
	Public Property EnteredFixedPayments As EntityCollection(Of FixedPayment)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tlkpUser1", "tblFixedPayment")
		End Get
		Set(value As EntityCollection(Of FixedPayment))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tlkpUser1", "tblFixedPayment", value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same element type and role as EnteredFixedPayments; the "User2" relationship selects the
	''' other link.
	''' </summary>
	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tlkpUser2", "tblFixedPayment")>
	Public Property UpdatedFixedPayments As EntityCollection(Of FixedPayment)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tlkpUser2", "tblFixedPayment")
		End Get
		Set(value As EntityCollection(Of FixedPayment))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tlkpUser2", "tblFixedPayment", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tlkpUser", "tblFixedPaymentResult")>
	Public Property tblFixedPaymentResults As EntityCollection(Of FixedPaymentResult)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tlkpUser", "tblFixedPaymentResult")
		End Get
		Set(value As EntityCollection(Of FixedPaymentResult))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tlkpUser", "tblFixedPaymentResult", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilySecurity_tlkpUser", "tlnkFamilySecurity")>
	Public Property tlnkFamilySecurities As EntityCollection(Of FamilySecurity)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySecurity)("CAREData.FK_tlnkFamilySecurity_tlkpUser", "tlnkFamilySecurity")
		End Get
		Set(value As EntityCollection(Of FamilySecurity))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySecurity)("CAREData.FK_tlnkFamilySecurity_tlkpUser", "tlnkFamilySecurity", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderSecurity_tlkpUser", "tlnkProviderSecurity")>
	Public Property tlnkProviderSecurities As EntityCollection(Of ProviderSecurity)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderSecurity)("CAREData.FK_tlnkProviderSecurity_tlkpUser", "tlnkProviderSecurity")
		End Get
		Set(value As EntityCollection(Of ProviderSecurity))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderSecurity)("CAREData.FK_tlnkProviderSecurity_tlkpUser", "tlnkProviderSecurity", value)
			End If
		End Set
	End Property

	<XmlIgnore()>
	<SoapIgnore()>
	<DataMemberAttribute()>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tlkpUser", "tblFamilyFeeProjectionResult")>
	Public Property tblFamilyFeeProjectionResults As EntityCollection(Of FamilyFeeProjectionResult)
		Get
			Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpUser", "tblFamilyFeeProjectionResult")
		End Get
		Set(value As EntityCollection(Of FamilyFeeProjectionResult))
			If value IsNot Nothing Then
				DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tlkpUser", "tblFamilyFeeProjectionResult", value)
			End If
		End Set
	End Property

	''' <summary>
	''' Plain field with no Edm or DataMember attribute, so it is neither tracked by the context nor
	''' written by the data-contract serializer; it exists only in this object's memory.
	''' </summary>
	Private userName As String

	''' <summary>
	''' Falls back in order through "Last, First", FirstName alone, LastName alone, the stored
	''' userName, then "". With FirstName "Ann" and LastName "Grey" it returns "Grey, Ann"; with
	''' only LastName "Grey" it returns "Grey".
	''' </summary>
	Public Property Name_SurnameFirst As String
		Get
			' In Visual Basic, comparing a Nothing string with "" treats them as equal, so a null
			' FirstName counts as empty and takes the Else branch.
			If FirstName <> "" Then
				If LastName <> "" Then
					Return $"{LastName}, {FirstName}"
				Else
					Return FirstName
				End If
			Else
				If LastName <> "" Then
					Return LastName
				Else
					' userName is reached only when both name parts are empty, so a value set
					' through this property is hidden whenever either name part is present.
					If userName <> "" Then
						Return userName
					Else
						Return ""
					End If
				End If
			End If
		End Get
		Set(value As String)
			' The setter writes userName only and leaves FirstName and LastName untouched, so
			' reading back may return a different string than was set.
			userName = value
		End Set
	End Property
	''' <summary>
	''' Unlike Name_SurnameFirst, this joins with no fallback: "Ann Grey" for both parts, "Ann "
	''' when LastName is empty, and a single space when both are Nothing.
	''' </summary>
	Public ReadOnly Property Name As String
		Get
			Return FirstName & " " & LastName
		End Get
	End Property

	''' <summary>
	''' Reads and writes the division's key through DivisionReference.EntityKey, so the foreign key
	''' is known without loading the Division entity.
	''' </summary>
	Public Property DivisionID As Integer
		Get
			' EntityKey is Nothing when no division is linked, for example on a user built by
			' CreateUser.
			If Me.DivisionReference.EntityKey Is Nothing Then
				' Nothing converted to Integer is 0, so a user with no division reads as
				' DivisionID 0.
				Return Nothing
			Else
				' Takes the first key value, relying on Division having a single-part key; CInt
				' converts the boxed key value.
				Return CInt(Me.DivisionReference.EntityKey.EntityKeyValues(0).Value)
			End If
		End Get
		Set(value As Integer)
			' Builds a key for the qualified entity set "CAREEntities.Divisions" with key name
			' "ID"; setting EntityKey links the division by key alone, and the set name must match
			' the container name used by the context.
			Me.DivisionReference.EntityKey = New System.Data.Entity.Core.EntityKey("CAREEntities.Divisions", "ID", value)
		End Set
	End Property
	''' <summary>
	''' Mirrors DivisionID against GroupReference: 0 when no group key is set, otherwise the first
	''' key value.
	''' </summary>
	Public Property GroupID As Integer
		Get
			If Me.GroupReference.EntityKey Is Nothing Then
				Return Nothing
			Else
				Return CInt(Me.GroupReference.EntityKey.EntityKeyValues(0).Value)
			End If
		End Get
		Set(value As Integer)
			' Links the group by a key on "CAREEntities.Groups" without fetching the Group entity;
			' Group stays Nothing until it is loaded or attached.
			Me.GroupReference.EntityKey = New System.Data.Entity.Core.EntityKey("CAREEntities.Groups", "ID", value)
		End Set
	End Property
End Class
