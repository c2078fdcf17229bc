''' <summary>
''' Represents one link between a schedule detail and a day as an Entity Framework EntityObject,
''' holding a key ID, the parent ScheduleDetailID and a Byte DayID. Each scalar setter wraps its
''' field write in ReportPropertyChanging and ReportPropertyChanged so the object context's change
''' tracker records the edit. The parent ScheduleDetail is reached through the relationship manager
''' over the FK_tlnkScheduleDetailDay_tblScheduleDetail relationship, and both navigation properties
''' read the same EntityReference. DataContract with IsReference set keeps shared object identity
''' when the graph is serialized.
''' </summary>
<Global.System.Serializable(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleDetailDay"), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class ScheduleDetailDay
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    '''<summary>
    '''Create a new ScheduleDetailDay object.
    '''</summary>
    Public Shared Function CreateScheduleDetailDay(id As Integer, scheduleDetailID As Integer, dayID As Byte) As ScheduleDetailDay
        ' Values are assigned through the public setters rather than the fields, so change
        ' notifications fire. A new object's _ID starts at 0, so passing id = 0 skips the ID
        ' notification, while the other two setters always report.
        Dim newDetailDay As New ScheduleDetailDay()
        newDetailDay.ID = id
        newDetailDay.ScheduleDetailID = scheduleDetailID
        newDetailDay.DayID = dayID
        Return newDetailDay
    End Function


#Region "Primitive Properties"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' This is an equality guard: setting ID to its current value, for example 5 to 5,
            ' raises no change events. The other scalar setters in this class have no such guard.
            If _ID <> value Then
                Me.ReportPropertyChanging("ID")
                _ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ScheduleDetailID As Integer
        Get
            Return _ScheduleDetailID
        End Get
        Set(ByVal value As Integer)
            ' There is no equality check here, so writing the same value again still raises both
            ' notifications.
            Me.ReportPropertyChanging("ScheduleDetailID")
            _ScheduleDetailID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property
    Private _ScheduleDetailID As Integer

    ''' <summary>
    ''' DayID is stored as a Byte, so the factory and setter accept only 0 to 255, and wider values
    ''' must be converted by the caller.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property DayID As Byte
        Get
            Return _DayID
        End Get
        Set(ByVal value As Byte)
            Me.ReportPropertyChanging("DayID")
            _DayID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DayID")
        End Set
    End Property
    Private _DayID As Byte

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' The relationship and role strings must match the model exactly. The getter yields Nothing
    ''' when no parent is related or the reference has not been loaded.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkScheduleDetailDay_tblScheduleDetail", "ScheduleDetail"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ScheduleDetail As ScheduleDetail
        Get
            Return DirectCast(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tlnkScheduleDetailDay_tblScheduleDetail", "ScheduleDetail").Value
        End Get
        Set(ByVal value As ScheduleDetail)
            ' Assigning a ScheduleDetail relates this row to it through the same reference that
            ' ScheduleDetailReference exposes, and assigning Nothing clears the relationship.
            DirectCast(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tlnkScheduleDetailDay_tblScheduleDetail", "ScheduleDetail").Value = value
        End Set
    End Property

    ''' <summary>
    ''' This property exposes the underlying EntityReference, for example to call Load or check
    ''' IsLoaded. Browsable(False) hides it from designers and property grids.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ScheduleDetailReference As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ScheduleDetail)
        Get
            Return DirectCast(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tlnkScheduleDetailDay_tblScheduleDetail", "ScheduleDetail")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ScheduleDetail))
            ' A Nothing value is ignored, leaving the existing reference in place. A non-null one
            ' is wired in through InitializeRelatedReference, which is the path taken when
            ' DataContract deserialization sets this DataMember.
            If value IsNot Nothing Then
                DirectCast(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleDetail)("CAREData.FK_tlnkScheduleDetailDay_tblScheduleDetail", "ScheduleDetail", value)
            End If
        End Set
    End Property

#End Region

End Class
