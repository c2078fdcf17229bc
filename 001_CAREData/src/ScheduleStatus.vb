' Defines the Entity Framework lookup entity with an integer key, a required Name and an optional
' Code. It exposes two collections of entities that point at it, Schedule and CertificateSchedule,
' each through its own association. Scalar setters report "changing", store through SetValidValue,
' then report "changed", so the change tracker records old and new values. The collection
' properties return live EntityCollections from the relationship manager rather than copies.
Option Explicit On
Option Strict On

Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<DataContract(IsReference:=True), Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleStatus")> _
Public Class ScheduleStatus
    Inherits EntityObject
#Region "Factory Method"
    ''' <summary>
    ''' Create a new ScheduleStatus object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="name">Initial value of Name.</param>
    Public Shared Function CreateScheduleStatus(id As Integer, name As String) As ScheduleStatus
        ' Name goes through its setter, which rejects Nothing, so calling this with a Nothing name
        ' throws instead of building the object.
        Dim newScheduleStatus As New ScheduleStatus()
        newScheduleStatus.ID = id
        newScheduleStatus.Name = name
        Return newScheduleStatus
    End Function
#End Region
#Region "Primitive Properties"
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Only a real change to the key is reported, because a reported key change on an
            ' attached entity that is not newly added is refused by the change tracker.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' The False argument marks Name as non-nullable: Nothing raises a ConstraintException
            ' from SetValidValue, while an empty string is accepted.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            ' True allows Nothing, so a status may have no Code.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

#End Region
#Region "Navigation Properties"

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedule_tlkpCertificateStatus", "Schedule")> _
    Public Property Schedules() As EntityCollection(Of Schedule)
        Get
            ' The returned EntityCollection is the association's own collection, so adding or
            ' removing a Schedule here changes the relationship itself.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Schedule)("CAREData.FK_tblSchedule_tlkpCertificateStatus", "Schedule")
        End Get
        Set(value As EntityCollection(Of Schedule))
            ' Only a non-Nothing collection is attached, which lets deserialization supply one;
            ' assigning Nothing keeps the current collection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Schedule)("CAREData.FK_tblSchedule_tlkpCertificateStatus", "Schedule", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tlkpCertificateStatus", "tcertSchedule")> _
    Public Property tcertSchedules() As EntityCollection(Of CertificateSchedule)
        Get
            ' A separate association with role "tcertSchedule" and item type CertificateSchedule;
            ' its membership is independent of Schedules above.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tlkpCertificateStatus", "tcertSchedule")
        End Get
        Set(value As EntityCollection(Of CertificateSchedule))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tlkpCertificateStatus", "tcertSchedule", value)
            End If
        End Set
    End Property

#End Region
End Class
