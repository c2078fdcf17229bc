' Maps the Specialist entity of the CAREData model onto an Entity Framework EntityObject. Scalar
' properties store column values and wrap each assignment in ReportPropertyChanging and
' ReportPropertyChanged, so the change tracker sees the value before and after it moves.
' Navigation properties hold no state of their own; each one asks the RelationshipManager for the
' collection or reference named by a relationship string and a role string, and these strings must
' match the model's associations exactly. Name adds a computed display name built from FirstName
' and LastName, and falls back to a value kept only in memory.
Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' EdmEntityType binds this class to the "Specialist" type in the "CAREData" model namespace.
''' DataContract with IsReference:=True makes the data contract serializer keep object identity, so
''' an entity reached twice in a graph is written once and then referenced.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Specialist")>
<DataContractAttribute(IsReference:=True)>
Public Class Specialist
	Inherits EntityObject

	''' <summary>
	''' Create a new Specialist object.
	''' </summary>
	''' <param name="id">Initial value of the ID property.</param>
	''' <param name="firstName">Initial value of the FirstName property.</param>
	''' <param name="active">Initial value of the Active property.</param>
	Public Shared Function CreateSpecialist(ByVal id As Integer, ByVal firstName As String, ByVal active As Boolean) As Specialist
		' Only the properties declared non-nullable are set here: the key ID, FirstName and
		' Active. Each assignment goes through its property setter, so change notifications fire.
		' The nullable properties stay Nothing until they are assigned.
		Dim newSpecialist As New Specialist()
		newSpecialist.ID = id
		newSpecialist.FirstName = firstName
		newSpecialist.Active = active
		Return newSpecialist
	End Function

	''' <summary>
	''' There are no comments for Property ID in the schema.
	''' </summary>
	Private _ID As Integer
	''' <summary>
	''' ID is the entity key, so the context uses it to find and match this object. It cannot be
	''' null.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ID() As Integer
		Get
			Return _ID
		End Get
		Set(ByVal value As Integer)
			' The inequality guard means that assigning the current value again raises no change
			' notification. Without it, the key would be reported as changing even when it keeps
			' its value.
			If (_ID <> value) Then
				ReportPropertyChanging("ID")
				_ID = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("ID")
			End If
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property FirstName in the schema.
	''' </summary>
	Private _FirstName As String
	''' <summary>
	''' FirstName is declared non-nullable, so SetValidValue is called with isNullable False. An
	''' assignment of Nothing therefore throws a ConstraintException instead of being stored.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property FirstName() As String
		Get
			Return _FirstName
		End Get
		Set(ByVal value As String)
			' No equality guard here, unlike ID: assigning the same text again still raises both
			' notifications. The changing call must come before the store and the changed call
			' after it.
			ReportPropertyChanging("FirstName")
			_FirstName = StructuralObject.SetValidValue(value, False)
			ReportPropertyChanged("FirstName")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property LastName in the schema.
	''' </summary>
	Private _LastName As String
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property LastName() As String
		Get
			Return _LastName
		End Get
		Set(ByVal value As String)
			ReportPropertyChanging("LastName")
			' Passing True to SetValidValue lets LastName hold Nothing, which matches
			' IsNullable:=True on the attribute.
			_LastName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("LastName")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property AgencyID in the schema.
	''' </summary>
	Private _AgencyID As Integer?
	''' <summary>
	''' AgencyID is a nullable integer column. The related Agency entity itself is reached through
	''' the Agency and AgencyReference properties further down.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property AgencyID() As Integer?
		Get
			Return _AgencyID
		End Get
		Set(ByVal value As Integer?)
			ReportPropertyChanging("AgencyID")
			_AgencyID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("AgencyID")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property Phone in the schema.
	''' </summary>
	Private _Phone As String
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Phone() As String
		Get
			Return _Phone
		End Get
		Set(ByVal value As String)
			ReportPropertyChanging("Phone")
			_Phone = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Phone")
		End Set
	End Property


	''' <summary>
	''' There are no comments for Property Extension in the schema.
	''' </summary>
	Private _Extension As String
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Extension() As String
		Get
			Return _Extension
		End Get
		Set(ByVal value As String)
			ReportPropertyChanging("Extension")
			_Extension = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Extension")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property Active in the schema.
	''' </summary>
	Private _Active As Boolean
	''' <summary>
	''' Active is non-nullable, so a fresh object holds False until this property is set, either
	''' directly or by CreateSpecialist.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property Active() As Boolean
		Get
			Return _Active
		End Get
		Set(ByVal value As Boolean)
			ReportPropertyChanging("Active")
			_Active = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("Active")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property Title in the schema.
	''' </summary>
	Private _Title As String
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Title() As String
		Get
			Return _Title
		End Get
		Set(ByVal value As String)
			ReportPropertyChanging("Title")
			_Title = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Title")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property Email in the schema.
	''' </summary>
	Private _Email As String
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property Email() As String
		Get
			Return _Email
		End Get
		Set(ByVal value As String)
			ReportPropertyChanging("Email")
			_Email = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Email")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property SupervisorFirstName in the schema.
	''' </summary>
	Private _SupervisorFirstName As String
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property SupervisorFirstName() As String
		Get
			Return _SupervisorFirstName
		End Get
		Set(ByVal value As String)
			ReportPropertyChanging("SupervisorFirstName")
			_SupervisorFirstName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("SupervisorFirstName")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property SupervisorLastName in the schema.
	''' </summary>
	Private _SupervisorLastName As String
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property SupervisorLastName() As String
		Get
			Return _SupervisorLastName
		End Get
		Set(ByVal value As String)
			ReportPropertyChanging("SupervisorLastName")
			_SupervisorLastName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("SupervisorLastName")
		End Set
	End Property


	''' <summary>
	''' The getter asks the RelationshipManager for the related collection, keyed by the full
	''' relationship name and the target role. XmlIgnore and SoapIgnore keep it out of XML and SOAP
	''' serialization, while DataMember keeps it in data contract serialization.
	''' </summary>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyCompliance_tlkpSpecialist", "FamilyCompliance")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property FamilyCompliances() As EntityCollection(Of FamilyCompliance)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyCompliance)("CAREData.FK_tblFamilyCompliance_tlkpSpecialist", "FamilyCompliance")
		End Get
		Set(ByVal value As EntityCollection(Of FamilyCompliance))
			' An assignment of Nothing is ignored. A non-null collection is handed to
			' InitializeRelatedCollection, which attaches a collection built elsewhere, such as
			' one rebuilt during deserialization.
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyCompliance)("CAREData.FK_tblFamilyCompliance_tlkpSpecialist", "FamilyCompliance", value)
			End If
		End Set
	End Property

	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpSpecialist", "Provider")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property Providers() As EntityCollection(Of Provider)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpSpecialist", "Provider")
		End Get
		Set(ByVal value As EntityCollection(Of Provider))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpSpecialist", "Provider", value)
			End If
		End Set
	End Property

	''' <summary>
	''' This is a second association to Provider, separate from Providers above. Both use the role
	''' name "Provider", so only the relationship name tells the two collections apart, and the two
	''' names must not be swapped.
	''' </summary>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpSpecialist_Trustline", "Provider")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property TrustlineProviders() As EntityCollection(Of Provider)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpSpecialist_Trustline", "Provider")
		End Get
		Set(ByVal value As EntityCollection(Of Provider))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpSpecialist_Trustline", "Provider", value)
			End If
		End Set
	End Property

	''' <summary>
	''' The role string "tlnkFamilySpecialist" differs from the FamilySpecialist class name. It must
	''' stay as the model defines it, or the lookup will not find the association.
	''' </summary>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilySpecialist_tlkpSpecialist", "tlnkFamilySpecialist")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property FamilySpecialists() As EntityCollection(Of FamilySpecialist)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySpecialist)("CAREData.FK_tlnkFamilySpecialist_tlkpSpecialist", "tlnkFamilySpecialist")
		End Get
		Set(ByVal value As EntityCollection(Of FamilySpecialist))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySpecialist)("CAREData.FK_tlnkFamilySpecialist_tlkpSpecialist", "tlnkFamilySpecialist", value)
			End If
		End Set
	End Property

	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkSpecialistUser_tlkpSpecialist", "tlnkSpecialistUser")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property SpecialistUsers() As EntityCollection(Of SpecialistUser)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SpecialistUser)("CAREData.FK_tlnkSpecialistUser_tlkpSpecialist", "tlnkSpecialistUser")
		End Get
		Set(ByVal value As EntityCollection(Of SpecialistUser))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SpecialistUser)("CAREData.FK_tlnkSpecialistUser_tlkpSpecialist", "tlnkSpecialistUser", value)
			End If
		End Set
	End Property

	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderCompliance_tlkpSpecialist", "tblProviderCompliance")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property ProviderCompliances() As EntityCollection(Of ProviderCompliance)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderCompliance)("CAREData.FK_tblProviderCompliance_tlkpSpecialist", "tblProviderCompliance")
		End Get
		Set(ByVal value As EntityCollection(Of ProviderCompliance))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderCompliance)("CAREData.FK_tblProviderCompliance_tlkpSpecialist", "tblProviderCompliance", value)
			End If
		End Set
	End Property

	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_tlkpSpecialist", "tlnkFamilyNOA")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property FamilyNOAs() As EntityCollection(Of FamilyNOA)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_tlkpSpecialist", "tlnkFamilyNOA")
		End Get
		Set(ByVal value As EntityCollection(Of FamilyNOA))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_tlkpSpecialist", "tlnkFamilyNOA", value)
			End If
		End Set
	End Property

	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyReviewDate_tlkpSpecialist", "FamilyReviewDate")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property FamilyReviewDates() As EntityCollection(Of FamilyReviewDate)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyReviewDate)("CAREData.FK_tlnkFamilyReviewDate_tlkpSpecialist", "FamilyReviewDate")
		End Get
		Set(ByVal value As EntityCollection(Of FamilyReviewDate))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyReviewDate)("CAREData.FK_tlnkFamilyReviewDate_tlkpSpecialist", "FamilyReviewDate", value)
			End If
		End Set
	End Property

	''' <summary>
	''' There are no comments for Agency in the schema.
	''' </summary>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSpecialist_tblAgency", "tblAgency")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property Agency() As Agency
		Get
			' This returns the Value of the EntityReference: the loaded Agency, or Nothing when no
			' agency is related or the agency has not been loaded. Setting it replaces the related
			' Agency through that same reference.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Agency)("CAREData.FK_tlkpSpecialist_tblAgency", "tblAgency").Value
		End Get
		Set(ByVal value As Agency)
			CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Agency)("CAREData.FK_tlkpSpecialist_tblAgency", "tblAgency").Value = value
		End Set
	End Property

	''' <summary>
	''' There are no comments for tblAgency in the schema.
	''' </summary>
	<BrowsableAttribute(False), DataMemberAttribute()>
	Public Property AgencyReference() As EntityReference(Of Agency)
		Get
			' This exposes the EntityReference itself rather than its target. Callers can use it
			' to load the Agency or inspect the relationship. BrowsableAttribute(False) hides it
			' from designer property grids.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Agency)("CAREData.FK_tlkpSpecialist_tblAgency", "tblAgency")
		End Get
		Set(ByVal value As EntityReference(Of Agency))
			If ((value) IsNot Nothing) Then
				' As with the collections, an assignment of Nothing is ignored, and only a
				' non-null reference is attached through InitializeRelatedReference.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Agency)("CAREData.FK_tlkpSpecialist_tblAgency", "tblAgency", value)
			End If
		End Set
	End Property

	''' <summary>
	''' The property name keeps the "tlnk" prefix of the role name, unlike FamilyReminder, the type
	''' it returns.
	''' </summary>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyReminder_tlkpSpecialist", "tlnkFamilyReminder")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property tlnkFamilyReminders() As EntityCollection(Of FamilyReminder)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyReminder)("CAREData.FK_tlnkFamilyReminder_tlkpSpecialist", "tlnkFamilyReminder")
		End Get
		Set(ByVal value As EntityCollection(Of FamilyReminder))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyReminder)("CAREData.FK_tlnkFamilyReminder_tlkpSpecialist", "tlnkFamilyReminder", value)
			End If
		End Set
	End Property

	''' <summary>
	''' This works like the other navigation collections. It is keyed by the
	''' FK_tblScheduleCompliance_tlkpSpecialist relationship and the tblScheduleCompliance role.
	''' </summary>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleCompliance_tlkpSpecialist", "tblScheduleCompliance")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property tblScheduleCompliances() As EntityCollection(Of ScheduleCompliance)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleCompliance)("CAREData.FK_tblScheduleCompliance_tlkpSpecialist", "tblScheduleCompliance")
		End Get
		Set(ByVal value As EntityCollection(Of ScheduleCompliance))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleCompliance)("CAREData.FK_tblScheduleCompliance_tlkpSpecialist", "tblScheduleCompliance", value)
			End If
		End Set
	End Property

	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderReminder_tlkpSpecialist", "tlnkProviderReminder")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property tlnkProviderReminders() As EntityCollection(Of ProviderReminder)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderReminder)("CAREData.FK_tlnkProviderReminder_tlkpSpecialist", "tlnkProviderReminder")
		End Get
		Set(ByVal value As EntityCollection(Of ProviderReminder))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderReminder)("CAREData.FK_tlnkProviderReminder_tlkpSpecialist", "tlnkProviderReminder", value)
			End If
		End Set
	End Property
	''' <summary>
	''' Name is computed and has no EdmScalarProperty or DataMember attribute, so it is neither
	''' mapped to a column nor tracked. In VB a Nothing string compares equal to "", so a null
	''' FirstName or LastName is treated as empty in the tests below.
	''' </summary>
	Public Property Name As String
		Get

			' Return the proper name to use when refferenceing the specialist.
			If FirstName <> "" Then
				' With both parts present the result is "last, first". For example, FirstName
				' "Ann" and LastName "Lee" give "Lee, Ann".
				If LastName <> "" Then
					Return String.Format("{0}, {1}", LastName, FirstName)
				Else
					' With FirstName "Ann" and an empty LastName, the result is just "Ann", with
					' no comma.
					Return FirstName
				End If
			Else
				' FirstName is empty at this point, so LastName alone is returned if it is
				' present.
				If LastName <> "" Then
					Return LastName
				Else
					' The value stored through the Name setter is consulted only when both
					' FirstName and LastName are empty. Whenever either of them has text, a stored
					' Name is never returned.
					If specialistName <> "" Then
						Return specialistName
					Else
						' When every source is empty, the result is "" rather than Nothing, so
						' callers always receive a string.
						Return ""
					End If
				End If
			End If
		End Get
		Set(value As String)
			' The setter writes only the private field. It leaves FirstName and LastName unchanged
			' and raises no change notification, so the value is not persisted by the context.
			specialistName = value
		End Set
	End Property
	''' <summary>
	''' This field backs the Name setter and holds the fallback name. It has no mapping attributes,
	''' so it lives only as long as this object does.
	''' </summary>
	Private specialistName As String
End Class
