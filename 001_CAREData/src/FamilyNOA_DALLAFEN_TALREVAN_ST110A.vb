' Holds one row of a checklist record as an Entity Framework object-context entity: an integer
' key, two optional integer ids, a long run of required Boolean flags and several optional
' free-text fields. Callers build a new row with the shared factory, which sets the key and every
' required Boolean but leaves the optional ids and strings as Nothing. After that, they change
' values through the properties. Every setter brackets its field write between
' ReportPropertyChanging and ReportPropertyChanged so an attached context learns of the edit, and
' a direct write to a backing field would bypass that. The attributes map the class to the
' CAREData model and let it pass through data-contract serialization.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Serializable allows runtime serialization of the fields. DataContract with IsReference True
''' makes the data-contract serializer write each instance once and refer back to it by id, so a
''' graph that reaches this object twice still yields one copy.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_TALREVAN_ST110A")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_TALREVAN_ST110A
	Inherits EntityObject

	''' <summary>
	''' Backing store for the entity key. It should be changed only through FamilyNOAID so that the
	''' equality guard and the change notifications run.
	''' </summary>
	Private _FamilyNOAID As Integer
	''' <summary>
	''' Nothing here means no value and maps to a NULL column. The factory never sets it, so it
	''' stays Nothing until a caller assigns it.
	''' </summary>
	Private _SpecialistID As Nullable(Of Integer)
	''' <summary>
	''' The Boolean fields in this class map to non-nullable columns. On an instance made with New
	''' they start as False until the factory or a setter assigns them.
	''' </summary>
	Private _FirstNotice As Boolean
	Private _SecondNotice As Boolean
	Private _ThirdNotice As Boolean
	Private _FinalNotice As Boolean
	Private _ExtensionFinalNotice As Boolean
	Private _ApplicationAcknowledgement As Boolean
	Private _ExtensionReauthorizationChange As Boolean
	Private _MissingDocsCasePending As Boolean
	''' <summary>
	''' The String fields in this class are all optional: they start as Nothing and their setters
	''' accept Nothing. An empty string is stored as given rather than turned into Nothing.
	''' </summary>
	Private _GainCoordinatorName As String
	Private _GainCoordinatorPhoneNo As String
	Private _ParticipantCalWORKs As Boolean
	Private _FamilySizeIncome As Boolean
	Private _EmploymentVerification As Boolean
	Private _CheckStub As Boolean
	Private _CheckStubPayPeriod As String
	Private _SelfEmploymentIncome As Boolean
	Private _TrainingVerification As Boolean
	Private _WTWVerification As Boolean
	Private _SchoolTrackCalendar As Boolean
	Private _SchoolChildren As String
	Private _InHomeCare As Boolean
	Private _ParticipantOther As Boolean
	Private _ParticipantOtherList As String
	Private _NoProvider As Boolean
	Private _SelectedProvider As Boolean
	Private _ProviderCalWORKs As Boolean
	Private _ProviderRateSheet As Boolean
	Private _CareLicense As Boolean
	Private _ProofOfAge As Boolean
	Private _SocialSecurityCard As Boolean
	Private _W9Form As Boolean
	Private _HealthSafetyCert As Boolean
	Private _Exempt As Boolean
	Private _TrustlineRegistry As Boolean
	Private _ProviderOther As Boolean
	Private _ProviderOtherList As String
	Private _UserID As Nullable(Of Integer)

	''' <summary>
	''' Performs no work, so the key starts at 0, each Boolean at False and each String or nullable
	''' id at Nothing. Entity Framework materialization and serializers create instances through
	''' this parameterless constructor.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Takes the key and every non-nullable Boolean, so each required column gets an explicit
	''' value, while the optional ids and strings stay Nothing. For example, passing 5, True, then
	''' 29 False values yields FamilyNOAID 5, FirstNotice True, every other flag False, and
	''' GainCoordinatorName Nothing.
	''' </summary>
	Public Shared Function CreateFamilyNOA_DALLAFEN_TALREVAN_ST110A(familyNOAID As Integer, firstNotice As Boolean, secondNotice As Boolean, thirdNotice As Boolean, finalNotice As Boolean, extensionFinalNotice As Boolean, applicationAcknowledgement As Boolean, extensionReauthorizationChange As Boolean, missingDocsCasePending As Boolean, participantCalWORKs As Boolean, familySizeIncome As Boolean, employmentVerification As Boolean, checkStub As Boolean, selfEmploymentIncome As Boolean, trainingVerification As Boolean, wTWVerification As Boolean, schoolTrackCalendar As Boolean, inHomeCare As Boolean, participantOther As Boolean, noProvider As Boolean, selectedProvider As Boolean, providerCalWORKs As Boolean, providerRateSheet As Boolean, careLicense As Boolean, proofOfAge As Boolean, socialSecurityCard As Boolean, w9Form As Boolean, healthSafetyCert As Boolean, exempt As Boolean, trustlineRegistry As Boolean, providerOther As Boolean) As FamilyNOA_DALLAFEN_TALREVAN_ST110A
		Dim newRecord As New FamilyNOA_DALLAFEN_TALREVAN_ST110A()
		' On a fresh instance the key is already 0, so passing 0 makes the guarded setter skip its
		' notifications. The key still ends up 0.
		newRecord.FamilyNOAID = familyNOAID
		' Each Boolean parameter feeds the property of the same name. Because all 30 of them are
		' Boolean, a caller that passes positional arguments in the wrong order still compiles and
		' silently sets the wrong flags.
		newRecord.FirstNotice = firstNotice
		newRecord.SecondNotice = secondNotice
		newRecord.ThirdNotice = thirdNotice
		newRecord.FinalNotice = finalNotice
		newRecord.ExtensionFinalNotice = extensionFinalNotice
		newRecord.ApplicationAcknowledgement = applicationAcknowledgement
		newRecord.ExtensionReauthorizationChange = extensionReauthorizationChange
		newRecord.MissingDocsCasePending = missingDocsCasePending
		newRecord.ParticipantCalWORKs = participantCalWORKs
		newRecord.FamilySizeIncome = familySizeIncome
		newRecord.EmploymentVerification = employmentVerification
		newRecord.CheckStub = checkStub
		newRecord.SelfEmploymentIncome = selfEmploymentIncome
		newRecord.TrainingVerification = trainingVerification
		newRecord.WTWVerification = wTWVerification
		newRecord.SchoolTrackCalendar = schoolTrackCalendar
		newRecord.InHomeCare = inHomeCare
		newRecord.ParticipantOther = participantOther
		newRecord.NoProvider = noProvider
		newRecord.SelectedProvider = selectedProvider
		newRecord.ProviderCalWORKs = providerCalWORKs
		newRecord.ProviderRateSheet = providerRateSheet
		newRecord.CareLicense = careLicense
		newRecord.ProofOfAge = proofOfAge
		newRecord.SocialSecurityCard = socialSecurityCard
		newRecord.W9Form = w9Form
		newRecord.HealthSafetyCert = healthSafetyCert
		newRecord.Exempt = exempt
		newRecord.TrustlineRegistry = trustlineRegistry
		newRecord.ProviderOther = providerOther
		' The returned object has not been added to any context here. Nothing is saved until a
		' caller attaches or adds it elsewhere.
		Return newRecord
	End Function

	''' <summary>
	''' EntityKeyProperty True marks this as the identity the context uses to track the row.
	''' IsNullable False means it must always hold an integer.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property FamilyNOAID() As Integer
		Get
			Return _FamilyNOAID
		End Get
		Set(value As Integer)
			' The setter reports only when the value actually differs, so re-assigning the same
			' key, as a binder or deserializer may do, raises no notification. Entity Framework
			' rejects key changes on an attached entity, so this guard keeps same-value
			' assignments harmless.
			If _FamilyNOAID <> value Then
				ReportPropertyChanging("FamilyNOAID")
				' For a non-nullable Integer, SetValidValue returns the value unchanged.
				_FamilyNOAID = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("FamilyNOAID")
			End If
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property SpecialistID() As Nullable(Of Integer)
		Get
			Return _SpecialistID
		End Get
		Set(value As Nullable(Of Integer))
			' Unlike the key, this and the other non-key setters raise both notifications on every
			' assignment, even when the new value equals the old one.
			ReportPropertyChanging("SpecialistID")
			' The Nullable overload accepts Nothing, so clearing the id stores NULL rather than
			' throwing.
			_SpecialistID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SpecialistID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property FirstNotice() As Boolean
		Get
			Return _FirstNotice
		End Get
		Set(value As Boolean)
			' Changing must come before the write and Changed after it: the context reads the old
			' value on the first call and the new one on the second, so dropping or swapping
			' either one breaks tracking of this property.
			ReportPropertyChanging("FirstNotice")
			_FirstNotice = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FirstNotice")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property SecondNotice() As Boolean
		Get
			Return _SecondNotice
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("SecondNotice")
			_SecondNotice = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SecondNotice")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ThirdNotice() As Boolean
		Get
			Return _ThirdNotice
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ThirdNotice")
			_ThirdNotice = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ThirdNotice")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property FinalNotice() As Boolean
		Get
			Return _FinalNotice
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("FinalNotice")
			_FinalNotice = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FinalNotice")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ExtensionFinalNotice() As Boolean
		Get
			Return _ExtensionFinalNotice
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ExtensionFinalNotice")
			_ExtensionFinalNotice = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ExtensionFinalNotice")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ApplicationAcknowledgement() As Boolean
		Get
			Return _ApplicationAcknowledgement
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ApplicationAcknowledgement")
			_ApplicationAcknowledgement = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ApplicationAcknowledgement")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ExtensionReauthorizationChange() As Boolean
		Get
			Return _ExtensionReauthorizationChange
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ExtensionReauthorizationChange")
			' The string passed to both report calls must match the property name exactly, because
			' the context looks up the member by that name. Renaming the property without updating
			' these literals would make the reports fail.
			_ExtensionReauthorizationChange = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ExtensionReauthorizationChange")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property MissingDocsCasePending() As Boolean
		Get
			Return _MissingDocsCasePending
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("MissingDocsCasePending")
			_MissingDocsCasePending = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("MissingDocsCasePending")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property GainCoordinatorName() As String
		Get
			Return _GainCoordinatorName
		End Get
		Set(value As String)
			ReportPropertyChanging("GainCoordinatorName")
			' The True argument lets Nothing through. With False, SetValidValue would throw a
			' ConstraintException when given Nothing, which would contradict IsNullable True on
			' the attribute.
			_GainCoordinatorName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("GainCoordinatorName")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property GainCoordinatorPhoneNo() As String
		Get
			Return _GainCoordinatorPhoneNo
		End Get
		Set(value As String)
			ReportPropertyChanging("GainCoordinatorPhoneNo")
			' The phone number is free text and is stored exactly as given, with no check of
			' format or length.
			_GainCoordinatorPhoneNo = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("GainCoordinatorPhoneNo")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ParticipantCalWORKs() As Boolean
		Get
			Return _ParticipantCalWORKs
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ParticipantCalWORKs")
			_ParticipantCalWORKs = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ParticipantCalWORKs")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property FamilySizeIncome() As Boolean
		Get
			Return _FamilySizeIncome
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("FamilySizeIncome")
			_FamilySizeIncome = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FamilySizeIncome")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property EmploymentVerification() As Boolean
		Get
			Return _EmploymentVerification
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("EmploymentVerification")
			' Like every Boolean setter here, this stores the value with no check against related
			' flags, so any combination of flags can be saved.
			_EmploymentVerification = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("EmploymentVerification")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property CheckStub() As Boolean
		Get
			Return _CheckStub
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("CheckStub")
			_CheckStub = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CheckStub")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property CheckStubPayPeriod() As String
		Get
			Return _CheckStubPayPeriod
		End Get
		Set(value As String)
			ReportPropertyChanging("CheckStubPayPeriod")
			' The pay period is free text with no link to CheckStub, so it can hold a value while
			' CheckStub is False.
			_CheckStubPayPeriod = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("CheckStubPayPeriod")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property SelfEmploymentIncome() As Boolean
		Get
			Return _SelfEmploymentIncome
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("SelfEmploymentIncome")
			_SelfEmploymentIncome = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SelfEmploymentIncome")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property TrainingVerification() As Boolean
		Get
			Return _TrainingVerification
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("TrainingVerification")
			_TrainingVerification = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("TrainingVerification")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property WTWVerification() As Boolean
		Get
			Return _WTWVerification
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("WTWVerification")
			_WTWVerification = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("WTWVerification")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property SchoolTrackCalendar() As Boolean
		Get
			Return _SchoolTrackCalendar
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("SchoolTrackCalendar")
			_SchoolTrackCalendar = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SchoolTrackCalendar")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property SchoolChildren() As String
		Get
			Return _SchoolChildren
		End Get
		Set(value As String)
			ReportPropertyChanging("SchoolChildren")
			' SchoolChildren is a single free-text string, so any structure inside it is up to the
			' callers that read and write it.
			_SchoolChildren = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("SchoolChildren")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property InHomeCare() As Boolean
		Get
			Return _InHomeCare
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("InHomeCare")
			_InHomeCare = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("InHomeCare")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ParticipantOther() As Boolean
		Get
			Return _ParticipantOther
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ParticipantOther")
			' Setting ParticipantOther does not touch ParticipantOtherList, and clearing it does
			' not clear the list.
			_ParticipantOther = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ParticipantOther")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property ParticipantOtherList() As String
		Get
			Return _ParticipantOtherList
		End Get
		Set(value As String)
			ReportPropertyChanging("ParticipantOtherList")
			' Nothing enforces a pairing between this list and ParticipantOther: either can be set
			' while the other is empty or False.
			_ParticipantOtherList = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("ParticipantOtherList")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property NoProvider() As Boolean
		Get
			Return _NoProvider
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("NoProvider")
			' NoProvider and SelectedProvider are independent flags here. Nothing stops both from
			' being True at once or both False.
			_NoProvider = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("NoProvider")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property SelectedProvider() As Boolean
		Get
			Return _SelectedProvider
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("SelectedProvider")
			_SelectedProvider = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SelectedProvider")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ProviderCalWORKs() As Boolean
		Get
			Return _ProviderCalWORKs
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ProviderCalWORKs")
			_ProviderCalWORKs = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProviderCalWORKs")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ProviderRateSheet() As Boolean
		Get
			Return _ProviderRateSheet
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ProviderRateSheet")
			_ProviderRateSheet = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProviderRateSheet")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property CareLicense() As Boolean
		Get
			Return _CareLicense
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("CareLicense")
			_CareLicense = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("CareLicense")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ProofOfAge() As Boolean
		Get
			Return _ProofOfAge
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ProofOfAge")
			_ProofOfAge = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProofOfAge")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property SocialSecurityCard() As Boolean
		Get
			Return _SocialSecurityCard
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("SocialSecurityCard")
			_SocialSecurityCard = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SocialSecurityCard")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property W9Form() As Boolean
		Get
			Return _W9Form
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("W9Form")
			_W9Form = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("W9Form")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property HealthSafetyCert() As Boolean
		Get
			Return _HealthSafetyCert
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("HealthSafetyCert")
			_HealthSafetyCert = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("HealthSafetyCert")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property Exempt() As Boolean
		Get
			Return _Exempt
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("Exempt")
			' Exempt is stored on its own and does not change or clear any of the provider
			' document flags around it.
			_Exempt = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Exempt")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property TrustlineRegistry() As Boolean
		Get
			Return _TrustlineRegistry
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("TrustlineRegistry")
			_TrustlineRegistry = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("TrustlineRegistry")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ProviderOther() As Boolean
		Get
			Return _ProviderOther
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("ProviderOther")
			' As with ParticipantOther, this flag and ProviderOtherList are set separately, so the
			' list can outlive a cleared flag.
			_ProviderOther = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProviderOther")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property ProviderOtherList() As String
		Get
			Return _ProviderOtherList
		End Get
		Set(value As String)
			ReportPropertyChanging("ProviderOtherList")
			' Nothing is accepted here and saves as NULL. Otherwise the text is kept as given.
			_ProviderOtherList = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("ProviderOtherList")
		End Set
	End Property

	''' <summary>
	''' Nullable and never set by the factory, so a record from CreateFamilyNOA_DALLAFEN_TALREVAN_ST110A
	''' saves NULL here unless a caller assigns it.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property UserID() As Nullable(Of Integer)
		Get
			Return _UserID
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("UserID")
			' The Nullable overload passes Nothing through, so clearing UserID saves NULL.
			_UserID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("UserID")
		End Set
	End Property

End Class
