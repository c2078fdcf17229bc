' Entity Framework entity for a Trustline result lookup row in the CAREData model. It holds a key,
' a required name and an optional code, and reaches the providers that reference it through the
' relationship manager. Setters report each write to the object context, and CreateTrustlineResult
' fills only the required fields.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="TrustlineResult")>
<DataContract(IsReference:=True)>
Public Class TrustlineResult
	Inherits EntityObject
#Region "Primitive Properties"

	<EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
	<DataMemberAttribute()>
	Public Property ID() As Integer
		Get
			Return _ID
		End Get
		Set(ByVal value As Integer)
			' Notifications fire only when the key actually changes; Name and Code notify on every
			' assignment.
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
			' Nothing is rejected for Name because isNullable is False.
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
			_Code = StructuralObject.SetValidValue(value, True)
			ReportPropertyChanged("Code")
		End Set
	End Property

	Private _Code As String

#End Region

#Region "Navigation Properties"

	''' <summary>
	''' The collection is excluded from XML and SOAP output but kept for data contract
	''' serialization.
	''' </summary>
	<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpTrustlineResults", "Provider")>
	Public Property Providers As EntityCollection(Of Provider)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpTrustlineResults", "Provider")
		End Get
		Set(value As EntityCollection(Of Provider))
			' Nothing leaves the existing Providers relationship untouched.
			If value IsNot Nothing Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpTrustlineResults", "Provider", value)
			End If
		End Set
	End Property

#End Region

#Region "Factory Method"

	''' <summary>
	''' Code is left Nothing by this factory.
	''' </summary>
	Public Shared Function CreateTrustlineResult(id As Integer, name As String) As TrustlineResult
		Dim _TrustlineResult = New TrustlineResult()

		_TrustlineResult.ID = id
		_TrustlineResult.Name = name
		Return _TrustlineResult
	End Function

#End Region

End Class
