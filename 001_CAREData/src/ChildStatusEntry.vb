' Defines the entity that records one status period for one child: which status, optional start
' and stop dates, a memo, and who entered and last updated the row and when. It joins Child and
' ChildStatus, holding ChildID and StatusID as plain scalar columns beside the Child and
' ChildStatus navigation properties. Every scalar setter follows the same sequence: notify,
' validate, store, notify. The navigation properties delegate to the RelationshipManager under the
' model's association and role names.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference lets the serializer emit an entry reached through both its child and its status as
''' one object referenced twice.
''' </summary>
<Serializable(),
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildStatusEntry"),
 DataContract(IsReference:=True)>
Public Class ChildStatusEntry
	Inherits EntityObject
    ''' <summary>
    ''' Only ID, ChildID and StatusID are required, so the factory takes just those. The dates, memo
    ''' and audit fields start as Nothing. For example, CreateChildStatusEntry(12, 40, 3) yields an
    ''' entry with ChildID 40, StatusID 3 and StatusStartDate Nothing.
    ''' </summary>
    Public Shared Function CreateChildStatusEntry(ByVal id As Int32, ByVal childID As Int32, ByVal statusID As Int32) As ChildStatusEntry
		Dim statusEntry As New ChildStatusEntry()
		statusEntry.ID = id
		statusEntry.ChildID = childID
		statusEntry.StatusID = statusID
		Return statusEntry
	End Function
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),
	 DataMemberAttribute()>
	Public Property ID() As Int32
		Get
			Return Me._ID
		End Get
		Set
			' The equality check applies to the key alone. Every other setter in this class
			' reports a change even when the new value equals the old one.
			If (Me._ID <> value) Then
				Me.ReportPropertyChanging("ID")
				Me._ID = StructuralObject.SetValidValue(value)
				Me.ReportPropertyChanged("ID")
			End If
		End Set
	End Property
    Private _ID As Int32
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property StatusStartDate() As Nullable(Of System.DateTime)
		Get
			Return Me._StatusStartDate
		End Get
		Set
			' Start and stop are stored independently and either may be Nothing. This class does
			' not compare them.
			Me.ReportPropertyChanging("StatusStartDate")
			Me._StatusStartDate = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("StatusStartDate")
		End Set
	End Property
    Private _StatusStartDate As Nullable(Of System.DateTime)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property StatusStopDate() As Nullable(Of System.DateTime)
		Get
			Return Me._StatusStopDate
		End Get
		Set
			Me.ReportPropertyChanging("StatusStopDate")
			Me._StatusStopDate = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("StatusStopDate")
		End Set
	End Property
    Private _StatusStopDate As Nullable(Of System.DateTime)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property StatusMemo() As String
		Get
			Return Me._StatusMemo
		End Get
		Set
			Me.ReportPropertyChanging("StatusMemo")
			' True lets the memo be Nothing, matching its nullable column.
			Me._StatusMemo = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("StatusMemo")
		End Set
	End Property
    Private _StatusMemo As String
	
	''' <summary>
	''' The four audit columns (UpdateUserID, UpdateDate, EntryUserID, EntryDate) are plain nullable
	''' values. Nothing in this class fills them, the factory included.
	''' </summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property UpdateUserID() As Nullable(Of Int32)
		Get
			Return Me._UpdateUserID
		End Get
		Set
			Me.ReportPropertyChanging("UpdateUserID")
			Me._UpdateUserID = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("UpdateUserID")
		End Set
	End Property
    Private _UpdateUserID As Nullable(Of Int32)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property UpdateDate() As Nullable(Of System.DateTime)
		Get
			Return Me._UpdateDate
		End Get
		Set
			Me.ReportPropertyChanging("UpdateDate")
			Me._UpdateDate = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("UpdateDate")
		End Set
	End Property
    Private _UpdateDate As Nullable(Of System.DateTime)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property EntryUserID() As Nullable(Of Int32)
		Get
			Return Me._EntryUserID
		End Get
		Set
			Me.ReportPropertyChanging("EntryUserID")
			Me._EntryUserID = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("EntryUserID")
		End Set
	End Property
    Private _EntryUserID As Nullable(Of Int32)
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property EntryDate() As Nullable(Of System.DateTime)
		Get
			Return Me._EntryDate
		End Get
		Set
			Me.ReportPropertyChanging("EntryDate")
			Me._EntryDate = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("EntryDate")
		End Set
	End Property
    Private _EntryDate As Nullable(Of System.DateTime)
	
	''' <summary>
	''' ChildID carries the child link as a raw number, alongside the Child navigation property
	''' below. This setter does not touch that navigation property.
	''' </summary>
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
	Public Property StatusID() As Int32
		Get
			Return Me._StatusID
		End Get
		Set
			Me.ReportPropertyChanging("StatusID")
			Me._StatusID = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("StatusID")
		End Set
	End Property
    Private _StatusID As Int32
	
	<XmlIgnore(),
	 SoapIgnore(),
	 DataMemberAttribute(),
	 EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildStatus_tblChild", "Child")>
	Public Property Child() As Child
		Get
			' Returns the loaded Child for this link, or Nothing when none is attached or loaded.
			' The setter assigns through the same EntityReference.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildStatus_tblChild", "Child").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildStatus_tblChild", "Child").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),
	 DataMemberAttribute()>
	Public Property ChildReference() As EntityReference(Of Child)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildStatus_tblChild", "Child")
		End Get
		Set
			' Passing Nothing leaves the existing reference untouched.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tlnkChildStatus_tblChild", "Child", value)
			End If
		End Set
	End Property

	''' <summary>
	''' The role "tlkpChildStatus" names the ChildStatus end. ChildStatus.ChildStatusEntries uses
	''' the opposite role, "tlnkChildStatus", of this same association, so renaming one side means
	''' renaming both.
	''' </summary>
	<XmlIgnore(),
	 SoapIgnore(),
	 DataMemberAttribute(),
	 EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildStatus_tlkpChildStatus", "tlkpChildStatus")>
	Public Property ChildStatus() As ChildStatus
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildStatus)("CAREData.FK_tlnkChildStatus_tlkpChildStatus", "tlkpChildStatus").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildStatus)("CAREData.FK_tlnkChildStatus_tlkpChildStatus", "tlkpChildStatus").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),
	 DataMemberAttribute()>
	Public Property ChildStatusReference() As EntityReference(Of ChildStatus)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildStatus)("CAREData.FK_tlnkChildStatus_tlkpChildStatus", "tlkpChildStatus")
		End Get
		Set
			' As with ChildReference, Nothing is ignored and any other EntityReference is bound to
			' this entity's relationship manager.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ChildStatus)("CAREData.FK_tlnkChildStatus_tlkpChildStatus", "tlkpChildStatus", value)
			End If
		End Set
	End Property
End Class
