' Maps the FamilyNOA_DALLAFEN_ELRATIA_ST111 entity of the CAREData model as an Entity Framework
' ObjectContext entity. It holds a key, a nullable effective date, a set of required Boolean
' flags, and nullable text or number fields that sit beside some of those flags. Each property
' setter calls ReportPropertyChanging, then writes the backing field, then calls
' ReportPropertyChanged, and that is how the change tracker learns about edits. The shared Create
' factory fills only the non-nullable values. The FamilyNOA navigation pair reads and writes the
' single related FamilyNOA through the entity's RelationshipManager.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=true makes the data contract serializer keep object identity, so the link between
''' this entity and its FamilyNOA is written once instead of looping. The EdmEntityType name must
''' match the conceptual model entity, or the context cannot map this class.
''' </summary>
<DataContract(IsReference:=true)> _
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_ELRATIA_ST111")> _
Public Class FamilyNOA_DALLAFEN_ELRATIA_ST111
	Inherits EntityObject
	''' <summary>
	''' Create a new FamilyNOA_DALLAFEN_ELRATIA_ST111 object.
	''' </summary>
	''' <param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
	''' <param name="children">Initial value of the Children property.</param>
	''' <param name="welfareToWorkNotApproved">Initial value of the WelfareToWorkNotApproved property.</param>
	''' <param name="noCooperationCalWORKs">Initial value of the NoCooperationCalWORKs property.</param>
	''' <param name="overAgeLimit">Initial value of the OverAgeLimit property.</param>
	''' <param name="noSpecialNeeds">Initial value of the NoSpecialNeeds property.</param>
	''' <param name="providerIneligible">Initial value of the ProviderIneligible property.</param>
	''' <param name="trustlineDenied">Initial value of the TrustlineDenied property.</param>
	''' <param name="providerUncertified">Initial value of the ProviderUncertified property.</param>
	''' <param name="unableToLocateChildCare">Initial value of the UnableToLocateChildCare property.</param>
	''' <param name="other">Initial value of the Other property.</param>
	Public Shared Function CreateFamilyNOA_DALLAFEN_ELRATIA_ST111(ByVal familyNOAID As Global.System.Int32, ByVal children As Global.System.Boolean, ByVal welfareToWorkNotApproved As Global.System.Boolean, ByVal noCooperationCalWORKs As Global.System.Boolean, ByVal overAgeLimit As Global.System.Boolean, ByVal noSpecialNeeds As Global.System.Boolean, ByVal providerIneligible As Global.System.Boolean, ByVal trustlineDenied As Global.System.Boolean, ByVal providerUncertified As Global.System.Boolean, ByVal unableToLocateChildCare As Global.System.Boolean, ByVal other As Global.System.Boolean) As FamilyNOA_DALLAFEN_ELRATIA_ST111
		' Values go through the public setters rather than the fields, so each assignment raises
		' the change notifications, but the new entity is not attached yet and nothing is tracked
		' at this point. EffectiveDate, the child name fields, OverAgeLimitChildAge,
		' TrustlineDeniedProviderName and OtherDescription are not parameters and stay Nothing
		' until set.
		Dim newEntity As New FamilyNOA_DALLAFEN_ELRATIA_ST111
		newEntity.FamilyNOAID = familyNOAID
		newEntity.Children = children
		newEntity.WelfareToWorkNotApproved = welfareToWorkNotApproved
		newEntity.NoCooperationCalWORKs = noCooperationCalWORKs
		newEntity.OverAgeLimit = overAgeLimit
		newEntity.NoSpecialNeeds = noSpecialNeeds
		newEntity.ProviderIneligible = providerIneligible
		newEntity.TrustlineDenied = trustlineDenied
		newEntity.ProviderUncertified = providerUncertified
		newEntity.UnableToLocateChildCare = unableToLocateChildCare
		newEntity.Other = other
		Return newEntity
	End Function

	#Region "Primitive Properties"

	''' <summary>
	''' FamilyNOAID is the entity key and cannot be null, and its setter is the only one in this
	''' class that compares before reporting.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
	<DataMember()> _
	Public Property FamilyNOAID() As Global.System.Int32
		Get
			Return Me._FamilyNOAID
		End Get
		Set
			' Assigning the current key again is skipped, so no change events fire. For example,
			' with the key at 5, setting 5 does nothing, while setting 7 reports Changing, stores
			' 7, then reports Changed.
			If Me._FamilyNOAID <> value Then
				Me.ReportPropertyChanging("FamilyNOAID")
				Me._FamilyNOAID = StructuralObject.SetValidValue(value)
				Me.ReportPropertyChanged("FamilyNOAID")
			End If
		End Set
	End Property
	Private _FamilyNOAID As Global.System.Int32

	''' <summary>
	''' Nullable date, so Nothing is accepted by the Nullable overload of SetValidValue and stored
	''' as is.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
	<DataMember()> _
	Public Property EffectiveDate() As Global.System.Nullable(Of Global.System.DateTime)
		Get
			Return Me._EffectiveDate
		End Get
		Set
			' Unlike the key setter, every non-key setter here reports on each assignment, even
			' when the value is unchanged. ReportPropertyChanging must come before the field write
			' and ReportPropertyChanged after it, so the tracker can capture the old value before
			' it is overwritten.
			Me.ReportPropertyChanging("EffectiveDate")
			Me._EffectiveDate = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("EffectiveDate")
		End Set
	End Property
	Private _EffectiveDate As Global.System.Nullable(Of Global.System.DateTime)

	''' <summary>
	''' Each Boolean flag like this one maps to a non-nullable column, so a new row must carry an
	''' explicit True or False, which is why the factory takes every one of these flags as a
	''' parameter.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property Children() As Global.System.Boolean
		Get
			Return Me._Children
		End Get
		Set
			Me.ReportPropertyChanging("Children")
			Me._Children = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("Children")
		End Set
	End Property
	Private _Children As Global.System.Boolean

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property WelfareToWorkNotApproved() As Global.System.Boolean
		Get
			Return Me._WelfareToWorkNotApproved
		End Get
		Set
			Me.ReportPropertyChanging("WelfareToWorkNotApproved")
			Me._WelfareToWorkNotApproved = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("WelfareToWorkNotApproved")
		End Set
	End Property
	Private _WelfareToWorkNotApproved As Global.System.Boolean

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property NoCooperationCalWORKs() As Global.System.Boolean
		Get
			Return Me._NoCooperationCalWORKs
		End Get
		Set
			Me.ReportPropertyChanging("NoCooperationCalWORKs")
			Me._NoCooperationCalWORKs = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("NoCooperationCalWORKs")
		End Set
	End Property
	Private _NoCooperationCalWORKs As Global.System.Boolean

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property OverAgeLimit() As Global.System.Boolean
		Get
			Return Me._OverAgeLimit
		End Get
		Set
			Me.ReportPropertyChanging("OverAgeLimit")
			Me._OverAgeLimit = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("OverAgeLimit")
		End Set
	End Property
	Private _OverAgeLimit As Global.System.Boolean

	''' <summary>
	''' Nullable text placed beside OverAgeLimit, but the code does not tie the two together, so
	''' either may be set without the other.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
	<DataMember()> _
	Public Property OverAgeLimitChildName() As Global.System.String
		Get
			Return Me._OverAgeLimitChildName
		End Get
		Set
			Me.ReportPropertyChanging("OverAgeLimitChildName")
			' The second argument True tells SetValidValue that Nothing is allowed, whereas with
			' False it would throw a ConstraintException on Nothing.
			Me._OverAgeLimitChildName = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("OverAgeLimitChildName")
		End Set
	End Property
	Private _OverAgeLimitChildName As Global.System.String

	''' <summary>
	''' Nullable Decimal, so a fractional value such as 12.5 is stored exactly as given and Nothing
	''' is stored as is.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
	<DataMember()> _
	Public Property OverAgeLimitChildAge() As Global.System.Nullable(Of Global.System.Decimal)
		Get
			Return Me._OverAgeLimitChildAge
		End Get
		Set
			Me.ReportPropertyChanging("OverAgeLimitChildAge")
			Me._OverAgeLimitChildAge = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("OverAgeLimitChildAge")
		End Set
	End Property
	Private _OverAgeLimitChildAge As Global.System.Nullable(Of Global.System.Decimal)

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property NoSpecialNeeds() As Global.System.Boolean
		Get
			Return Me._NoSpecialNeeds
		End Get
		Set
			Me.ReportPropertyChanging("NoSpecialNeeds")
			Me._NoSpecialNeeds = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("NoSpecialNeeds")
		End Set
	End Property
	Private _NoSpecialNeeds As Global.System.Boolean

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
	<DataMember()> _
	Public Property NoSpecialNeedsChildName() As Global.System.String
		Get
			Return Me._NoSpecialNeedsChildName
		End Get
		Set
			Me.ReportPropertyChanging("NoSpecialNeedsChildName")
			Me._NoSpecialNeedsChildName = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("NoSpecialNeedsChildName")
		End Set
	End Property
	Private _NoSpecialNeedsChildName As Global.System.String

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property ProviderIneligible() As Global.System.Boolean
		Get
			Return Me._ProviderIneligible
		End Get
		Set
			Me.ReportPropertyChanging("ProviderIneligible")
			Me._ProviderIneligible = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("ProviderIneligible")
		End Set
	End Property
	Private _ProviderIneligible As Global.System.Boolean

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property TrustlineDenied() As Global.System.Boolean
		Get
			Return Me._TrustlineDenied
		End Get
		Set
			Me.ReportPropertyChanging("TrustlineDenied")
			Me._TrustlineDenied = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("TrustlineDenied")
		End Set
	End Property
	Private _TrustlineDenied As Global.System.Boolean

	''' <summary>
	''' Holds a provider name rather than a child name, and like the other text fields it accepts
	''' Nothing and does not depend on TrustlineDenied.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
	<DataMember()> _
	Public Property TrustlineDeniedProviderName() As Global.System.String
		Get
			Return Me._TrustlineDeniedProviderName
		End Get
		Set
			Me.ReportPropertyChanging("TrustlineDeniedProviderName")
			Me._TrustlineDeniedProviderName = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("TrustlineDeniedProviderName")
		End Set
	End Property
	Private _TrustlineDeniedProviderName As Global.System.String

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property ProviderUncertified() As Global.System.Boolean
		Get
			Return Me._ProviderUncertified
		End Get
		Set
			Me.ReportPropertyChanging("ProviderUncertified")
			Me._ProviderUncertified = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("ProviderUncertified")
		End Set
	End Property
	Private _ProviderUncertified As Global.System.Boolean

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property UnableToLocateChildCare() As Global.System.Boolean
		Get
			Return Me._UnableToLocateChildCare
		End Get
		Set
			Me.ReportPropertyChanging("UnableToLocateChildCare")
			Me._UnableToLocateChildCare = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("UnableToLocateChildCare")
		End Set
	End Property
	Private _UnableToLocateChildCare As Global.System.Boolean

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
	<DataMember()> _
	Public Property UnableToLocateChildCareChildName() As Global.System.String
		Get
			Return Me._UnableToLocateChildCareChildName
		End Get
		Set
			Me.ReportPropertyChanging("UnableToLocateChildCareChildName")
			Me._UnableToLocateChildCareChildName = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("UnableToLocateChildCareChildName")
		End Set
	End Property
	Private _UnableToLocateChildCareChildName As Global.System.String

	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
	<DataMember()> _
	Public Property Other() As Global.System.Boolean
		Get
			Return Me._Other
		End Get
		Set
			Me.ReportPropertyChanging("Other")
			Me._Other = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("Other")
		End Set
	End Property
	Private _Other As Global.System.Boolean

	''' <summary>
	''' Free text beside the Other flag, nullable like the other descriptive strings and not checked
	''' against the flag.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
	<DataMember()> _
	Public Property OtherDescription() As Global.System.String
		Get
			Return Me._OtherDescription
		End Get
		Set
			Me.ReportPropertyChanging("OtherDescription")
			Me._OtherDescription = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("OtherDescription")
		End Set
	End Property
	Private _OtherDescription As Global.System.String

	#End Region

	#Region "Navigation Properties"

	''' <summary>
	''' Excluded from XML and SOAP serialization but kept as a DataMember, so only the data contract
	''' serializer carries the related FamilyNOA. The relationship name and the role name
	''' tlnkFamilyNOA must match the model's association ends exactly.
	''' </summary>
	<XmlIgnoreAttribute()> _
	<SoapIgnoreAttribute()> _
	<DataMember()> _
	<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST111_tlnkFamilyNOA", "tlnkFamilyNOA")> _
	Public Property FamilyNOA() As FamilyNOA
		Get
			' Returns the Value of the EntityReference held by the RelationshipManager, which is
			' Nothing when no related FamilyNOA is attached to that reference.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST111_tlnkFamilyNOA", "tlnkFamilyNOA").Value
		End Get
		Set
			' Writing Value goes through the same reference object that FamilyNOAReference
			' returns, so the two properties show the same relationship.
			CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST111_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
		End Set
	End Property

	''' <summary>
	''' Hidden from property grids by Browsable(false), this exposes the EntityReference itself so
	''' callers can use members such as Load or IsLoaded.
	''' </summary>
	<BrowsableAttribute(false)> _
	<DataMember()> _
	Public Property FamilyNOAReference() As EntityReference(Of FamilyNOA)
		Get
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST111_tlnkFamilyNOA", "tlnkFamilyNOA")
		End Get
		Set
			' Assigning Nothing is ignored and the existing reference is kept. A non-null value is
			' wired into this entity's RelationshipManager by InitializeRelatedReference, which
			' lets a deserialized reference be attached to the entity.
			If (Not value Is Nothing) Then
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST111_tlnkFamilyNOA", "tlnkFamilyNOA", value)
			End If
		End Set
	End Property

	#End Region

End Class
