' Maps the FamilyNOA_DALLAFEN_ELRATIA_ST112 entity of the CAREData model: a FamilyNOAID key,
' optional start and stop dates, a required LessThan30Days flag, and a navigation pair to one
' FamilyNOA. Setters feed the ObjectContext change tracker through ReportPropertyChanging and
' ReportPropertyChanged, and the Create factory sets only the two non-nullable values.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<DataContract(IsReference:=true)> _
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_ELRATIA_ST112")> _
Public Class FamilyNOA_DALLAFEN_ELRATIA_ST112
	Inherits EntityObject
	''' <summary>
	''' Create a new FamilyNOA_DALLAFEN_ELRATIA_ST112 object.
	''' </summary>
	''' <param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
	''' <param name="lessThan30Days">Initial value of the LessThan30Days property.</param>
	Public Shared Function CreateFamilyNOA_DALLAFEN_ELRATIA_ST112(ByVal familyNOAID As Global.System.Int32, ByVal lessThan30Days As Global.System.Boolean) As FamilyNOA_DALLAFEN_ELRATIA_ST112
		' StartDate and StopDate stay Nothing here, and nothing in this class computes
		' LessThan30Days from them, so the flag holds whatever the caller passes.
		Dim newEntity As New FamilyNOA_DALLAFEN_ELRATIA_ST112
		newEntity.FamilyNOAID = familyNOAID
		newEntity.LessThan30Days = lessThan30Days
		Return newEntity
	End Function

	#Region "Primitive Properties"

	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
	<DataMember()> _
	Public Property FamilyNOAID() As Global.System.Int32
		Get
			Return Me._FamilyNOAID
		End Get
		Set
			' An equal key skips notification entirely, while any other value is reported before
			' and after the field write.
			If Me._FamilyNOAID <> value Then
				Me.ReportPropertyChanging("FamilyNOAID")
				Me._FamilyNOAID = StructuralObject.SetValidValue(value)
				Me.ReportPropertyChanged("FamilyNOAID")
			End If
		End Set
	End Property
	Private _FamilyNOAID As Global.System.Int32

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
	<DataMember()> _
	Public Property StartDate() As Global.System.Nullable(Of Global.System.DateTime)
		Get
			Return Me._StartDate
		End Get
		Set
			' Reports on every assignment, even of the same date, unlike the key setter.
			Me.ReportPropertyChanging("StartDate")
			Me._StartDate = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("StartDate")
		End Set
	End Property
	Private _StartDate As Global.System.Nullable(Of Global.System.DateTime)

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
	<DataMember()> _
	Public Property StopDate() As Global.System.Nullable(Of Global.System.DateTime)
		Get
			Return Me._StopDate
		End Get
		Set
			Me.ReportPropertyChanging("StopDate")
			Me._StopDate = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("StopDate")
		End Set
	End Property
	Private _StopDate As Global.System.Nullable(Of Global.System.DateTime)

	''' <summary>
	''' Stored independently of StartDate and StopDate, so a caller that changes the dates must
	''' update this flag itself if it should follow them.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property LessThan30Days() As Global.System.Boolean
		Get
			Return Me._LessThan30Days
		End Get
		Set
			Me.ReportPropertyChanging("LessThan30Days")
			Me._LessThan30Days = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("LessThan30Days")
		End Set
	End Property
	Private _LessThan30Days As Global.System.Boolean

	#End Region

	#Region "Navigation Properties"

	''' <summary>
	''' The association role here is FamilyNOA, not the tlnkFamilyNOA role used by the ST111 entity,
	''' so these strings cannot be copied between the two classes. A string that does not match the
	''' model will not resolve at run time.
	''' </summary>
	<XmlIgnoreAttribute()> _
	<SoapIgnoreAttribute()> _
	<DataMember()> _
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST112_tlnkFamilyNOA", "FamilyNOA")> _
	Public Property FamilyNOA() As FamilyNOA
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST112_tlnkFamilyNOA", "FamilyNOA").Value
		End Get
		Set
			CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST112_tlnkFamilyNOA", "FamilyNOA").Value = value
		End Set
	End Property

	<BrowsableAttribute(false)> _
	<DataMember()> _
	Public Property FamilyNOAReference() As EntityReference(Of FamilyNOA)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST112_tlnkFamilyNOA", "FamilyNOA")
		End Get
		Set
			' Nothing is ignored, and a non-null reference is bound to this entity through
			' InitializeRelatedReference, as happens during data contract deserialization.
			If (Not value Is Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST112_tlnkFamilyNOA", "FamilyNOA", value)
			End If
		End Set
	End Property

	#End Region

End Class
