' Defines the entity that records a child moving from one family to another on a given date,
' optionally stamped with a user ID. The required scalars are the key, the child, both family IDs
' and the transfer date. The Child, FromFamily and ToFamily navigation properties read and write
' the related entities through the RelationshipManager. FromFamily and ToFamily both point at
' Family and share the role name "Family", so only the association name tells the two ends apart.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildTransfer"),
 DataContract(IsReference:=True)>
Public Class ChildTransfer
	Inherits EntityObject
	''' <summary>
	''' Sets the five non-nullable columns and leaves UserID as Nothing. The factory does not
	''' compare familyIDFrom with familyIDTo, so a transfer within the same family is accepted as
	''' given.
	''' </summary>
	Public Shared Function CreateChildTransfer(id As Int32, childID As Int32, familyIDFrom As Int32, familyIDTo As Int32, transferDate As Date) As ChildTransfer
        Dim transfer As New ChildTransfer
        transfer.ID = id
        transfer.ChildID = childID
        transfer.FamilyIDFrom = familyIDFrom
        transfer.FamilyIDTo = familyIDTo
        transfer.TransferDate = transferDate
        Return transfer
    End Function
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),
	 DataMemberAttribute()>
	Public Property ID() As Int32
		Get
			Return Me._ID
		End Get
		Set
			' As in the other entities, an unchanged ID raises no notifications. A new transfer
			' built with id 0 therefore reports nothing for ID but still reports ChildID, both
			' family IDs and TransferDate.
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
	Public Property FamilyIDFrom() As Int32
		Get
			Return Me._FamilyIDFrom
		End Get
		Set
			Me.ReportPropertyChanging("FamilyIDFrom")
			Me._FamilyIDFrom = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("FamilyIDFrom")
		End Set
	End Property
    Private _FamilyIDFrom As Int32
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
	 DataMemberAttribute()>
	Public Property FamilyIDTo() As Int32
		Get
			Return Me._FamilyIDTo
		End Get
		Set
			Me.ReportPropertyChanging("FamilyIDTo")
			Me._FamilyIDTo = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("FamilyIDTo")
		End Set
	End Property
    Private _FamilyIDTo As Int32
	
	''' <summary>
	''' TransferDate is a non-nullable DateTime. A ChildTransfer created with New instead of the
	''' factory keeps DateTime.MinValue here until it is assigned.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
	 DataMemberAttribute()>
	Public Property TransferDate() As System.DateTime
		Get
			Return Me._TransferDate
		End Get
		Set
			Me.ReportPropertyChanging("TransferDate")
			Me._TransferDate = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("TransferDate")
		End Set
	End Property
    ''' <summary>
    ''' Date is the same type as the System.DateTime the property exposes.
    ''' </summary>
    Private _TransferDate As Date
	
	''' <summary>
	''' UserID is the only nullable column, so Nothing is a valid stored value, and the factory
	''' never sets it.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property UserID() As Nullable(Of Int32)
		Get
			Return Me._UserID
		End Get
		Set
			Me.ReportPropertyChanging("UserID")
			Me._UserID = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("UserID")
		End Set
	End Property
    Private _UserID As Nullable(Of Int32)
	
	<XmlIgnore(),
	 SoapIgnore(),
	 DataMemberAttribute(),
	 EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChildTransfer_tblChild", "Child")>
	Public Property Child() As Child
		Get
			' Value is Nothing until a Child is attached or loaded for this link. Assigning
			' through the setter changes the reference without writing ChildID directly.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblChildTransfer_tblChild", "Child").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblChildTransfer_tblChild", "Child").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),
	 DataMemberAttribute()>
	Public Property ChildReference() As EntityReference(Of Child)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblChildTransfer_tblChild", "Child")
		End Get
		Set
			' Nothing is ignored. Any other reference is bound to this entity, as when a
			' serialized transfer is restored.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblChildTransfer_tblChild", "Child", value)
			End If
		End Set
	End Property
	
	<XmlIgnore(),
	 SoapIgnore(),
	 DataMemberAttribute(),
	 EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChildTransfer_tblFamily", "Family")>
	Public Property FromFamily() As Family
		Get
			' This property uses the association "FK_tblChildTransfer_tblFamily", while ToFamily
			' uses "FK_tblChildTransfer_tblFamily1". Swapping these strings would swap which
			' family each property returns, and the compiler would not catch it.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblChildTransfer_tblFamily", "Family").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblChildTransfer_tblFamily", "Family").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),
	 DataMemberAttribute()>
	Public Property FromFamilyReference() As EntityReference(Of Family)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblChildTransfer_tblFamily", "Family")
		End Get
		Set
			' Same Nothing handling as ChildReference.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblChildTransfer_tblFamily", "Family", value)
			End If
		End Set
	End Property
	
	<XmlIgnore(),
	 SoapIgnore(),
	 DataMemberAttribute(),
	 EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChildTransfer_tblFamily1", "Family")>
	Public Property ToFamily() As Family
		Get
			' Reads the end of the "FK_tblChildTransfer_tblFamily1" association. The getter, the
			' setter and ToFamilyReference must all name this same association, or they would
			' drift onto the FromFamily end.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblChildTransfer_tblFamily1", "Family").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblChildTransfer_tblFamily1", "Family").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),
	 DataMemberAttribute()>
	Public Property ToFamilyReference() As EntityReference(Of Family)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblChildTransfer_tblFamily1", "Family")
		End Get
		Set
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblChildTransfer_tblFamily1", "Family", value)
			End If
		End Set
	End Property
End Class
