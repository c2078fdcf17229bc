' Describes one CertificateSchedule row of the CAREData model as an Entity Framework entity. The
' row ties a certificate, schedule, child and provider together by integer keys and carries dates,
' weekly hours, Boolean payment flags and optional text. Each scalar property keeps a private
' backing field and wraps every write in ReportPropertyChanging and ReportPropertyChanged, so the
' inherited EntityObject change tracking records the edit. Navigation properties reach the related
' Child, Classroom, Provider, Schedule, Certificate and ScheduleStatus entities through the shared
' RelationshipManager, using relationship and role strings that must match the model. The shared
' factory sets every non-nullable scalar in one call.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The EDM attribute binds this class to the CertificateSchedule entity type in the CAREData model
''' by name. IsReference:=True makes the data-contract serializer write each object once and refer
''' back to it, so a graph that reaches the same entity twice is neither duplicated nor looped.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CertificateSchedule")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class CertificateSchedule
    Inherits EntityObject

    ''' <summary>
    ''' ID is the entity key, marked by EntityKeyProperty:=True, and it is the only property here
    ''' whose setter compares before reporting.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Assigning the value ID already holds raises no notifications, so re-setting a key on
            ' a tracked entity does not reach the change tracker, which rejects key changes on
            ' attached entities.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' This backing field is written only through the property, so every change passes through the
    ''' notifications above.
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' IsNullable:=False matches the CLR type here, because a plain Integer cannot hold Nothing:
    ''' assigning Nothing stores 0, and the field reads 0 until set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CertificateID() As Integer
        Get
            Return Me._CertificateID
        End Get
        Set(value As Integer)
            ' Changing must be reported before the field is overwritten and Changed after, so the
            ' tracker can capture the old value and then mark the property modified; dropping or
            ' swapping either call leaves the edit unrecorded. Unlike ID, this setter reports even
            ' when the value is the same.
            Me.ReportPropertyChanging("CertificateID")
            Me._CertificateID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CertificateID")
        End Set
    End Property
    Private _CertificateID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ScheduleID() As Integer
        Get
            Return Me._ScheduleID
        End Get
        Set(value As Integer)
            ' ScheduleID follows the same non-nullable pattern as CertificateID and also defaults
            ' to 0 until assigned.
            Me.ReportPropertyChanging("ScheduleID")
            Me._ScheduleID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildID() As Integer
        Get
            Return Me._ChildID
        End Get
        Set(value As Integer)
            ' ChildID is stored as its own scalar alongside the Child navigation property further
            ' down.
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set(value As Integer)
            ' ProviderID is stored as its own scalar alongside the Provider navigation property.
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    ''' <summary>
    ''' StartDate and StopDate are Nullable(Of Date), matching IsNullable:=True, and stay Nothing
    ''' unless assigned, because the factory does not set them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set(value As Nullable(Of Date))
            ' No check here relates StopDate to StartDate, so any pair of values, or either one
            ' alone, is accepted.
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)

    ''' <summary>
    ''' The weekly hour counts are nullable Decimals with no range check here, so Nothing, zero or
    ''' any Decimal value is stored as given.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property WeeklyHoursRegular() As Nullable(Of Decimal)
        Get
            Return Me._WeeklyHoursRegular
        End Get
        Set(value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("WeeklyHoursRegular")
            Me._WeeklyHoursRegular = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyHoursRegular")
        End Set
    End Property
    Private _WeeklyHoursRegular As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property WeeklyHoursVacation() As Nullable(Of Decimal)
        Get
            Return Me._WeeklyHoursVacation
        End Get
        Set(value As Nullable(Of Decimal))
            Me.ReportPropertyChanging("WeeklyHoursVacation")
            Me._WeeklyHoursVacation = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyHoursVacation")
        End Set
    End Property
    Private _WeeklyHoursVacation As Nullable(Of Decimal)

    ''' <summary>
    ''' DateEntered is a non-nullable Date. If it is never assigned, it holds the Date type's
    ''' default minimum value rather than Nothing, which is why the factory requires it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DateEntered() As Date
        Get
            Return Me._DateEntered
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("DateEntered")
            Me._DateEntered = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateEntered")
        End Set
    End Property
    Private _DateEntered As Date

    ''' <summary>
    ''' The Boolean flags from here through Premium, and SpecialNeedsRMRMultiplier below, are
    ''' non-nullable. Each reads False until assigned, and each is a parameter of the factory.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PrimaryProvider() As Boolean
        Get
            Return Me._PrimaryProvider
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("PrimaryProvider")
            Me._PrimaryProvider = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrimaryProvider")
        End Set
    End Property
    Private _PrimaryProvider As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IncludeInProjection() As Boolean
        Get
            Return Me._IncludeInProjection
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("IncludeInProjection")
            Me._IncludeInProjection = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IncludeInProjection")
        End Set
    End Property
    Private _IncludeInProjection As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PayFamily() As Boolean
        Get
            Return Me._PayFamily
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("PayFamily")
            Me._PayFamily = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PayFamily")
        End Set
    End Property
    Private _PayFamily As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Related() As Boolean
        Get
            Return Me._Related
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Related")
            Me._Related = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Related")
        End Set
    End Property
    Private _Related As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SiblingDiscount() As Boolean
        Get
            Return Me._SiblingDiscount
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("SiblingDiscount")
            Me._SiblingDiscount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SiblingDiscount")
        End Set
    End Property
    Private _SiblingDiscount As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PayActual() As Boolean
        Get
            Return Me._PayActual
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("PayActual")
            Me._PayActual = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PayActual")
        End Set
    End Property
    Private _PayActual As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PayEnrolled() As Boolean
        Get
            Return Me._PayEnrolled
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("PayEnrolled")
            Me._PayEnrolled = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PayEnrolled")
        End Set
    End Property
    Private _PayEnrolled As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Premium() As Boolean
        Get
            Return Me._Premium
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Premium")
            Me._Premium = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Premium")
        End Set
    End Property
    Private _Premium As Boolean

    ''' <summary>
    ''' ReferenceNumber and Memo are nullable strings and are not set by the factory.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ReferenceNumber() As String
        Get
            Return Me._ReferenceNumber
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ReferenceNumber")
            ' The second argument True tells SetValidValue the property is nullable, so Nothing is
            ' stored as is; with False, the same call would reject Nothing.
            Me._ReferenceNumber = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ReferenceNumber")
        End Set
    End Property
    Private _ReferenceNumber As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Memo() As String
        Get
            Return Me._Memo
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Memo")
            Me._Memo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Memo")
        End Set
    End Property
    Private _Memo As String

    ''' <summary>
    ''' ScheduleStatusID and ClassroomID are Nullable(Of Integer). Unlike CertificateID, ScheduleID,
    ''' ChildID and ProviderID, they may hold Nothing and stay Nothing after the factory.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ScheduleStatusID() As Nullable(Of Integer)
        Get
            Return Me._ScheduleStatusID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("ScheduleStatusID")
            Me._ScheduleStatusID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleStatusID")
        End Set
    End Property
    Private _ScheduleStatusID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ClassroomID() As Nullable(Of Integer)
        Get
            Return Me._ClassroomID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("ClassroomID")
            Me._ClassroomID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClassroomID")
        End Set
    End Property
    Private _ClassroomID As Nullable(Of Integer)

    ''' <summary>
    ''' SpecialNeedsRMRMultiplier is a non-nullable flag and takes the factory's last argument.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SpecialNeedsRMRMultiplier() As Boolean
        Get
            Return Me._SpecialNeedsRMRMultiplier
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("SpecialNeedsRMRMultiplier")
            Me._SpecialNeedsRMRMultiplier = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialNeedsRMRMultiplier")
        End Set
    End Property
    Private _SpecialNeedsRMRMultiplier As Boolean

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related Child out of XML and SOAP serialization, while
    ''' DataMember still includes it for the data-contract serializer. The getter returns the
    ''' reference's Value, which can be Nothing when the child is not loaded. Setting Value links
    ''' the given child through the relationship manager, and setting Nothing removes the link.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tblChild", "Child")>
    Public Property Child() As Child
        Get
            ' The relationship name carries the CAREData namespace prefix, and both it and the
            ' role must match the model exactly. A mismatch is not caught at compile time;
            ' GetRelatedReference fails when the property is first used.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tcertSchedule_tblChild", "Child").Value
        End Get
        Set(value As Child)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tcertSchedule_tblChild", "Child").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the reference from designer property grids. The EntityReference
    ''' itself exposes the link's loading state and operations, for example ChildReference.Load() to
    ''' fetch the child from the store.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tcertSchedule_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' Assigning Nothing is ignored and does not clear the link. A non-Nothing reference is
            ' handed to InitializeRelatedReference, which wires a reference created outside the
            ' manager, such as one produced by deserialization, to this entity.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tcertSchedule_tblChild", "Child", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Classroom repeats the Child pattern for the classroom relationship and its role Classroom.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tblClassroom", "Classroom")>
    Public Property Classroom() As Classroom
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tcertSchedule_tblClassroom", "Classroom").Value
        End Get
        Set(value As Classroom)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tcertSchedule_tblClassroom", "Classroom").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ClassroomReference() As EntityReference(Of Classroom)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tcertSchedule_tblClassroom", "Classroom")
        End Get
        Set(value As EntityReference(Of Classroom))
            If (value IsNot Nothing) Then
                ' As with ChildReference, only a non-Nothing reference is adopted.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Classroom)("CAREData.FK_tcertSchedule_tblClassroom", "Classroom", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Provider repeats the same pattern for the provider relationship.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tcertSchedule_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tcertSchedule_tblProvider", "Provider").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tcertSchedule_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tcertSchedule_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Schedule repeats the same pattern for the schedule relationship.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tblSchedule", "Schedule")>
    Public Property Schedule() As Schedule
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tcertSchedule_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tcertSchedule_tblSchedule", "Schedule").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ScheduleReference() As EntityReference(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tcertSchedule_tblSchedule", "Schedule")
        End Get
        Set(value As EntityReference(Of Schedule))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tcertSchedule_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The target role here is tcertCertificate, not the property name Certificate. The string must
    ''' stay as the model declares it, even if the property is renamed.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tcertCertificate", "tcertCertificate")>
    Public Property Certificate() As Certificate
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Certificate)("CAREData.FK_tcertSchedule_tcertCertificate", "tcertCertificate").Value
        End Get
        Set(value As Certificate)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Certificate)("CAREData.FK_tcertSchedule_tcertCertificate", "tcertCertificate").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property CertificateReference() As EntityReference(Of Certificate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Certificate)("CAREData.FK_tcertSchedule_tcertCertificate", "tcertCertificate")
        End Get
        Set(value As EntityReference(Of Certificate))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Certificate)("CAREData.FK_tcertSchedule_tcertCertificate", "tcertCertificate", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property is named CertificateStatus but is typed ScheduleStatus, and it is bound to a
    ''' relationship whose name mentions certificate status, with role ScheduleStatus. Renaming the
    ''' property is harmless, but the relationship and role strings must stay unchanged.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tlkpCertificateStatus", "ScheduleStatus")>
    Public Property CertificateStatus() As ScheduleStatus
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleStatus)("CAREData.FK_tcertSchedule_tlkpCertificateStatus", "ScheduleStatus").Value
        End Get
        Set(value As ScheduleStatus)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleStatus)("CAREData.FK_tcertSchedule_tlkpCertificateStatus", "ScheduleStatus").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other reference properties, this is hidden from designers, and its setter ignores
    ''' Nothing.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property CertificateStatusReference() As EntityReference(Of ScheduleStatus)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleStatus)("CAREData.FK_tcertSchedule_tlkpCertificateStatus", "ScheduleStatus")
        End Get
        Set(value As EntityReference(Of ScheduleStatus))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleStatus)("CAREData.FK_tcertSchedule_tlkpCertificateStatus", "ScheduleStatus", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Builds a new instance that is not added to any context, with every non-nullable scalar
    ''' filled in. StartDate, StopDate, both weekly hour counts, ReferenceNumber, Memo,
    ''' ScheduleStatusID and ClassroomID stay Nothing, and no navigation property is set.
    ''' </summary>
    Public Shared Function CreateCertificateSchedule(id As Integer, certificateID As Integer, scheduleID As Integer, childID As Integer, providerID As Integer, dateEntered As Date, primaryProvider As Boolean, includeInProjection As Boolean, payFamily As Boolean, related As Boolean, siblingDiscount As Boolean, payActual As Boolean, payEnrolled As Boolean, premium As Boolean, specialNeedsRMRMultiplier As Boolean) As CertificateSchedule
        Dim newCertificateSchedule = New CertificateSchedule
        ' Each assignment goes through its setter and so raises change notifications. Because the
        ' ID setter skips equal values, id = 0 on the fresh instance reports nothing, while id = 5
        ' reports a change from 0 to 5.
        newCertificateSchedule.ID = id
        newCertificateSchedule.CertificateID = certificateID
        newCertificateSchedule.ScheduleID = scheduleID
        newCertificateSchedule.ChildID = childID
        newCertificateSchedule.ProviderID = providerID
        ' DateEntered must be supplied here, since otherwise it would keep the Date default.
        newCertificateSchedule.DateEntered = dateEntered
        newCertificateSchedule.PrimaryProvider = primaryProvider
        newCertificateSchedule.IncludeInProjection = includeInProjection
        newCertificateSchedule.PayFamily = payFamily
        newCertificateSchedule.Related = related
        newCertificateSchedule.SiblingDiscount = siblingDiscount
        newCertificateSchedule.PayActual = payActual
        newCertificateSchedule.PayEnrolled = payEnrolled
        newCertificateSchedule.Premium = premium
        newCertificateSchedule.SpecialNeedsRMRMultiplier = specialNeedsRMRMultiplier
        Return newCertificateSchedule
    End Function
End Class
