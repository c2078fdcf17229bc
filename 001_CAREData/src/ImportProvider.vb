' Defines an Entity Framework entity object that holds one imported provider record: an integer
' key, a required ProviderID, and many optional scalar columns covering addresses, contact
' numbers, identifiers, licensing, hours, ages served and direct-deposit details. Each setter
' assigns its field between ReportPropertyChanging and ReportPropertyChanged, so an ObjectContext
' tracking the object, and any PropertyChanging or PropertyChanged listeners, see each assignment;
' only ID skips the calls when the value is unchanged. Every value passes through
' StructuralObject.SetValidValue, and string columns are passed True so Nothing is accepted.
' CreateImportProvider builds a detached instance with its two non-nullable values set, after
' which optional properties can be assigned in any order. The attributes bind the class to the
' ImportProvider type in the CAREData model and let data-contract serialization keep shared object
' references intact.
Imports System
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportProvider"),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class ImportProvider
	Inherits EntityObject
	#Region "Factory Method"
	
	''' <summary>
	''' Create a new ImportProvider object.
	''' </summary>
	''' <param name="id">Initial value of the ID property.</param>
	''' <param name="providerID">Initial value of the ProviderID property.</param>
	Public Shared Function CreateImportProvider(id As Integer, providerID As Integer) As ImportProvider
		' A fresh instance starts with every backing field at its default: _ID and _ProviderID are
		' 0, and each Nullable and String field is Nothing, so the optional columns read as
		' Nothing until assigned.
		Dim newProvider As New ImportProvider
		' Because _ID starts at 0, CreateImportProvider(0, 5) fails the ID setter's inequality
		' test and reports no change for the key, while CreateImportProvider(7, 5) reports it; the
		' stored result is the same either way.
		newProvider.ID = id
		' The ProviderID setter has no equality test, so this assignment is reported even when
		' providerID is 0 and matches the default.
		newProvider.ProviderID = providerID
		' The returned object belongs to no ObjectContext yet, so the change reports made above
		' reach only event listeners, and there are none on a brand-new instance.
		Return newProvider
	End Function
	
	#End Region
	#Region "Primitive Properties"
	
	''' <summary>
	''' EntityKeyProperty True makes ID the entity key that identifies this row to the change
	''' tracker. IsNullable False matches the Integer type, which cannot hold Nothing.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property ID As Integer
		Get
			Return _ID
		End Get
		Set
			' The inequality test means assigning the current value does nothing at all. Entity
			' Framework rejects a real change to a key property on an entity it is tracking, so
			' this test lets code reassign an identical ID without triggering that error, while a
			' different value still goes through the reporting calls.
			If (_ID <> Value) Then
				' ReportPropertyChanging has to run before the field is overwritten so the tracker
				' and PropertyChanging listeners can still read the old value. Reversing the order
				' would lose it.
				ReportPropertyChanging("ID")
				' For an Integer, SetValidValue returns the value unchanged, so any Int32 is
				' stored as given, including 0 and negatives.
				_ID = StructuralObject.SetValidValue(value)
				' ReportPropertyChanged follows the assignment so listeners reading ID in response
				' see the new value.
				ReportPropertyChanged("ID")
			End If
		End Set
	End Property
	''' <summary>
	''' Backing field for the key, written only through the ID setter in this class.
	''' </summary>
	Private _ID As Integer
	
	''' <summary>
	''' ProviderID is not part of the key but is non-nullable. With an Integer field it always holds
	''' a value, 0 if never assigned.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property ProviderID As Integer
		Get
			Return _ProviderID
		End Get
		Set
			' Unlike ID, there is no equality test here. Assigning the same number is still
			' reported, so a tracking context treats ProviderID as modified even though the value
			' did not change.
			ReportPropertyChanging("ProviderID")
			' SetValidValue passes the Integer through with no range or sign check.
			_ProviderID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProviderID")
		End Set
	End Property
	Private _ProviderID As Integer
	
	''' <summary>
	''' Nullable(Of Integer) lets this column be absent; Nothing is distinct from 0 and is what a
	''' new instance holds.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ProviderTypeID As Nullable(Of Integer)
		Get
			Return _ProviderTypeID
		End Get
		Set
			ReportPropertyChanging("ProviderTypeID")
			' The Nullable overload of SetValidValue returns its argument as is, so Nothing is
			' stored without error.
			_ProviderTypeID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProviderTypeID")
		End Set
	End Property
	Private _ProviderTypeID As Nullable(Of Integer)
	
	''' <summary>
	''' For String columns the second SetValidValue argument of True declares Nothing allowed, so
	''' assigning Nothing stores Nothing instead of raising a constraint error.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ProviderName As String
		Get
			Return _ProviderName
		End Get
		Set
			ReportPropertyChanging("ProviderName")
			' No trimming or length check happens here. An empty string is stored as an empty
			' string and stays distinct from Nothing.
			_ProviderName = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("ProviderName")
		End Set
	End Property
	Private _ProviderName As String
	
	''' <summary>
	''' The street address here (Address1, Address2, City, State, ZipCode) and the mailing address
	''' further down (MailAddress1 through MailZipCode) are separate fields; setting one group never
	''' copies into or clears the other.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Address1 As String
		Get
			Return _Address1
		End Get
		Set
			ReportPropertyChanging("Address1")
			' Same pattern as ProviderName: change reported first, value validated with Nothing
			' allowed, change confirmed after the assignment.
			_Address1 = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("Address1")
		End Set
	End Property
	Private _Address1 As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Address2 As String
		Get
			Return _Address2
		End Get
		Set
			ReportPropertyChanging("Address2")
			_Address2 = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("Address2")
		End Set
	End Property
	Private _Address2 As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property City As String
		Get
			Return _City
		End Get
		Set
			ReportPropertyChanging("City")
			' City, State and ZipCode accept any text; the setters do not check them against each
			' other or against any format.
			_City = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("City")
		End Set
	End Property
	Private _City As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property State As String
		Get
			Return _State
		End Get
		Set
			ReportPropertyChanging("State")
			_State = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("State")
		End Set
	End Property
	Private _State As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ZipCode As String
		Get
			Return _ZipCode
		End Get
		Set
			ReportPropertyChanging("ZipCode")
			' ZipCode is held as a String, so leading zeros and any separator in the supplied text
			' are kept exactly as given.
			_ZipCode = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("ZipCode")
		End Set
	End Property
	Private _ZipCode As String
	
	''' <summary>
	''' Start of the mailing-address group, which follows the same nullable-string rules as the
	''' street-address fields above.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property MailAddress1 As String
		Get
			Return _MailAddress1
		End Get
		Set
			ReportPropertyChanging("MailAddress1")
			_MailAddress1 = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("MailAddress1")
		End Set
	End Property
	Private _MailAddress1 As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property MailAddress2 As String
		Get
			Return _MailAddress2
		End Get
		Set
			ReportPropertyChanging("MailAddress2")
			_MailAddress2 = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("MailAddress2")
		End Set
	End Property
	Private _MailAddress2 As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property MailCity As String
		Get
			Return _MailCity
		End Get
		Set
			ReportPropertyChanging("MailCity")
			_MailCity = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("MailCity")
		End Set
	End Property
	Private _MailCity As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property MailState As String
		Get
			Return _MailState
		End Get
		Set
			ReportPropertyChanging("MailState")
			_MailState = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("MailState")
		End Set
	End Property
	Private _MailState As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property MailZipCode As String
		Get
			Return _MailZipCode
		End Get
		Set
			ReportPropertyChanging("MailZipCode")
			' MailZipCode, like ZipCode, is free text with no format check in this setter.
			_MailZipCode = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("MailZipCode")
		End Set
	End Property
	Private _MailZipCode As String
	
	''' <summary>
	''' Phone, Extension, CellPhone and Fax are separate free-text strings; Extension is not
	''' combined with Phone anywhere in this class.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Phone As String
		Get
			Return _Phone
		End Get
		Set
			ReportPropertyChanging("Phone")
			_Phone = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("Phone")
		End Set
	End Property
	Private _Phone As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Extension As String
		Get
			Return _Extension
		End Get
		Set
			ReportPropertyChanging("Extension")
			_Extension = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("Extension")
		End Set
	End Property
	Private _Extension As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property CellPhone As String
		Get
			Return _CellPhone
		End Get
		Set
			ReportPropertyChanging("CellPhone")
			_CellPhone = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("CellPhone")
		End Set
	End Property
	Private _CellPhone As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Fax As String
		Get
			Return _Fax
		End Get
		Set
			ReportPropertyChanging("Fax")
			_Fax = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("Fax")
		End Set
	End Property
	Private _Fax As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Email As String
		Get
			Return _Email
		End Get
		Set
			ReportPropertyChanging("Email")
			' Email accepts any string, including one without an at sign, since SetValidValue only
			' checks nullability.
			_Email = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("Email")
		End Set
	End Property
	Private _Email As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ProviderAPID As String
		Get
			Return _ProviderAPID
		End Get
		Set
			' ProviderAPID is text, not a number, so values are compared and stored as strings.
			ReportPropertyChanging("ProviderAPID")
			_ProviderAPID = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("ProviderAPID")
		End Set
	End Property
	Private _ProviderAPID As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property TaxID As String
		Get
			Return _TaxID
		End Get
		Set
			ReportPropertyChanging("TaxID")
			' TaxID is stored as a String, so leading zeros survive where a numeric type would
			' drop them.
			_TaxID = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("TaxID")
		End Set
	End Property
	Private _TaxID As String
	
	''' <summary>
	''' Nullable(Of Byte) limits the stored value to 0 through 255 or Nothing; the setter itself
	''' adds no narrower range check.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property VacationsAllowed As Nullable(Of Byte)
		Get
			Return _VacationsAllowed
		End Get
		Set
			ReportPropertyChanging("VacationsAllowed")
			_VacationsAllowed = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("VacationsAllowed")
		End Set
	End Property
	Private _VacationsAllowed As Nullable(Of Byte)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property TermNotices As Nullable(Of Byte)
		Get
			Return _TermNotices
		End Get
		Set
			ReportPropertyChanging("TermNotices")
			' TermNotices has the same Byte range as VacationsAllowed, and the two columns are not
			' related by any code here.
			_TermNotices = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("TermNotices")
		End Set
	End Property
	Private _TermNotices As Nullable(Of Byte)
	
	''' <summary>
	''' Nullable(Of Boolean) columns such as HoldPayments have three states: True, False, and
	''' Nothing, which is what a new instance holds and is not the same as False.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoldPayments As Nullable(Of Boolean)
		Get
			Return _HoldPayments
		End Get
		Set
			ReportPropertyChanging("HoldPayments")
			_HoldPayments = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoldPayments")
		End Set
	End Property
	Private _HoldPayments As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property AbsenceCharge As Nullable(Of Boolean)
		Get
			Return _AbsenceCharge
		End Get
		Set
			ReportPropertyChanging("AbsenceCharge")
			' AbsenceCharge, FCCNetwork and Relative are each independent three-state flags;
			' setting one never changes another.
			_AbsenceCharge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("AbsenceCharge")
		End Set
	End Property
	Private _AbsenceCharge As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property FCCNetwork As Nullable(Of Boolean)
		Get
			Return _FCCNetwork
		End Get
		Set
			ReportPropertyChanging("FCCNetwork")
			_FCCNetwork = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FCCNetwork")
		End Set
	End Property
	Private _FCCNetwork As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Relative As Nullable(Of Boolean)
		Get
			Return _Relative
		End Get
		Set
			ReportPropertyChanging("Relative")
			_Relative = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Relative")
		End Set
	End Property
	Private _Relative As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Contact As String
		Get
			Return _Contact
		End Get
		Set
			ReportPropertyChanging("Contact")
			' Contact and PayeeName are separate strings, so the payee can differ from the contact
			' without any check linking them.
			_Contact = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("Contact")
		End Set
	End Property
	Private _Contact As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property PayeeName As String
		Get
			Return _PayeeName
		End Get
		Set
			ReportPropertyChanging("PayeeName")
			_PayeeName = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("PayeeName")
		End Set
	End Property
	Private _PayeeName As String
	
	''' <summary>
	''' Denied and DenialDate are not tied together: setting Denied to True leaves DenialDate as it
	''' was, and a date can be present while Denied is False or Nothing.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Denied As Nullable(Of Boolean)
		Get
			Return _Denied
		End Get
		Set
			ReportPropertyChanging("Denied")
			_Denied = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Denied")
		End Set
	End Property
	Private _Denied As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property DenialDate As Nullable(Of Date)
		Get
			Return _DenialDate
		End Get
		Set
			ReportPropertyChanging("DenialDate")
			' Nullable(Of Date) keeps the whole Date value, time portion included; the setter does
			' no rounding.
			_DenialDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DenialDate")
		End Set
	End Property
	Private _DenialDate As Nullable(Of Date)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ContractDate As Nullable(Of Date)
		Get
			Return _ContractDate
		End Get
		Set
			ReportPropertyChanging("ContractDate")
			' ContractDate is stored independently of the service and license dates; no ordering
			' between them is checked.
			_ContractDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ContractDate")
		End Set
	End Property
	Private _ContractDate As Nullable(Of Date)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Description As String
		Get
			Return _Description
		End Get
		Set
			ReportPropertyChanging("Description")
			' Description follows the same nullable-string rule as the other text columns, with no
			' length limit applied here.
			_Description = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("Description")
		End Set
	End Property
	Private _Description As String
	
	''' <summary>
	''' ProviderClassificationID, NativeLanguageID and RateBookID are plain nullable integers; this
	''' class holds only the number and does no lookup.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ProviderClassificationID As Nullable(Of Integer)
		Get
			Return _ProviderClassificationID
		End Get
		Set
			ReportPropertyChanging("ProviderClassificationID")
			_ProviderClassificationID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProviderClassificationID")
		End Set
	End Property
	Private _ProviderClassificationID As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property SpanishSpeaking As Nullable(Of Boolean)
		Get
			Return _SpanishSpeaking
		End Get
		Set
			ReportPropertyChanging("SpanishSpeaking")
			_SpanishSpeaking = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SpanishSpeaking")
		End Set
	End Property
	Private _SpanishSpeaking As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property SecondaryProviderID As String
		Get
			Return _SecondaryProviderID
		End Get
		Set
			ReportPropertyChanging("SecondaryProviderID")
			' SecondaryProviderID is a String even though ProviderID is an Integer, so the two are
			' not directly comparable without conversion.
			_SecondaryProviderID = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("SecondaryProviderID")
		End Set
	End Property
	Private _SecondaryProviderID As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property AgencyOwnedCenter As Nullable(Of Boolean)
		Get
			Return _AgencyOwnedCenter
		End Get
		Set
			ReportPropertyChanging("AgencyOwnedCenter")
			_AgencyOwnedCenter = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("AgencyOwnedCenter")
		End Set
	End Property
	Private _AgencyOwnedCenter As Nullable(Of Boolean)
	
	''' <summary>
	''' MaximumEnrollment accepts any Int32, including 0 and negatives, or Nothing; the setter
	''' enforces no bound.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property MaximumEnrollment As Nullable(Of Integer)
		Get
			Return _MaximumEnrollment
		End Get
		Set
			ReportPropertyChanging("MaximumEnrollment")
			_MaximumEnrollment = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("MaximumEnrollment")
		End Set
	End Property
	Private _MaximumEnrollment As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property NativeLanguageID As Nullable(Of Integer)
		Get
			Return _NativeLanguageID
		End Get
		Set
			ReportPropertyChanging("NativeLanguageID")
			_NativeLanguageID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("NativeLanguageID")
		End Set
	End Property
	Private _NativeLanguageID As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property RateBookID As Nullable(Of Integer)
		Get
			Return _RateBookID
		End Get
		Set
			ReportPropertyChanging("RateBookID")
			_RateBookID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("RateBookID")
		End Set
	End Property
	Private _RateBookID As Nullable(Of Integer)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Purge As Nullable(Of Boolean)
		Get
			Return _Purge
		End Get
		Set
			ReportPropertyChanging("Purge")
			' Purge is a three-state flag like the others; nothing in this class acts on its
			' value.
			_Purge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Purge")
		End Set
	End Property
	Private _Purge As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property DatePacketGiven As Nullable(Of Date)
		Get
			Return _DatePacketGiven
		End Get
		Set
			ReportPropertyChanging("DatePacketGiven")
			' DatePacketGiven is an optional Date with no default; a new instance holds Nothing.
			_DatePacketGiven = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DatePacketGiven")
		End Set
	End Property
	Private _DatePacketGiven As Nullable(Of Date)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property CaseNumber As String
		Get
			Return _CaseNumber
		End Get
		Set
			ReportPropertyChanging("CaseNumber")
			' CaseNumber is free text with Nothing allowed, like the other string columns.
			_CaseNumber = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("CaseNumber")
		End Set
	End Property
	Private _CaseNumber As String
	
	''' <summary>
	''' ServiceStartDate and ServiceStopDate are checked against nothing, so a stop date earlier
	''' than the start date is stored without complaint.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ServiceStartDate As Nullable(Of Date)
		Get
			Return _ServiceStartDate
		End Get
		Set
			ReportPropertyChanging("ServiceStartDate")
			_ServiceStartDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ServiceStartDate")
		End Set
	End Property
	Private _ServiceStartDate As Nullable(Of Date)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ServiceStopDate As Nullable(Of Date)
		Get
			Return _ServiceStopDate
		End Get
		Set
			ReportPropertyChanging("ServiceStopDate")
			_ServiceStopDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ServiceStopDate")
		End Set
	End Property
	Private _ServiceStopDate As Nullable(Of Date)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ICReport As Nullable(Of Boolean)
		Get
			Return _ICReport
		End Get
		Set
			ReportPropertyChanging("ICReport")
			' ICReport is a separate three-state flag with the same reporting pattern as the other
			' Boolean columns.
			_ICReport = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ICReport")
		End Set
	End Property
	Private _ICReport As Nullable(Of Boolean)
	
	''' <summary>
	''' DateUpdated changes only when assigned; none of the setters in this class stamp it when
	''' other properties change.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property DateUpdated As Nullable(Of Date)
		Get
			Return _DateUpdated
		End Get
		Set
			ReportPropertyChanging("DateUpdated")
			_DateUpdated = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DateUpdated")
		End Set
	End Property
	Private _DateUpdated As Nullable(Of Date)
	
	''' <summary>
	''' HoursFrom and HoursTo are full Date values, and the setters neither compare them nor require
	''' HoursFrom to precede HoursTo.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoursFrom As Nullable(Of Date)
		Get
			Return _HoursFrom
		End Get
		Set
			ReportPropertyChanging("HoursFrom")
			_HoursFrom = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoursFrom")
		End Set
	End Property
	Private _HoursFrom As Nullable(Of Date)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoursTo As Nullable(Of Date)
		Get
			Return _HoursTo
		End Get
		Set
			ReportPropertyChanging("HoursTo")
			_HoursTo = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoursTo")
		End Set
	End Property
	Private _HoursTo As Nullable(Of Date)
	
	''' <summary>
	''' The per-day flags from HoursMonday through HoursSunday are independent three-state values;
	''' no code here derives one from another.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoursMonday As Nullable(Of Boolean)
		Get
			Return _HoursMonday
		End Get
		Set
			ReportPropertyChanging("HoursMonday")
			_HoursMonday = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoursMonday")
		End Set
	End Property
	Private _HoursMonday As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoursTuesday As Nullable(Of Boolean)
		Get
			Return _HoursTuesday
		End Get
		Set
			ReportPropertyChanging("HoursTuesday")
			_HoursTuesday = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoursTuesday")
		End Set
	End Property
	Private _HoursTuesday As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoursWednesday As Nullable(Of Boolean)
		Get
			Return _HoursWednesday
		End Get
		Set
			ReportPropertyChanging("HoursWednesday")
			_HoursWednesday = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoursWednesday")
		End Set
	End Property
	Private _HoursWednesday As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoursThursday As Nullable(Of Boolean)
		Get
			Return _HoursThursday
		End Get
		Set
			ReportPropertyChanging("HoursThursday")
			_HoursThursday = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoursThursday")
		End Set
	End Property
	Private _HoursThursday As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoursFriday As Nullable(Of Boolean)
		Get
			Return _HoursFriday
		End Get
		Set
			ReportPropertyChanging("HoursFriday")
			_HoursFriday = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoursFriday")
		End Set
	End Property
	Private _HoursFriday As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoursSaturday As Nullable(Of Boolean)
		Get
			Return _HoursSaturday
		End Get
		Set
			ReportPropertyChanging("HoursSaturday")
			_HoursSaturday = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoursSaturday")
		End Set
	End Property
	Private _HoursSaturday As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoursSunday As Nullable(Of Boolean)
		Get
			Return _HoursSunday
		End Get
		Set
			ReportPropertyChanging("HoursSunday")
			_HoursSunday = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoursSunday")
		End Set
	End Property
	Private _HoursSunday As Nullable(Of Boolean)
	
	''' <summary>
	''' HoursFlex, Hours24 and NonTraditionalHours are stored separately from HoursFrom, HoursTo and
	''' the day flags, so setting Hours24 to True leaves those values untouched.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property HoursFlex As Nullable(Of Boolean)
		Get
			Return _HoursFlex
		End Get
		Set
			ReportPropertyChanging("HoursFlex")
			_HoursFlex = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HoursFlex")
		End Set
	End Property
	Private _HoursFlex As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Hours24 As Nullable(Of Boolean)
		Get
			Return _Hours24
		End Get
		Set
			ReportPropertyChanging("Hours24")
			_Hours24 = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Hours24")
		End Set
	End Property
	Private _Hours24 As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property NonTraditionalHours As Nullable(Of Boolean)
		Get
			Return _NonTraditionalHours
		End Get
		Set
			ReportPropertyChanging("NonTraditionalHours")
			_NonTraditionalHours = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("NonTraditionalHours")
		End Set
	End Property
	Private _NonTraditionalHours As Nullable(Of Boolean)
	
	''' <summary>
	''' SchoolAgeOption is another independent nullable flag, not linked to the age-range columns
	''' below.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property SchoolAgeOption As Nullable(Of Boolean)
		Get
			Return _SchoolAgeOption
		End Get
		Set
			ReportPropertyChanging("SchoolAgeOption")
			_SchoolAgeOption = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SchoolAgeOption")
		End Set
	End Property
	Private _SchoolAgeOption As Nullable(Of Boolean)
	
	''' <summary>
	''' AgesFrom, AgesFromMonths, AgesTo and AgesToMonths are separate Nullable(Of Short) values in
	''' the range -32768 to 32767; the setters do not check that the months value stays within a
	''' year or that the lower pair stays below the upper pair.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property AgesFrom As Nullable(Of Short)
		Get
			Return _AgesFrom
		End Get
		Set
			ReportPropertyChanging("AgesFrom")
			_AgesFrom = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("AgesFrom")
		End Set
	End Property
	Private _AgesFrom As Nullable(Of Short)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property AgesFromMonths As Nullable(Of Short)
		Get
			Return _AgesFromMonths
		End Get
		Set
			ReportPropertyChanging("AgesFromMonths")
			_AgesFromMonths = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("AgesFromMonths")
		End Set
	End Property
	Private _AgesFromMonths As Nullable(Of Short)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property AgesTo As Nullable(Of Short)
		Get
			Return _AgesTo
		End Get
		Set
			ReportPropertyChanging("AgesTo")
			_AgesTo = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("AgesTo")
		End Set
	End Property
	Private _AgesTo As Nullable(Of Short)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property AgesToMonths As Nullable(Of Short)
		Get
			Return _AgesToMonths
		End Get
		Set
			ReportPropertyChanging("AgesToMonths")
			_AgesToMonths = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("AgesToMonths")
		End Set
	End Property
	Private _AgesToMonths As Nullable(Of Short)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ReasonClosed As String
		Get
			' ReasonClosed is free text and is not tied to ServiceStopDate or any flag.
			Return _ReasonClosed
		End Get
		Set
			ReportPropertyChanging("ReasonClosed")
			_ReasonClosed = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("ReasonClosed")
		End Set
	End Property
	Private _ReasonClosed As String
	
	''' <summary>
	''' Each capacity column (LicCapInf, LicCapPS, LicCapSA, LicCapFCC) is a Nullable(Of Short)
	''' paired by name with a license-number string, but the setters keep every pair fully
	''' independent, so a capacity can exist without a license number and the reverse.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property LicCapInf As Nullable(Of Short)
		Get
			Return _LicCapInf
		End Get
		Set
			ReportPropertyChanging("LicCapInf")
			_LicCapInf = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("LicCapInf")
		End Set
	End Property
	Private _LicCapInf As Nullable(Of Short)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property LicenseNoInfant As String
		Get
			Return _LicenseNoInfant
		End Get
		Set
			ReportPropertyChanging("LicenseNoInfant")
			' License numbers are strings, so any characters and leading zeros are kept as
			' supplied.
			_LicenseNoInfant = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("LicenseNoInfant")
		End Set
	End Property
	Private _LicenseNoInfant As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property LicCapPS As Nullable(Of Short)
		Get
			Return _LicCapPS
		End Get
		Set
			ReportPropertyChanging("LicCapPS")
			_LicCapPS = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("LicCapPS")
		End Set
	End Property
	Private _LicCapPS As Nullable(Of Short)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property LicenseNoPreSchool As String
		Get
			Return _LicenseNoPreSchool
		End Get
		Set
			ReportPropertyChanging("LicenseNoPreSchool")
			_LicenseNoPreSchool = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("LicenseNoPreSchool")
		End Set
	End Property
	Private _LicenseNoPreSchool As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property LicCapSA As Nullable(Of Short)
		Get
			Return _LicCapSA
		End Get
		Set
			ReportPropertyChanging("LicCapSA")
			' LicCapSA follows the same Short range and independence rules as the other capacity
			' columns.
			_LicCapSA = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("LicCapSA")
		End Set
	End Property
	Private _LicCapSA As Nullable(Of Short)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property LicenseNoSchool As String
		Get
			Return _LicenseNoSchool
		End Get
		Set
			ReportPropertyChanging("LicenseNoSchool")
			_LicenseNoSchool = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("LicenseNoSchool")
		End Set
	End Property
	Private _LicenseNoSchool As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property LicCapFCC As Nullable(Of Short)
		Get
			Return _LicCapFCC
		End Get
		Set
			ReportPropertyChanging("LicCapFCC")
			_LicCapFCC = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("LicCapFCC")
		End Set
	End Property
	Private _LicCapFCC As Nullable(Of Short)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property LicenseNoFCC As String
		Get
			Return _LicenseNoFCC
		End Get
		Set
			ReportPropertyChanging("LicenseNoFCC")
			' LicenseNoFCC is separate from the FCCNetwork flag; neither setter changes the other.
			_LicenseNoFCC = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("LicenseNoFCC")
		End Set
	End Property
	Private _LicenseNoFCC As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property LicenseDate As Nullable(Of Date)
		Get
			' A single LicenseDate is held for the record, not one per license-number column.
			Return _LicenseDate
		End Get
		Set
			ReportPropertyChanging("LicenseDate")
			_LicenseDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("LicenseDate")
		End Set
	End Property
	Private _LicenseDate As Nullable(Of Date)
	
	''' <summary>
	''' DirectDeposit is not linked to its dates, account type or bank fields; turning it on or off
	''' leaves those values as they were.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property DirectDeposit As Nullable(Of Boolean)
		Get
			Return _DirectDeposit
		End Get
		Set
			ReportPropertyChanging("DirectDeposit")
			_DirectDeposit = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DirectDeposit")
		End Set
	End Property
	Private _DirectDeposit As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property DirectDepositStartDate As Nullable(Of Date)
		Get
			Return _DirectDepositStartDate
		End Get
		Set
			ReportPropertyChanging("DirectDepositStartDate")
			' DirectDepositStartDate and DirectDepositStopDate are not ordered or validated
			' against each other.
			_DirectDepositStartDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DirectDepositStartDate")
		End Set
	End Property
	Private _DirectDepositStartDate As Nullable(Of Date)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property DirectDepositStopDate As Nullable(Of Date)
		Get
			Return _DirectDepositStopDate
		End Get
		Set
			ReportPropertyChanging("DirectDepositStopDate")
			_DirectDepositStopDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DirectDepositStopDate")
		End Set
	End Property
	Private _DirectDepositStopDate As Nullable(Of Date)
	
	''' <summary>
	''' DirectDepositAccountTypeID is a Byte code, 0 through 255 or Nothing, with no lookup done
	''' here.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property DirectDepositAccountTypeID As Nullable(Of Byte)
		Get
			Return _DirectDepositAccountTypeID
		End Get
		Set
			ReportPropertyChanging("DirectDepositAccountTypeID")
			_DirectDepositAccountTypeID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DirectDepositAccountTypeID")
		End Set
	End Property
	Private _DirectDepositAccountTypeID As Nullable(Of Byte)
	
	''' <summary>
	''' Bank numbers are kept as strings so leading zeros are preserved; no length or checksum test
	''' is applied in these setters.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property BankTransitNumber As String
		Get
			Return _BankTransitNumber
		End Get
		Set
			ReportPropertyChanging("BankTransitNumber")
			_BankTransitNumber = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("BankTransitNumber")
		End Set
	End Property
	Private _BankTransitNumber As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property BankAccountNumber As String
		Get
			Return _BankAccountNumber
		End Get
		Set
			ReportPropertyChanging("BankAccountNumber")
			_BankAccountNumber = StructuralObject.SetValidValue(value, true)
			ReportPropertyChanged("BankAccountNumber")
		End Set
	End Property
	Private _BankAccountNumber As String
	
	''' <summary>
	''' InHomeCare and SectarianCare close the list of independent three-state flags and follow the
	''' same reporting pattern as the rest.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property InHomeCare As Nullable(Of Boolean)
		Get
			Return _InHomeCare
		End Get
		Set
			ReportPropertyChanging("InHomeCare")
			_InHomeCare = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("InHomeCare")
		End Set
	End Property
	Private _InHomeCare As Nullable(Of Boolean)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property SectarianCare As Nullable(Of Boolean)
		Get
			Return _SectarianCare
		End Get
		Set
			ReportPropertyChanging("SectarianCare")
			' As with every non-key property, this assignment is reported even if the value is
			' unchanged, so a tracking context marks SectarianCare modified on any assignment.
			_SectarianCare = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SectarianCare")
		End Set
	End Property
	Private _SectarianCare As Nullable(Of Boolean)
	
	#End Region
End Class
