Option Strict On
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' Link entity that pairs one specialist with one user. It is the other end of
''' Specialist.SpecialistUsers, so both sides must use the association
''' FK_tlnkSpecialistUser_tlkpSpecialist.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SpecialistUser")>
<DataContractAttribute(IsReference:=True)>
Public Class SpecialistUser
	Inherits EntityObject

	''' <summary>
	''' Create a new SpecialistUser object.
	''' </summary>
	''' <param name="id">Initial value of the ID property.</param>
	''' <param name="specialistID">Initial value of the SpecialistID property.</param>
	''' <param name="userID">Initial value of the UserID property.</param>
	Public Shared Function CreateSpecialistUser(ByVal id As Integer, ByVal specialistID As Integer, ByVal userID As Integer) As SpecialistUser
		' SpecialistID and UserID are required in the model, but they are only stored as numbers
		' here. The related entities are neither loaded nor checked.
		Dim newSpecialistUser As New SpecialistUser()
		newSpecialistUser.ID = id
		newSpecialistUser.SpecialistID = specialistID
		newSpecialistUser.UserID = userID
		Return newSpecialistUser
	End Function

	''' <summary>
	''' There are no comments for Property ID in the schema.
	''' </summary>
	Private _ID As Integer
	<EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ID() As Integer
		Get
			Return _ID
		End Get
		Set(ByVal value As Integer)
			' Same key guard as in Specialist: assigning the current value reports nothing, while
			' changing the key of a tracked entity fails.
			If (_ID <> value) Then
				ReportPropertyChanging("ID")
				_ID = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("ID")
			End If
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property ExpirationNotice in the schema.
	''' </summary>
	Private _ExpirationNotice As Integer?
	''' <summary>
	''' Nullable value, where Nothing is stored as NULL.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property ExpirationNotice() As Integer?
		Get
			Return _ExpirationNotice
		End Get
		Set(ByVal value As Integer?)
			ReportPropertyChanging("ExpirationNotice")
			_ExpirationNotice = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("ExpirationNotice")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property SpecialistID in the schema.
	''' </summary>
	Private _SpecialistID As Integer
	''' <summary>
	''' Scalar key of the linked specialist. It describes the same relationship as the Specialist
	''' navigation property.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property SpecialistID() As Integer
		Get
			Return _SpecialistID
		End Get
		Set(ByVal value As Integer)
			ReportPropertyChanging("SpecialistID")
			_SpecialistID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("SpecialistID")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Property UserID in the schema.
	''' </summary>
	Private _UserID As Integer
	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property UserID() As Integer
		Get
			Return _UserID
		End Get
		Set(ByVal value As Integer)
			ReportPropertyChanging("UserID")
			_UserID = StructuralObject.SetValidValue(value)
			ReportPropertyChanged("UserID")
		End Set
	End Property

	''' <summary>
	''' There are no comments for Specialist in the schema.
	''' </summary>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkSpecialistUser_tlkpSpecialist", "tlkpSpecialist")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property Specialist() As Specialist
		Get
			' Can be Nothing when the specialist has not been loaded, even though SpecialistID is
			' set.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkSpecialistUser_tlkpSpecialist", "tlkpSpecialist").Value
		End Get
		Set(ByVal value As Specialist)
			CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkSpecialistUser_tlkpSpecialist", "tlkpSpecialist").Value = value
		End Set
	End Property

	''' <summary>
	''' There are no comments for tlkpSpecialist in the schema.
	''' </summary>
	<BrowsableAttribute(False), DataMemberAttribute()>
	Public Property SpecialistReference() As EntityReference(Of Specialist)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tlnkSpecialistUser_tlkpSpecialist", "tlkpSpecialist")
		End Get
		Set(ByVal value As EntityReference(Of Specialist))
			If ((value) IsNot Nothing) Then
				' Nothing is ignored, so this setter cannot clear the reference.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Specialist)("CAREData.FK_tlnkSpecialistUser_tlkpSpecialist", "tlkpSpecialist", value)
			End If
		End Set
	End Property

	''' <summary>
	''' There are no comments for User in the schema.
	''' </summary>
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkSpecialistUser_tlkpUser", "User")>
	<XmlIgnore(), SoapIgnore(), DataMemberAttribute()>
	Public Property User() As User
		Get
			' As with Specialist, this is Nothing when the user is not loaded. Assigning Nothing
			' removes the link to the user.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkSpecialistUser_tlkpUser", "User").Value
		End Get
		Set(ByVal value As User)
			CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkSpecialistUser_tlkpUser", "User").Value = value
		End Set
	End Property

	''' <summary>
	''' There are no comments for UserReference in the schema.
	''' </summary>
	<BrowsableAttribute(False), DataMemberAttribute()>
	Public Property UserReference() As EntityReference(Of User)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkSpecialistUser_tlkpUser", "User")
		End Get
		Set(ByVal value As EntityReference(Of User))
			If ((value) IsNot Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tlnkSpecialistUser_tlkpUser", "User", value)
			End If
		End Set
	End Property

End Class
