' Defines the lookup entity for a child status: a required name, an optional code and two flags,
' keyed by ID. Its ChildStatusEntries collection is the opposite end of the association that
' ChildStatusEntry.ChildStatus navigates. Both sides use "FK_tlnkChildStatus_tlkpChildStatus"
' under different role names.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildStatus"),
 DataContract(IsReference:=True)>
Public Class ChildStatus
	Inherits EntityObject
    ''' <summary>
    ''' Sets every non-nullable column and leaves Code as Nothing. Passing Nothing for name fails in
    ''' the Name setter, so the factory cannot build a status without a name.
    ''' </summary>
    Public Shared Function CreateChildStatus(ByVal id As Int32, ByVal name As String, ByVal redFlag As Boolean, ByVal inactive As Boolean) As ChildStatus
		Dim status As New ChildStatus()
		status.ID = id
		status.Name = name
		status.RedFlag = redFlag
		status.Inactive = inactive
		Return status
	End Function
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),
	 DataMemberAttribute()>
	Public Property ID() As Int32
		Get
			Return Me._ID
		End Get
		Set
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
	Public Property Name() As String
		Get
			Return Me._Name
		End Get
		Set
			Me.ReportPropertyChanging("Name")
			' The False argument marks the string as non-nullable, so SetValidValue throws a
			' ConstraintException for Nothing before _Name changes. By then the changing
			' notification has already been raised.
			Me._Name = StructuralObject.SetValidValue(value, false)
			Me.ReportPropertyChanged("Name")
		End Set
	End Property
    Private _Name As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
	 DataMemberAttribute()>
	Public Property Code() As String
		Get
			Return Me._Code
		End Get
		Set
			Me.ReportPropertyChanging("Code")
			' True allows Nothing here, matching the nullable Code column.
			Me._Code = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("Code")
		End Set
	End Property
    Private _Code As String
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
	 DataMemberAttribute()>
	Public Property RedFlag() As Boolean
		Get
			Return Me._RedFlag
		End Get
		Set
			Me.ReportPropertyChanging("RedFlag")
			Me._RedFlag = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("RedFlag")
		End Set
	End Property
    Private _RedFlag As Boolean
	
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
	 DataMemberAttribute()>
	Public Property Inactive() As Boolean
		Get
			Return Me._Inactive
		End Get
		Set
			Me.ReportPropertyChanging("Inactive")
			Me._Inactive = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("Inactive")
		End Set
	End Property
    Private _Inactive As Boolean
	
	<XmlIgnore(),
	 SoapIgnore(),
	 DataMemberAttribute(),
	 EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildStatus_tlkpChildStatus", "tlnkChildStatus")>
	Public Property ChildStatusEntries() As EntityCollection(Of ChildStatusEntry)
		Get
			' Returns the collection the relationship manager holds for this role. Adding or
			' removing ChildStatusEntry objects through it changes which status those entries
			' point at.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildStatusEntry)("CAREData.FK_tlnkChildStatus_tlkpChildStatus", "tlnkChildStatus")
		End Get
		Set
			' Nothing is ignored. A non-Nothing collection is bound to this entity, as when a
			' serialized graph is reattached.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildStatusEntry)("CAREData.FK_tlnkChildStatus_tlkpChildStatus", "tlnkChildStatus", value)
			End If
		End Set
	End Property
End Class
