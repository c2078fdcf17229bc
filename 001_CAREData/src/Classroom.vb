' Classroom is an Entity Framework entity object in the CAREData model. Its scalar properties hold
' one classroom's values. Its navigation properties reach the related schedules, provider,
' non-operational days, certificate schedules, attendance detail items, log notes and teacher
' links through the relationship manager it inherits. Every scalar setter passes the value through
' StructuralObject.SetValidValue between ReportPropertyChanging and ReportPropertyChanged, so the
' change tracker and property-change listeners see each assignment. Navigation properties keep no
' fields and look up their relationship end by association and role name on each call.
' DataContract with IsReference lets data-contract serialization write cycles between a classroom
' and its children as references.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Classroom")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class Classroom

    Inherits EntityObject

    ''' <summary>
    ''' These backing fields hold the scalar values; writing a field directly skips the change
    ''' notifications the setters raise, so the tracker would not record the edit.
    ''' </summary>
    Private _ID As Integer
    Private _Name As String
    Private _RoomNumber As Nullable(Of Integer)
    Private _MaximumEnrollment As Nullable(Of Integer)
    Private _LicenseNumber As String
    Private _HoursFrom As Nullable(Of DateTime)
    Private _HoursTo As Nullable(Of DateTime)
    Private _Description As String
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)
    Private _ProviderID As Integer
    Private _MentalHealthCare As Boolean
    Private _MHCStartDate As Nullable(Of DateTime)
    Private _MHCStopDate As Nullable(Of DateTime)
    Private _Inactive As Nullable(Of Boolean)

    ''' <summary>
    ''' The factory fills the three properties the model marks non-nullable and leaves the rest at
    ''' Nothing; for example CreateClassroom(5, 12, False) gives ID 5, ProviderID 12,
    ''' MentalHealthCare False, and every string and nullable field Nothing.
    ''' </summary>
    Public Shared Function CreateClassroom(id As Integer, providerID As Integer, mentalHealthCare As Boolean) As Classroom
        Return New Classroom With {.ID = id, .ProviderID = providerID, .MentalHealthCare = mentalHealthCare}
    End Function

    ''' <summary>
    ''' EntityKeyProperty True makes ID the key that identifies this classroom to the object
    ''' context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' An unchanged ID is never reported, because the context refuses a reported change to
            ' the key of an attached entity, so assigning the current value back stays harmless.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ' Unlike ID, this setter and the other scalar setters report changing and changed even
            ' when the new value equals the old one.
            ReportPropertyChanging("Name")
            ' The second argument True lets Nothing through; with False, SetValidValue throws a
            ' ConstraintException for Nothing.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RoomNumber() As Nullable(Of Integer)
        Get
            Return _RoomNumber
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("RoomNumber")
            ' For nullable value types SetValidValue returns the value as given, so Nothing is
            ' stored as Nothing.
            _RoomNumber = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RoomNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MaximumEnrollment() As Nullable(Of Integer)
        Get
            Return _MaximumEnrollment
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("MaximumEnrollment")
            _MaximumEnrollment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MaximumEnrollment")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LicenseNumber() As String
        Get
            Return _LicenseNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("LicenseNumber")
            _LicenseNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LicenseNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HoursFrom() As Nullable(Of DateTime)
        Get
            Return _HoursFrom
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("HoursFrom")
            ' HoursFrom and HoursTo are set independently; no step here compares them or strips
            ' the date part.
            _HoursFrom = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("HoursFrom")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HoursTo() As Nullable(Of DateTime)
        Get
            Return _HoursTo
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("HoursTo")
            _HoursTo = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("HoursTo")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(value As String)
            ReportPropertyChanging("Description")
            _Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate() As Nullable(Of DateTime)
        Get
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate() As Nullable(Of DateTime)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    ''' <summary>
    ''' The model marks this column non-nullable, which an Integer always satisfies, so a classroom
    ''' built without a provider value carries 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    ''' <summary>
    ''' The required Boolean is stored on its own; MHCStartDate and MHCStopDate are separate
    ''' nullable dates that these setters do not tie to it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property MentalHealthCare() As Boolean
        Get
            Return _MentalHealthCare
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MentalHealthCare")
            _MentalHealthCare = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MentalHealthCare")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MHCStartDate() As Nullable(Of DateTime)
        Get
            Return _MHCStartDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("MHCStartDate")
            _MHCStartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MHCStartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MHCStopDate() As Nullable(Of DateTime)
        Get
            Return _MHCStopDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("MHCStopDate")
            _MHCStopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MHCStopDate")
        End Set
    End Property

    ''' <summary>
    ''' Inactive has three states: True, False, or Nothing when no value is stored.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Inactive() As Nullable(Of Boolean)
        Get
            Return _Inactive
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("Inactive")
            _Inactive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Inactive")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this collection out of XML and SOAP output, while DataMember
    ''' keeps it in data-contract serialization.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedule_tblClassroom", "Schedule")>
    Public Property Schedules() As EntityCollection(Of Schedule)
        Get
            ' The collection comes from the relationship manager on each call; the association
            ' name and role name must match the CAREData model, or the lookup throws at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Schedule)("CAREData.FK_tblSchedule_tblClassroom", "Schedule")
        End Get
        Set(value As EntityCollection(Of Schedule))
            ' A Nothing assignment is ignored and the current collection stays. A non-null
            ' collection goes to InitializeRelatedCollection, which attaches an externally created
            ' collection, such as one rebuilt by deserialization, as this end of the relationship.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Schedule)("CAREData.FK_tblSchedule_tblClassroom", "Schedule", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblClassroom_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            ' This returns the reference's Value, which is Nothing while the provider is neither
            ' loaded nor assigned; nothing here triggers a load.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblClassroom_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            ' Assigning a provider sets the link through the same EntityReference that
            ' ProviderReference exposes, and assigning Nothing clears it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblClassroom_tblProvider", "Provider").Value = value
        End Set
    End Property

    ''' <summary>
    ''' This exposes the EntityReference itself so callers can load or inspect the provider link;
    ''' Browsable(False) hides it from designers and property grids.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblClassroom_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            ' Nothing is ignored here as well, so clearing the link goes through Provider, not
            ' through this setter.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblClassroom_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderNonOperationalDays_tblClassroom", "ProviderNonOperationalDay")>
    Public Property tlnkProviderNonOperationalDays() As EntityCollection(Of ProviderNonOperationalDay)
        Get
            ' This is looked up fresh on each get, like the other collections, so repeated calls
            ' all reach the one collection held by the relationship manager.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderNonOperationalDay)("CAREData.FK_tlnkProviderNonOperationalDays_tblClassroom", "ProviderNonOperationalDay")
        End Get
        Set(value As EntityCollection(Of ProviderNonOperationalDay))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderNonOperationalDay)("CAREData.FK_tlnkProviderNonOperationalDays_tblClassroom", "ProviderNonOperationalDay", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tblClassroom", "tcertSchedule")>
    Public Property tcertSchedules() As EntityCollection(Of CertificateSchedule)
        Get
            ' The role string "tcertSchedule" is the model's end name, not the element type
            ' CertificateSchedule; only the string has to match the model.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tblClassroom", "tcertSchedule")
        End Get
        Set(value As EntityCollection(Of CertificateSchedule))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tblClassroom", "tcertSchedule", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistoryDetail_tblClassroom", "tblAttendanceHistoryDetail")>
    Public Property tblAttendanceHistoryDetails() As EntityCollection(Of AttendanceHistoryDetailItem)
        Get
            ' The element type AttendanceHistoryDetailItem and the role
            ' "tblAttendanceHistoryDetail" are paired here, and both must agree with the
            ' association in the model.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceHistoryDetailItem)("CAREData.FK_tblAttendanceHistoryDetail_tblClassroom", "tblAttendanceHistoryDetail")
        End Get
        Set(value As EntityCollection(Of AttendanceHistoryDetailItem))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceHistoryDetailItem)("CAREData.FK_tblAttendanceHistoryDetail_tblClassroom", "tblAttendanceHistoryDetail", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblClassroomLog_tblClassroom", "tblClassroomLog")>
    Public Property tblClassroomLogs() As EntityCollection(Of ClassroomLogNote)
        Get
            ' This is the collection side of the association that ClassroomLogNote.Classroom
            ' reaches from the note's end under the same association name.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClassroomLogNote)("CAREData.FK_tblClassroomLog_tblClassroom", "tblClassroomLog")
        End Get
        Set(value As EntityCollection(Of ClassroomLogNote))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClassroomLogNote)("CAREData.FK_tblClassroomLog_tblClassroom", "tblClassroomLog", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblClassroomTeacher_tblClassroom", "tblClassroomTeacher")>
    Public Property tblClassroomTeachers() As EntityCollection(Of ClassroomTeacher)
        Get
            ' The teacher links follow the same get and initialize pattern, and a Nothing
            ' assignment again leaves the collection in place.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClassroomTeacher)("CAREData.FK_tblClassroomTeacher_tblClassroom", "tblClassroomTeacher")
        End Get
        Set(value As EntityCollection(Of ClassroomTeacher))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClassroomTeacher)("CAREData.FK_tblClassroomTeacher_tblClassroom", "tblClassroomTeacher", value)
            End If
        End Set
    End Property

End Class
