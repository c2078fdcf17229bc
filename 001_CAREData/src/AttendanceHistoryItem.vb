' Defines an Entity Framework entity for one child's attendance with a provider on one date. It
' holds meal flags, optional hours, an optional classroom and an optional care-time link. Scalar
' properties keep their values in private backing fields. Each write is wrapped in
' ReportPropertyChanging and ReportPropertyChanged so the ObjectContext change tracker sees it.
' Navigation properties keep no state of their own: each resolves through the RelationshipManager
' using an association name and role that must match the CAREData model. The factory fills the
' non-nullable scalars, and the helpers at the end read display text from the related Child and
' CareTime when present.
Option Strict On
Option Explicit On
Option Infer On

Imports System

''' <summary>
''' IsReference:=true makes the data contract serializer write each entity once and refer back to it
''' afterwards, so graphs where related entities point back at this record serialize without
''' looping. The EdmEntityType attribute binds the class to the AttendanceHistoryItem type in the
''' CAREData namespace, and both names must match the model metadata.
''' </summary>
<Serializable()> _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceHistoryItem")> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
Public Class AttendanceHistoryItem
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    '''<summary>
    ''' There are no comments for CreateAttendanceHistoryItem in the schema.
    '''</summary>
    Public Shared Function CreateAttendanceHistoryItem(id As Integer, childID As Integer, providerID As Integer, attendanceDate As Date, breakfast As Boolean, lunch As Boolean, snack As Boolean, dinner As Boolean) As AttendanceHistoryItem
        ' Builds a detached entity with every non-nullable scalar set. ClassroomID, TotalHours and
        ' CareTimeID stay Nothing and the navigation properties stay empty, so callers assign
        ' those afterwards. Each assignment below runs through its property setter, so the change
        ' notifications fire on an object that no context is tracking yet.
        Dim item As AttendanceHistoryItem = New AttendanceHistoryItem()
        ' The key setter only reports a change when the value differs. Passing 0 on a fresh
        ' object, whose field is already 0, raises no notifications at all.
        item.ID = id
        item.ChildID = childID
        item.ProviderID = providerID
        item.AttendanceDate = attendanceDate
        item.Breakfast = breakfast
        item.Lunch = lunch
        item.Snack = snack
        item.Dinner = dinner
        Return item
    End Function

    '''<summary>
    ''' There are no comments for Property ID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Assigning the current key value is a no-op with no change events. Only a different
            ' value is reported to the tracker as a change to the key property.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                ' For a non-nullable Integer, SetValidValue returns the value as given. It keeps
                ' every setter on the same validate-then-store path.
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' There are no comments for Property ChildID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChildID As Integer
        Get
            Return Me._ChildID
        End Get
        Set(value As Integer)
            ' Unlike ID, this setter and the other non-key setters raise the changing/changed pair
            ' even when the new value equals the stored one.
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer

    '''<summary>
    ''' There are no comments for Property ProviderID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ProviderID As Integer
        Get
            Return Me._ProviderID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    '''<summary>
    ''' There are no comments for Property ClassroomID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ClassroomID As Global.System.Nullable(Of Integer)
        Get
            ' Nothing is a valid state here, matching IsNullable:=true on the attribute. Readers
            ' need HasValue before using Value.
            Return Me._ClassroomID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ' SetValidValue passes a Nothing nullable through unchanged, so clearing the classroom
            ' is accepted.
            Me.ReportPropertyChanging("ClassroomID")
            Me._ClassroomID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClassroomID")
        End Set
    End Property
    Private _ClassroomID As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property AttendanceDate in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property AttendanceDate As Date
        Get
            ' Date is a value type. An instance built without the factory and never assigned holds
            ' Date.MinValue here rather than Nothing.
            Return Me._AttendanceDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("AttendanceDate")
            Me._AttendanceDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AttendanceDate")
        End Set
    End Property
    Private _AttendanceDate As Date

    '''<summary>
    ''' There are no comments for Property TotalHours in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TotalHours As Global.System.Nullable(Of Decimal)
        Get
            ' Nothing and 0 are stored as different values. Code summing hours has to decide how
            ' to treat a record whose TotalHours has no value.
            Return Me._TotalHours
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("TotalHours")
            Me._TotalHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalHours")
        End Set
    End Property
    Private _TotalHours As Global.System.Nullable(Of Decimal)

    '''<summary>
    ''' There are no comments for Property CareTimeID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CareTimeID As Global.System.Nullable(Of Integer)
        Get
            ' Optional link number. CareTimeName below reads the CareTime navigation property, not
            ' this value.
            Return Me._CareTimeID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("CareTimeID")
            Me._CareTimeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' There are no comments for Property Breakfast in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Breakfast As Boolean
        Get
            Return Me._Breakfast
        End Get
        Set(value As Boolean)
            ' The four meal flags are non-nullable Booleans that start as False until the factory
            ' or a caller sets them.
            Me.ReportPropertyChanging("Breakfast")
            Me._Breakfast = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Breakfast")
        End Set
    End Property
    Private _Breakfast As Boolean

    '''<summary>
    ''' There are no comments for Property Lunch in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Lunch As Boolean
        Get
            Return Me._Lunch
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Lunch")
            Me._Lunch = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Lunch")
        End Set
    End Property
    Private _Lunch As Boolean

    '''<summary>
    ''' There are no comments for Property Snack in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Snack As Boolean
        Get
            Return Me._Snack
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Snack")
            Me._Snack = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Snack")
        End Set
    End Property
    Private _Snack As Boolean

    '''<summary>
    ''' There are no comments for Property Dinner in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Dinner As Boolean
        Get
            Return Me._Dinner
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Dinner")
            Me._Dinner = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Dinner")
        End Set
    End Property
    Private _Dinner As Boolean

    '''<summary>
    ''' There are no comments for Child in the schema.
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistory_tblChild", "Child")>  _
    Public Property Child() As Child
        Get
            ' Resolves through the RelationshipManager. The association is written here as
            ' namespace-qualified, while the attribute above gives namespace and name separately.
            ' Both forms, and the role name, must name the same association or the reference
            ' cannot be resolved. Value is Nothing when no related Child is attached. Whether
            ' reading it loads one depends on the owning context's loading settings.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAttendanceHistory_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning Value changes the relationship in the context graph. Assigning Nothing
            ' removes the link to the current Child.
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAttendanceHistory_tblChild", "Child").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for Child in the schema.
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ChildReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Child)
        Get
            ' Returns the EntityReference object itself. It can carry an EntityKey even when the
            ' Child entity is not in memory, which the name helpers below rely on.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblAttendanceHistory_tblChild", "Child")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Child))
            ' A Nothing value is ignored and the existing reference is kept. Otherwise
            ' InitializeRelatedReference wires in a reference supplied from outside, such as one
            ' rebuilt by the data contract serializer, since this property is a DataMember.
            If (value IsNot Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblAttendanceHistory_tblChild", "Child", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for Provider in the schema.
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistory_tblProvider", "Provider")>  _
    Public Property Provider() As Provider
        Get
            ' Same pattern as Child, bound to the provider association. The association string and
            ' role must stay identical here, in the setter and in ProviderReference.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAttendanceHistory_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAttendanceHistory_tblProvider", "Provider").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for Provider in the schema.
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ProviderReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider)
        Get
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblAttendanceHistory_tblProvider", "Provider")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Provider))
            If (value IsNot Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblAttendanceHistory_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for CareTime in the schema.
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistory_tlkpCareTime", "CareTime")>  _
    Public Property CareTime() As CareTime
        Get
            ' CareTimeID may be Nothing, so this Value can be Nothing; CareTimeName below handles
            ' that case.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblAttendanceHistory_tlkpCareTime", "CareTime").Value
        End Get
        Set(value As CareTime)
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblAttendanceHistory_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for CareTime in the schema.
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CareTimeReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of CareTime)
        Get
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblAttendanceHistory_tlkpCareTime", "CareTime")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of CareTime))
            If (value IsNot Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblAttendanceHistory_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for AttendanceHistoryDetailItem in the schema.
    '''</summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(),  _
     System.Xml.Serialization.SoapIgnoreAttribute(),  _
     System.Runtime.Serialization.DataMemberAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistoryDetail_tblAttendanceHistory", "tblAttendanceHistoryDetail")>  _
    Public Property AttendanceHistoryDetailItems() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of AttendanceHistoryDetailItem)
        Get
            ' Returns the live EntityCollection of detail rows. Adding to or removing from it
            ' changes the relationship, so callers edit the collection rather than replace the
            ' property.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceHistoryDetailItem)("CAREData.FK_tblAttendanceHistoryDetail_tblAttendanceHistory", "tblAttendanceHistoryDetail")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of AttendanceHistoryDetailItem))
            ' Only a non-Nothing collection is wired in. The role name here is the detail entity's
            ' model role, not the class name, and must be kept exactly as written.
            If (value IsNot Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceHistoryDetailItem)("CAREData.FK_tblAttendanceHistoryDetail_tblAttendanceHistory", "tblAttendanceHistoryDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Display helper with no Edm or DataMember attribute, so it is not mapped to a column and not
    ''' carried by the data contract.
    ''' </summary>
    Public ReadOnly Property CareTimeName() As String
        Get
            ' Two guards: if the reference has no EntityKey, no care time is linked at all. If a
            ' key exists but CareTime is Nothing, the related entity is not available. Example: a
            ' record with a care-time key whose CareTime was never loaded takes the second branch
            ' and returns "". The result can still be Nothing when CareTime.Name itself is
            ' Nothing.
            If CareTimeReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.CareTime Is Nothing Then
                    Return ""
                Else
                    Return Me.CareTime.Name
                End If
            End If
        End Get
    End Property

    Public Property ChildFirstName() As String
        Get
            ' Same two-step guard as CareTimeName: no key on ChildReference, or a key with no
            ' loaded Child, gives "". Otherwise the getter returns the related Child's FirstName.
            If ChildReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.Child Is Nothing Then
                    Return ""
                Else
                    Return Me.Child.FirstName
                End If
            End If
        End Get
        Set(value As String)
            Me._ChildFirstName = value
        End Set
    End Property
    Public _ChildFirstName As String


    Public Property ChildLastName() As String
        Get
            ' Same guard as ChildFirstName, returning the related Child's LastName or "" when no
            ' Child is linked or available.
            If ChildReference.EntityKey Is Nothing Then
                Return ""
            Else
                If Me.Child Is Nothing Then
                    Return ""
                Else
                    Return Me.Child.LastName
                End If
            End If
        End Get
        Set(value As String)
            Me._ChildLastName = value
        End Set
    End Property
    Public _ChildLastName As String

    ''' <summary>
    ''' Plain in-memory Integer with no change notification and no Edm or DataMember attribute. The
    ''' tracker never sees edits to it and the data contract serializer does not carry it. Its
    ''' backing field is still an ordinary field of a Serializable class.
    ''' </summary>
    Public Property IsLockedBy8501 As Integer
        Get
            Return Me._IsLockedBy8501
        End Get
        Set(value As Integer)
            Me._IsLockedBy8501 = value
        End Set
    End Property
    Private _IsLockedBy8501 As Integer


End Class
