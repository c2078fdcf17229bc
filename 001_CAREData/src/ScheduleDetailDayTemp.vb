''' <summary>
''' Mirrors ScheduleDetailDay as a separate entity type, pairing a key ID, a parent ScheduleDetailID
''' and a Byte DayID, plus a nullable SourceScheduleDetailDayID that the other class lacks. Its
''' parent is a ScheduleDetailTemp reached over the FK_tmpScheduleDetailDay_tmpScheduleDetail
''' relationship, not a ScheduleDetail. Scalar setters wrap each write in ReportPropertyChanging and
''' ReportPropertyChanged so the object context tracks edits. The two navigation properties share
''' one EntityReference obtained from the relationship manager.
''' </summary>
<Global.System.Serializable(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleDetailDayTemp"), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class ScheduleDetailDayTemp
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    '''<summary>
    '''Create a new ScheduleDetailDayTemp object.
    '''</summary>
    Public Shared Function CreateScheduleDetailDayTemp(id As Integer, scheduleDetailID As Integer, dayID As Byte) As ScheduleDetailDayTemp
        ' Only the three non-nullable values are set, so SourceScheduleDetailDayID stays Nothing
        ' until assigned. With id = 0 the ID setter's guard sees no change and raises no events.
        Dim newDetailDayTemp As New ScheduleDetailDayTemp()
        newDetailDayTemp.ID = id
        newDetailDayTemp.ScheduleDetailID = scheduleDetailID
        newDetailDayTemp.DayID = dayID
        Return newDetailDayTemp
    End Function


#Region "Primitive Properties"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' An unchanged key raises no notifications here, unlike every other setter in this
            ' class, which reports on each write.
            If _ID <> value Then
                Me.ReportPropertyChanging("ID")
                _ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' This is the only nullable scalar. IsNullable is True in the model, so Nothing is a valid
    ''' stored value and SetValidValue passes it through.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SourceScheduleDetailDayID As Nullable(Of Integer)
        Get
            Return _SourceScheduleDetailDayID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' The setter reports on every assignment, including Nothing to Nothing or the same
            ' number again.
            Me.ReportPropertyChanging("SourceScheduleDetailDayID")
            _SourceScheduleDetailDayID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SourceScheduleDetailDayID")
        End Set
    End Property
    Private _SourceScheduleDetailDayID As Nullable(Of Integer)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ScheduleDetailID As Integer
        Get
            Return _ScheduleDetailID
        End Get
        Set(ByVal value As Integer)
            ' The parent key is held as a plain integer and set independently of the
            ' ScheduleDetail navigation property below, which reads the relationship manager
            ' rather than this field.
            Me.ReportPropertyChanging("ScheduleDetailID")
            _ScheduleDetailID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property
    Private _ScheduleDetailID As Integer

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
    ''' The property is named ScheduleDetail but its role string is tmpScheduleDetail, and both
    ''' strings must match the model. The getter returns Nothing when no parent is related or
    ''' loaded.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetailDay_tmpScheduleDetail", "tmpScheduleDetail"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ScheduleDetail As ScheduleDetailTemp
        Get
            Return DirectCast(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetailDay_tmpScheduleDetail", "tmpScheduleDetail").Value
        End Get
        Set(ByVal value As ScheduleDetailTemp)
            ' Assigning a ScheduleDetailTemp relates this row to it through the shared reference,
            ' and assigning Nothing removes the relationship.
            DirectCast(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetailDay_tmpScheduleDetail", "tmpScheduleDetail").Value = value
        End Set
    End Property

    ''' <summary>
    ''' This property gives direct access to the shared EntityReference(Of ScheduleDetailTemp) for
    ''' loading or inspecting the relationship, and it is hidden from designers.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(False), Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ScheduleDetailReference As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ScheduleDetailTemp)
        Get
            Return DirectCast(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetailDay_tmpScheduleDetail", "tmpScheduleDetail")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ScheduleDetailTemp))
            ' A Nothing value is skipped, so deserializing a missing value leaves the current
            ' reference intact. Otherwise InitializeRelatedReference attaches the supplied
            ' reference under the tmpScheduleDetail role.
            If value IsNot Nothing Then
                DirectCast(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetailDay_tmpScheduleDetail", "tmpScheduleDetail", value)
            End If
        End Set
    End Property

#End Region

End Class
