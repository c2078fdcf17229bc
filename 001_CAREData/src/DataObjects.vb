' Defines complex types of the CAREData Entity Framework model: a per-family report row, a notice
' template copy, and four dashboard notification shapes. Each class keeps its state in private
' backing fields and exposes it through properties. Every setter raises the ComplexObject change
' notifications around the assignment, so a tracking parent or listener sees the value both before
' and after. A shared Create method on each type sets only the properties declared non-nullable.
' Every type carries both Serializable and DataContract markings, and IsReference keeps object
' identity when one instance is referenced more than once in a graph.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="Family_lstELCD9600_Result")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class Family_lstELCD9600_Result
	Inherits ComplexObject

	''' <summary>
	''' A New instance starts with the Integer fields at 0 and the Nullable and String fields at
	''' Nothing until a setter assigns them; nothing here validates the fields directly, only the
	''' setters do.
	''' </summary>
	Private _C9600ReportID As Integer
	Private _FamilyID As Integer
	Private _EffectiveDate As Nullable(Of DateTime)
	Private _ApplicationType As Nullable(Of Byte)
	Private _PrintAddress As Nullable(Of Byte)
	Private _SectionVIIEligibilityStatus As Nullable(Of Byte)
	Private _EntryUserID As Nullable(Of Integer)
	Private _EntryDate As Nullable(Of DateTime)
	Private _SignedInPortal As Nullable(Of Boolean)
	Private _SignedByStaff As Nullable(Of Boolean)
	Private _FirstName As String
	Private _LastName As String

	''' <summary>
	''' Only C9600ReportID and FamilyID are taken because they are the two properties declared
	''' IsNullable:=False. For example, CreateFamily_lstELCD9600_Result(5, 12) returns an object
	''' with C9600ReportID 5, FamilyID 12 and every date, flag and name still Nothing. Each With
	''' assignment runs the property setter, so change notifications already fire during
	''' construction.
	''' </summary>
	Public Shared Function CreateFamily_lstELCD9600_Result(c9600ReportID As Integer, familyID As Integer) As Family_lstELCD9600_Result
		Return New Family_lstELCD9600_Result() With {.C9600ReportID = c9600ReportID, .FamilyID = familyID}
	End Function

	''' <summary>
	''' EntityKeyProperty is False on every property here because a complex type has no identity of
	''' its own; IsNullable:=False declares to the model that this value never holds a null.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property C9600ReportID As Integer
		Get
			Return _C9600ReportID
		End Get
		Set(value As Integer)
			' Changing is raised while the field still holds the old value, so a parent that
			' tracks changes can record the original. Raising it after the assignment would let
			' the new value be captured as the original.
			ReportPropertyChanging("C9600ReportID")
			' For a value type, SetValidValue returns its argument unchanged, so this is in effect
			' a plain assignment kept inside the common setter pattern.
			_C9600ReportID = StructuralObject.SetValidValue(value)
			' Changed is raised only after the field holds the new value, so handlers that read
			' the property back see the update.
			ReportPropertyChanged("C9600ReportID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property FamilyID As Integer
		Get
			Return _FamilyID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("FamilyID")
			_FamilyID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FamilyID")
		End Set
	End Property

	''' <summary>
	''' IsNullable:=True matches the Nullable(Of DateTime) field, so a missing date is held as
	''' Nothing rather than as a default DateTime.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property EffectiveDate As Nullable(Of DateTime)
		Get
			Return _EffectiveDate
		End Get
		Set(value As Nullable(Of DateTime))
			ReportPropertyChanging("EffectiveDate")
			' The Nullable overload of SetValidValue passes the value through as well, Nothing
			' included, so clearing the date is allowed.
			_EffectiveDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("EffectiveDate")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property ApplicationType As Nullable(Of Byte)
		Get
			Return _ApplicationType
		End Get
		Set(value As Nullable(Of Byte))
			ReportPropertyChanging("ApplicationType")
			_ApplicationType = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ApplicationType")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property PrintAddress As Nullable(Of Byte)
		Get
			Return _PrintAddress
		End Get
		Set(value As Nullable(Of Byte))
			ReportPropertyChanging("PrintAddress")
			_PrintAddress = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("PrintAddress")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property SectionVIIEligibilityStatus As Nullable(Of Byte)
		Get
			Return _SectionVIIEligibilityStatus
		End Get
		Set(value As Nullable(Of Byte))
			ReportPropertyChanging("SectionVIIEligibilityStatus")
			' Byte-typed status values are limited to 0 through 255, and Nothing stands for an
			' absent value; no further range check is made here.
			_SectionVIIEligibilityStatus = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SectionVIIEligibilityStatus")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property EntryUserID As Nullable(Of Integer)
		Get
			Return _EntryUserID
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("EntryUserID")
			_EntryUserID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("EntryUserID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property EntryDate As Nullable(Of DateTime)
		Get
			Return _EntryDate
		End Get
		Set(value As Nullable(Of DateTime))
			ReportPropertyChanging("EntryDate")
			_EntryDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("EntryDate")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property SignedInPortal As Nullable(Of Boolean)
		Get
			Return _SignedInPortal
		End Get
		Set(value As Nullable(Of Boolean))
			ReportPropertyChanging("SignedInPortal")
			' A Nullable(Of Boolean) has three states, True, False or Nothing, so callers must not
			' treat Nothing as False without deciding to.
			_SignedInPortal = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SignedInPortal")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property SignedByStaff As Nullable(Of Boolean)
		Get
			Return _SignedByStaff
		End Get
		Set(value As Nullable(Of Boolean))
			ReportPropertyChanging("SignedByStaff")
			_SignedByStaff = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SignedByStaff")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FirstName As String
		Get
			Return _FirstName
		End Get
		Set(value As String)
			ReportPropertyChanging("FirstName")
			' The True argument marks the string as nullable, so Nothing is stored as given; with
			' False, SetValidValue would throw a ConstraintException on a null string.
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
			' Same nullable-string rule as FirstName: Nothing is accepted and stored unchanged.
			_LastName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("LastName")
		End Set
	End Property
End Class

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="CopyNOATemplateItem")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class CopyNOATemplateItem
	Inherits ComplexObject

	''' <summary>
	''' NOATemplateID is a Short, so template ids must fit between -32768 and 32767. Spanish
	''' defaults to False on a New instance even if it is never set.
	''' </summary>
	Private _NOATemplateID As Short
	Private _NOACategory As String
	Private _TemplateType As String
	Private _Spanish As Boolean
	Private _NOAText As String
	Private _ActionJustificationText As String

	''' <summary>
	''' NOATemplateID and Spanish are the two non-nullable members, so they are the only factory
	''' parameters; the category, type and both text fields remain Nothing until assigned.
	''' </summary>
	Public Shared Function CreateCopyNOATemplateItem(nOATemplateID As Short, spanish As Boolean) As CopyNOATemplateItem
		Return New CopyNOATemplateItem() With {.NOATemplateID = nOATemplateID, .Spanish = spanish}
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property NOATemplateID As Short
		Get
			Return _NOATemplateID
		End Get
		Set(value As Short)
			ReportPropertyChanging("NOATemplateID")
			_NOATemplateID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("NOATemplateID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property NOACategory As String
		Get
			Return _NOACategory
		End Get
		Set(value As String)
			ReportPropertyChanging("NOACategory")
			' The category and template type are nullable strings, so a template copy can exist
			' with either left as Nothing.
			_NOACategory = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("NOACategory")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property TemplateType As String
		Get
			Return _TemplateType
		End Get
		Set(value As String)
			ReportPropertyChanging("TemplateType")
			_TemplateType = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("TemplateType")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property Spanish As Boolean
		Get
			Return _Spanish
		End Get
		Set(value As Boolean)
			ReportPropertyChanging("Spanish")
			' Spanish is a plain Boolean declared non-nullable, so unlike the nullable flags in
			' the report row it has no third state.
			_Spanish = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Spanish")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property NOAText As String
		Get
			Return _NOAText
		End Get
		Set(value As String)
			ReportPropertyChanging("NOAText")
			' Both text bodies pass True, so a template may have a null NOAText or
			' ActionJustificationText without an exception.
			_NOAText = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("NOAText")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property ActionJustificationText As String
		Get
			Return _ActionJustificationText
		End Get
		Set(value As String)
			ReportPropertyChanging("ActionJustificationText")
			_ActionJustificationText = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("ActionJustificationText")
		End Set
	End Property
End Class

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="Dashboard_Notification")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class Dashboard_Notification
	Inherits ComplexObject

	Private _ID As Integer
	''' <summary>
	''' NotificationType is the one required string in this type. Only its setter enforces that
	''' rule, so an instance built with New and never given a type still holds Nothing.
	''' </summary>
	Private _NotificationType As String
	Private _Description As String
	Private _ScheduleID As Integer
	Private _EntryDate As Nullable(Of DateTime)

	''' <summary>
	''' ID and ScheduleID are accepted as given, but NotificationType goes through a setter that
	''' rejects null. CreateDashboard_Notification(1, Nothing, 3) therefore throws a
	''' ConstraintException before any object is returned.
	''' </summary>
	Public Shared Function CreateDashboard_Notification(id As Integer, notificationType As String, scheduleID As Integer) As Dashboard_Notification
		Return New Dashboard_Notification() With {.ID = id, .NotificationType = notificationType, .ScheduleID = scheduleID}
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ID As Integer
		Get
			Return _ID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("ID")
			_ID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property NotificationType As String
		Get
			Return _NotificationType
		End Get
		Set(value As String)
			ReportPropertyChanging("NotificationType")
			' False makes SetValidValue throw a ConstraintException when value is Nothing, and
			' that happens after ReportPropertyChanging has already been raised; the field keeps
			' its previous value.
			_NotificationType = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("NotificationType")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Description As String
		Get
			Return _Description
		End Get
		Set(value As String)
			ReportPropertyChanging("Description")
			' Description is optional, so True lets Nothing through.
			_Description = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Description")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ScheduleID As Integer
		Get
			Return _ScheduleID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("ScheduleID")
			_ScheduleID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ScheduleID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property EntryDate As Nullable(Of DateTime)
		Get
			Return _EntryDate
		End Get
		Set(value As Nullable(Of DateTime))
			ReportPropertyChanging("EntryDate")
			' EntryDate is nullable, so a notification row may carry no entry date.
			_EntryDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("EntryDate")
		End Set
	End Property
End Class

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="DashboardReminderNotification")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class DashboardReminderNotification
	Inherits ComplexObject

	''' <summary>
	''' A reminder notification needs only FamilyID and NotificationType. FamilyReminderID, DueDate
	''' and both strings may all be Nothing in the same row.
	''' </summary>
	Private _FamilyID As Integer
	Private _FamilyName As String
	Private _NotificationType As String
	Private _FamilyReminderID As Nullable(Of Integer)
	Private _DueDate As Nullable(Of DateTime)
	Private _Description As String

	''' <summary>
	''' The two arguments match the two non-nullable properties; as with the other notification
	''' types, a null notificationType makes this factory throw a ConstraintException.
	''' </summary>
	Public Shared Function CreateDashboardReminderNotification(familyID As Integer, notificationType As String) As DashboardReminderNotification
		Return New DashboardReminderNotification() With {.FamilyID = familyID, .NotificationType = notificationType}
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property FamilyID As Integer
		Get
			Return _FamilyID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("FamilyID")
			_FamilyID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FamilyID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FamilyName As String
		Get
			Return _FamilyName
		End Get
		Set(value As String)
			ReportPropertyChanging("FamilyName")
			' FamilyName is optional and stored as given, including Nothing.
			_FamilyName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("FamilyName")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property NotificationType As String
		Get
			Return _NotificationType
		End Get
		Set(value As String)
			ReportPropertyChanging("NotificationType")
			' The required-string rule applies here as well: Nothing raises a ConstraintException
			' from SetValidValue.
			_NotificationType = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("NotificationType")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property FamilyReminderID As Nullable(Of Integer)
		Get
			Return _FamilyReminderID
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("FamilyReminderID")
			' A Nullable(Of Integer) id lets a row exist without a linked reminder; callers should
			' check HasValue before reading Value.
			_FamilyReminderID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("FamilyReminderID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property DueDate As Nullable(Of DateTime)
		Get
			Return _DueDate
		End Get
		Set(value As Nullable(Of DateTime))
			ReportPropertyChanging("DueDate")
			' DueDate may be Nothing, so ordering or comparing rows by date must handle the
			' missing case.
			_DueDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DueDate")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Description As String
		Get
			Return _Description
		End Get
		Set(value As String)
			ReportPropertyChanging("Description")
			_Description = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Description")
		End Set
	End Property
End Class

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="DashboardSMSReminderNotification")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class DashboardSMSReminderNotification
	Inherits ComplexObject

	''' <summary>
	''' This type has the same shape as the family reminder notification, with ID, Name and
	''' ReminderID in place of the family-named members, and the same nullability on each.
	''' </summary>
	Private _ID As Integer
	Private _Name As String
	Private _NotificationType As String
	Private _ReminderID As Nullable(Of Integer)
	Private _DueDate As Nullable(Of DateTime)
	Private _Description As String

	''' <summary>
	''' ID is copied as given, while notificationType must not be Nothing or the setter throws a
	''' ConstraintException during construction.
	''' </summary>
	Public Shared Function CreateDashboardSMSReminderNotification(id As Integer, notificationType As String) As DashboardSMSReminderNotification
		Return New DashboardSMSReminderNotification() With {.ID = id, .NotificationType = notificationType}
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ID As Integer
		Get
			Return _ID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("ID")
			_ID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Name As String
		Get
			Return _Name
		End Get
		Set(value As String)
			ReportPropertyChanging("Name")
			' Name is nullable, so a row may have an ID with no name.
			_Name = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Name")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property NotificationType As String
		Get
			Return _NotificationType
		End Get
		Set(value As String)
			ReportPropertyChanging("NotificationType")
			' False enforces the required NotificationType; a null value fails here instead of
			' being stored.
			_NotificationType = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("NotificationType")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property ReminderID As Nullable(Of Integer)
		Get
			Return _ReminderID
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("ReminderID")
			' ReminderID is optional; Nothing stays Nothing instead of becoming 0.
			_ReminderID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ReminderID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property DueDate As Nullable(Of DateTime)
		Get
			Return _DueDate
		End Get
		Set(value As Nullable(Of DateTime))
			ReportPropertyChanging("DueDate")
			_DueDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DueDate")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Description As String
		Get
			Return _Description
		End Get
		Set(value As String)
			ReportPropertyChanging("Description")
			' Description accepts Nothing, like the other optional strings in this file.
			_Description = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Description")
		End Set
	End Property
End Class

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="DashboardProviderReminderNotification")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class DashboardProviderReminderNotification
	Inherits ComplexObject

	''' <summary>
	''' The provider variant mirrors the family reminder notification field for field, keyed by
	''' ProviderID instead of FamilyID.
	''' </summary>
	Private _ProviderID As Integer
	Private _ProviderName As String
	Private _NotificationType As String
	Private _ProviderReminderID As Nullable(Of Integer)
	Private _DueDate As Nullable(Of DateTime)
	Private _Description As String

	''' <summary>
	''' ProviderID and NotificationType are the only required members. For example,
	''' CreateDashboardProviderReminderNotification(7, "X") yields ProviderID 7 with ProviderName,
	''' ProviderReminderID, DueDate and Description all Nothing.
	''' </summary>
	Public Shared Function CreateDashboardProviderReminderNotification(providerID As Integer, notificationType As String) As DashboardProviderReminderNotification
		Return New DashboardProviderReminderNotification() With {.ProviderID = providerID, .NotificationType = notificationType}
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ProviderID As Integer
		Get
			Return _ProviderID
		End Get
		Set(value As Integer)
			ReportPropertyChanging("ProviderID")
			_ProviderID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProviderID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property ProviderName As String
		Get
			Return _ProviderName
		End Get
		Set(value As String)
			ReportPropertyChanging("ProviderName")
			' ProviderName passes True, so a provider row without a name is allowed.
			_ProviderName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("ProviderName")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property NotificationType As String
		Get
			Return _NotificationType
		End Get
		Set(value As String)
			ReportPropertyChanging("NotificationType")
			' A null NotificationType throws a ConstraintException here, as in every notification
			' type in this file.
			_NotificationType = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("NotificationType")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property ProviderReminderID As Nullable(Of Integer)
		Get
			Return _ProviderReminderID
		End Get
		Set(value As Nullable(Of Integer))
			ReportPropertyChanging("ProviderReminderID")
			' ProviderReminderID is nullable, so a provider row may exist without a linked
			' reminder.
			_ProviderReminderID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ProviderReminderID")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property DueDate As Nullable(Of DateTime)
		Get
			Return _DueDate
		End Get
		Set(value As Nullable(Of DateTime))
			ReportPropertyChanging("DueDate")
			_DueDate = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("DueDate")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Description As String
		Get
			Return _Description
		End Get
		Set(value As String)
			ReportPropertyChanging("Description")
			_Description = StructuralObject.SetValidValue(value, True)
			' Changed follows the assignment, so listeners see the new Description; an unchanged
			' value still raises both notifications, because no equality check is made first.
			ReportPropertyChanged("Description")
		End Set
	End Property
End Class
