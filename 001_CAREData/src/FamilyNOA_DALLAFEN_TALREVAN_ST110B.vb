' Holds one agency name-and-address record as an Entity Framework entity keyed by an integer
' FamilyNOAID, the same key name the ST110A entity uses. The factory sets only the key, so all
' seven text properties start as Nothing and are filled through their setters. Each setter reports
' the change before and after writing its field, and each one accepts Nothing.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_TALREVAN_ST110B")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_TALREVAN_ST110B
	Inherits EntityObject

	Private _FamilyNOAID As Integer
	Private _AgencyName As String
	Private _AgencyAddress1 As String
	Private _AgencyAddress2 As String
	Private _AgencyCity As String
	Private _AgencyState As String
	Private _AgencyZipCode As String
	Private _AgencyPhoneNumber As String

	Public Sub New()
	End Sub

	''' <summary>
	''' Only the key is required. For example, passing 12 gives FamilyNOAID 12 and Nothing in every
	''' agency field, and the record is not attached to any context.
	''' </summary>
	Public Shared Function CreateFamilyNOA_DALLAFEN_TALREVAN_ST110B(familyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST110B
		Dim newRecord As New FamilyNOA_DALLAFEN_TALREVAN_ST110B()
		newRecord.FamilyNOAID = familyNOAID
		Return newRecord
	End Function

	<EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property FamilyNOAID() As Integer
		Get
			Return _FamilyNOAID
		End Get
		Set(value As Integer)
			' Equal values skip the notifications, so setting the same key again on an attached
			' entity does not trip Entity Framework's rejection of key changes. A fresh instance
			' already holds 0, so passing 0 to the factory also skips them.
			If _FamilyNOAID <> value Then
				ReportPropertyChanging("FamilyNOAID")
				_FamilyNOAID = StructuralObject.SetValidValue(value)
				ReportPropertyChanged("FamilyNOAID")
			End If
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property AgencyName() As String
		Get
			Return _AgencyName
		End Get
		Set(value As String)
			ReportPropertyChanging("AgencyName")
			' The True argument permits Nothing. Passing False would make SetValidValue throw a
			' ConstraintException on Nothing, against IsNullable True above.
			_AgencyName = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("AgencyName")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property AgencyAddress1() As String
		Get
			Return _AgencyAddress1
		End Get
		Set(value As String)
			ReportPropertyChanging("AgencyAddress1")
			_AgencyAddress1 = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("AgencyAddress1")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property AgencyAddress2() As String
		Get
			Return _AgencyAddress2
		End Get
		Set(value As String)
			ReportPropertyChanging("AgencyAddress2")
			_AgencyAddress2 = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("AgencyAddress2")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property AgencyCity() As String
		Get
			Return _AgencyCity
		End Get
		Set(value As String)
			ReportPropertyChanging("AgencyCity")
			_AgencyCity = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("AgencyCity")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property AgencyState() As String
		Get
			Return _AgencyState
		End Get
		Set(value As String)
			ReportPropertyChanging("AgencyState")
			' State is free text with no length or value check.
			_AgencyState = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("AgencyState")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property AgencyZipCode() As String
		Get
			Return _AgencyZipCode
		End Get
		Set(value As String)
			ReportPropertyChanging("AgencyZipCode")
			' Keeping the zip code as a String preserves leading zeros, so "01234" stays five
			' characters where an Integer would become 1234.
			_AgencyZipCode = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("AgencyZipCode")
		End Set
	End Property

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
	<DataMemberAttribute()>
	Public Property AgencyPhoneNumber() As String
		Get
			Return _AgencyPhoneNumber
		End Get
		Set(value As String)
			ReportPropertyChanging("AgencyPhoneNumber")
			' Unlike the key setter, this setter reports on every assignment, even when the value
			' is unchanged, and stores the text without any format check.
			_AgencyPhoneNumber = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("AgencyPhoneNumber")
		End Set
	End Property

End Class
