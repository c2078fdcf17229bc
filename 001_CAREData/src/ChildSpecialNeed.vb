' Defines the Entity Framework entity that links one child to one special need, with optional
' start and stop dates. Scalar columns live in private fields. Each setter calls
' ReportPropertyChanging, then StructuralObject.SetValidValue, then ReportPropertyChanged, in that
' order, so the change tracker sees the old value before it is replaced. The Child and SpecialNeed
' navigation properties keep no fields of their own. They read and write through the entity's
' RelationshipManager, using association and role strings that must match the CAREData model
' exactly.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference on the data contract lets the serializer write shared or circular graphs, such as a
''' child reached again through its own links, as references instead of repeating them.
''' </summary>
<Serializable(),
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildSpecialNeed"),
 DataContract(IsReference:=True)>
Public Class ChildSpecialNeed
	Inherits EntityObject
    ''' <summary>
    ''' Fills only the three non-nullable columns, so StartDate and StopDate stay Nothing. On a new
    ''' object _ID starts at 0, so CreateChildSpecialNeed(0, 5, 9) raises no ID notification but
    ''' still reports ChildID and SpecialNeedID.
    ''' </summary>
    Public Shared Function CreateChildSpecialNeed(ByVal id As Int32, ByVal childID As Int32, ByVal specialNeedID As Int32) As ChildSpecialNeed
		Dim need As New ChildSpecialNeed()
		need.ID = id
		need.ChildID = childID
		need.SpecialNeedID = specialNeedID
		Return need
	End Function
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),
	 DataMemberAttribute()>
	Public Property ID() As Int32
		Get
			Return Me._ID
		End Get
		Set
			' Only the key setter compares first, so assigning the current ID again raises no
			' change notification. The other setters report a change even when the value is
			' unchanged.
			If (Me._ID <> value) Then
				Me.ReportPropertyChanging("ID")
				Me._ID = StructuralObject.SetValidValue(value)
				Me.ReportPropertyChanged("ID")
			End If
		End Set
	End Property
    Private _ID As Int32
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
	 DataMemberAttribute()>
	Public Property ChildID() As Int32
		Get
			Return Me._ChildID
		End Get
		Set
			Me.ReportPropertyChanging("ChildID")
			Me._ChildID = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("ChildID")
		End Set
	End Property
    Private _ChildID As Int32
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
	 DataMemberAttribute()>
	Public Property SpecialNeedID() As Int32
		Get
			Return Me._SpecialNeedID
		End Get
		Set
			Me.ReportPropertyChanging("SpecialNeedID")
			Me._SpecialNeedID = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("SpecialNeedID")
		End Set
	End Property
    Private _SpecialNeedID As Int32
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property StartDate() As Nullable(Of System.DateTime)
		Get
			Return Me._StartDate
		End Get
		Set
			Me.ReportPropertyChanging("StartDate")
			Me._StartDate = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("StartDate")
		End Set
	End Property
    Private _StartDate As Nullable(Of System.DateTime)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property StopDate() As Nullable(Of System.DateTime)
		Get
			Return Me._StopDate
		End Get
		Set
			Me.ReportPropertyChanging("StopDate")
			Me._StopDate = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("StopDate")
		End Set
	End Property
    Private _StopDate As Nullable(Of System.DateTime)
	
	''' <summary>
	''' Navigation properties are left out of XML and SOAP serialization but kept for data contract
	''' serialization. Value is Nothing while no Child is attached or loaded for this link.
	''' </summary>
	<XmlIgnore(),
	 SoapIgnore(),
	 DataMemberAttribute(),
	 EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSpecialNeed_tblChild", "Child")>
	Public Property Child() As Child
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildSpecialNeed_tblChild", "Child").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildSpecialNeed_tblChild", "Child").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),
	 DataMemberAttribute()>
	Public Property ChildReference() As EntityReference(Of Child)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildSpecialNeed_tblChild", "Child")
		End Get
		Set
			' A Nothing argument is ignored and the current reference stays in place. Otherwise
			' the given EntityReference is bound to this entity's relationship manager, as when a
			' serialized entity is restored.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tlnkChildSpecialNeed_tblChild", "Child", value)
			End If
		End Set
	End Property

	''' <summary>
	''' The role string here is "tlkpSpecialNeed", not the type name. The same association and role
	''' strings appear in all four accessors of this pair and must change together.
	''' </summary>
	<XmlIgnore(),
	 SoapIgnore(),
	 DataMemberAttribute(),
	 EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSpecialNeed_tlkpSpecialNeed", "tlkpSpecialNeed")>
	Public Property SpecialNeed() As SpecialNeed
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SpecialNeed)("CAREData.FK_tlnkChildSpecialNeed_tlkpSpecialNeed", "tlkpSpecialNeed").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SpecialNeed)("CAREData.FK_tlnkChildSpecialNeed_tlkpSpecialNeed", "tlkpSpecialNeed").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),
	 DataMemberAttribute()>
	Public Property SpecialNeedReference() As EntityReference(Of SpecialNeed)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SpecialNeed)("CAREData.FK_tlnkChildSpecialNeed_tlkpSpecialNeed", "tlkpSpecialNeed")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SpecialNeed)("CAREData.FK_tlnkChildSpecialNeed_tlkpSpecialNeed", "tlkpSpecialNeed", value)
			End If
		End Set
	End Property
End Class
