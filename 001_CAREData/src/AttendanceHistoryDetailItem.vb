' Defines the entity object for one attendance-history detail row. Its scalar properties carry
' times, hours, pay and manual-entry flags, full- and part-time rates, evening/weekend percentages
' and nullable foreign-key numbers, and each one is stored through the base EntityObject's
' change-reporting calls. Five associations, namely the parent AttendanceHistoryItem, Classroom,
' Program, ScheduleDetail and RateType, are each exposed twice: as the related entity and as its
' EntityReference, both resolved through the relationship manager with the same association name
' and role. ProgramName and ClassroomName read those references to produce display text. They fall
' back to an empty string when the reference has no key or yields no entity.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Maps to the CAREData entity type "AttendanceHistoryDetailItem"; IsReference on the data contract
''' preserves shared object identity across the several navigation properties when the graph is
''' serialized.
''' </summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceHistoryDetailItem"),  _
 DataContract(IsReference:=true)>  _
Public Class AttendanceHistoryDetailItem
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new AttendanceHistoryDetailItem object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="attendanceHistoryID">Initial value of the AttendanceHistoryID property.</param>
    '''<param name="pay">Initial value of the Pay property.</param>
    '''<param name="manualEntry">Initial value of the ManualEntry property.</param>
    Public Shared Function CreateAttendanceHistoryDetailItem(ByVal id As Integer, ByVal attendanceHistoryID As Integer, ByVal pay As Boolean, ByVal manualEntry As Boolean) As AttendanceHistoryDetailItem
        ' Sets the four non-nullable columns, and every nullable value, including both rates and
        ' both percentages, remains Nothing; for example, CreateAttendanceHistoryDetailItem(5, 40,
        ' True, False) gives ID 5, AttendanceHistoryID 40, Pay True and ManualEntry False.
        Dim attendanceHistoryDetailItem As AttendanceHistoryDetailItem = New AttendanceHistoryDetailItem()
        attendanceHistoryDetailItem.ID = id
        attendanceHistoryDetailItem.AttendanceHistoryID = attendanceHistoryID
        attendanceHistoryDetailItem.Pay = pay
        attendanceHistoryDetailItem.ManualEntry = manualEntry
        Return attendanceHistoryDetailItem
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' The equality test skips notifications when the key is reassigned unchanged, whereas
            ' every other scalar setter in this class reports on each assignment.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property AttendanceHistoryID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AttendanceHistoryID() As Integer
        Get
            Return Me._AttendanceHistoryID
        End Get
        Set
            ' Non-nullable parent key, 0 on a new object; assigning it does not update
            ' AttendanceHistoryItemReference within this class.
            Me.ReportPropertyChanging("AttendanceHistoryID")
            Me._AttendanceHistoryID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AttendanceHistoryID")
        End Set
    End Property
    Private _AttendanceHistoryID As Integer
    
    '''<summary>
    '''There are no comments for Property TimeIn in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TimeIn() As Global.System.Nullable(Of Date)
        Get
            Return Me._TimeIn
        End Get
        Set
            ' TimeIn and TimeOut are independent nullable values, and no check here requires
            ' TimeOut to follow TimeIn or either to be present.
            Me.ReportPropertyChanging("TimeIn")
            Me._TimeIn = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TimeIn")
        End Set
    End Property
    Private _TimeIn As Global.System.Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property TimeOut in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TimeOut() As Global.System.Nullable(Of Date)
        Get
            Return Me._TimeOut
        End Get
        Set
            Me.ReportPropertyChanging("TimeOut")
            Me._TimeOut = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TimeOut")
        End Set
    End Property
    Private _TimeOut As Global.System.Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property Hours in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Hours() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Hours
        End Get
        Set
            ' Hours is kept as assigned and is not derived from the two times by this class.
            Me.ReportPropertyChanging("Hours")
            Me._Hours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property ProgramID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProgramID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ProgramID
        End Get
        Set
            ' ProgramID, ClassroomID, ScheduleDetailID and RateTypeID are nullable numbers paired
            ' with navigation properties further down; setting one of these numbers does not, by
            ' itself, change the matching reference in this class, so the two views can differ
            ' until the context reconciles them.
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property ClassroomID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ClassroomID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ClassroomID
        End Get
        Set
            Me.ReportPropertyChanging("ClassroomID")
            Me._ClassroomID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ClassroomID")
        End Set
    End Property
    Private _ClassroomID As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property ScheduleDetailID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ScheduleDetailID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ScheduleDetailID
        End Get
        Set
            Me.ReportPropertyChanging("ScheduleDetailID")
            Me._ScheduleDetailID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property
    Private _ScheduleDetailID As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property RateTypeID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateTypeID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._RateTypeID
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeID")
            Me._RateTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property FullTimeRate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FullTimeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FullTimeRate
        End Get
        Set
            ' FullTimeRate and PartTimeRate are separate nullable decimals; nothing here chooses
            ' between them or combines either with Hours.
            Me.ReportPropertyChanging("FullTimeRate")
            Me._FullTimeRate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FullTimeRate")
        End Set
    End Property
    Private _FullTimeRate As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property PartTimeRate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PartTimeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PartTimeRate
        End Get
        Set
            Me.ReportPropertyChanging("PartTimeRate")
            Me._PartTimeRate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartTimeRate")
        End Set
    End Property
    Private _PartTimeRate As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property Pay in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Pay() As Boolean
        Get
            Return Me._Pay
        End Get
        Set
            ' Pay is non-nullable, so it is False on a new object unless the factory receives
            ' True.
            Me.ReportPropertyChanging("Pay")
            Me._Pay = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Pay")
        End Set
    End Property
    Private _Pay As Boolean
    
    '''<summary>
    '''There are no comments for Property ManualEntry in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ManualEntry() As Boolean
        Get
            Return Me._ManualEntry
        End Get
        Set
            ' ManualEntry, like Pay, defaults to False and is reported as changed on every
            ' assignment.
            Me.ReportPropertyChanging("ManualEntry")
            Me._ManualEntry = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ManualEntry")
        End Set
    End Property
    Private _ManualEntry As Boolean
    
    '''<summary>
    '''There are no comments for Property EveningWeekendPercentageWeekly in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EveningWeekendPercentageWeekly() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._EveningWeekendPercentageWeekly
        End Get
        Set
            ' The weekly and monthly evening/weekend percentages are stored independently, with no
            ' range enforced here, so any decimal or Nothing is accepted.
            Me.ReportPropertyChanging("EveningWeekendPercentageWeekly")
            Me._EveningWeekendPercentageWeekly = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EveningWeekendPercentageWeekly")
        End Set
    End Property
    Private _EveningWeekendPercentageWeekly As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for Property EveningWeekendPercentageMonthly in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EveningWeekendPercentageMonthly() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._EveningWeekendPercentageMonthly
        End Get
        Set
            Me.ReportPropertyChanging("EveningWeekendPercentageMonthly")
            Me._EveningWeekendPercentageMonthly = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EveningWeekendPercentageMonthly")
        End Set
    End Property
    Private _EveningWeekendPercentageMonthly As Global.System.Nullable(Of Decimal)
    
    '''<summary>
    '''There are no comments for AttendanceHistoryItem in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistoryDetail_tblAttendanceHistory", "tblAttendanceHistory")>  _
    Public Property AttendanceHistoryItem() As AttendanceHistoryItem
        Get
            ' Returns the parent AttendanceHistoryItem held by the reference, or Nothing when it
            ' holds none; the setter writes through the same EntityReference that
            ' AttendanceHistoryItemReference returns.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceHistoryItem)("CAREData.FK_tblAttendanceHistoryDetail_tblAttendanceHistory", "tblAttendanceHistory").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceHistoryItem)("CAREData.FK_tblAttendanceHistoryDetail_tblAttendanceHistory", "tblAttendanceHistory").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AttendanceHistoryItemReference() As EntityReference(Of AttendanceHistoryItem)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceHistoryItem)("CAREData.FK_tblAttendanceHistoryDetail_tblAttendanceHistory", "tblAttendanceHistory")
        End Get
        Set
            ' Nothing is ignored, so the existing reference is kept; a supplied reference is
            ' registered under this association and role.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AttendanceHistoryItem)("CAREData.FK_tblAttendanceHistoryDetail_tblAttendanceHistory", "tblAttendanceHistory", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Classroom in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistoryDetail_tblClassroom", "Classroom")>  _
    Public Property Classroom() As Classroom
        Get
            ' Same pattern under role "Classroom"; ClassroomName reads this property only after
            ' checking that ClassroomReference has a key.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblAttendanceHistoryDetail_tblClassroom", "Classroom").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblAttendanceHistoryDetail_tblClassroom", "Classroom").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ClassroomReference() As EntityReference(Of Classroom)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblAttendanceHistoryDetail_tblClassroom", "Classroom")
        End Get
        Set
            ' As with the other reference setters, an assigned Nothing leaves the current
            ' reference in place.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Classroom)("CAREData.FK_tblAttendanceHistoryDetail_tblClassroom", "Classroom", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Program in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistoryDetail_tblProgram", "Program")>  _
    Public Property Program() As Program
        Get
            ' Same pattern under role "Program"; ProgramName relies on ProgramReference and on
            ' this property.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblAttendanceHistoryDetail_tblProgram", "Program").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblAttendanceHistoryDetail_tblProgram", "Program").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblAttendanceHistoryDetail_tblProgram", "Program")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblAttendanceHistoryDetail_tblProgram", "Program", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ScheduleDetail in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistoryDetail_tblScheduleDetail", "ScheduleDetail")>  _
    Public Property ScheduleDetail() As ScheduleDetail
        Get
            ' Same pattern under role "ScheduleDetail", the navigation counterpart of
            ' ScheduleDetailID.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblAttendanceHistoryDetail_tblScheduleDetail", "ScheduleDetail").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblAttendanceHistoryDetail_tblScheduleDetail", "ScheduleDetail").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ScheduleDetailReference() As EntityReference(Of ScheduleDetail)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblAttendanceHistoryDetail_tblScheduleDetail", "ScheduleDetail")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleDetail)("CAREData.FK_tblAttendanceHistoryDetail_tblScheduleDetail", "ScheduleDetail", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for RateType in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistoryDetail_tlkpRateType", "RateType")>  _
    Public Property RateType() As RateType
        Get
            ' Same pattern under role "RateType", the navigation counterpart of RateTypeID.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblAttendanceHistoryDetail_tlkpRateType", "RateType").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblAttendanceHistoryDetail_tlkpRateType", "RateType").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblAttendanceHistoryDetail_tlkpRateType", "RateType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblAttendanceHistoryDetail_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Builds display text from the related Program in two guarded steps, so it returns "" rather
    ''' than raising an error when no program is linked or available.
    ''' </summary>
    Public ReadOnly Property ProgramName As String
        Get
            ' Checked first: when the reference carries no EntityKey, no program is related, and
            ' "" is returned without reading Program.
            If ProgramReference.EntityKey Is Nothing Then Return ""
            ' A key can be present while Value is still Nothing, for example when the related row
            ' is not in the context; that case also gives "".
            If Program Is Nothing Then Return ""
            ' Reached only when both guards pass, so Program is non-null here.
            Return Program.Name
        End Get
    End Property
        
    ''' <summary>
    ''' Mirrors ProgramName for the related Classroom, with the same two fallbacks to "".
    ''' </summary>
    Public ReadOnly Property ClassroomName As String
        Get
            ' With no EntityKey on the classroom reference, "" is returned before Classroom is
            ' read.
            If ClassroomReference.EntityKey Is Nothing Then Return ""
            If Classroom Is Nothing Then Return ""
            ' Reached only when the reference has a key and Classroom resolved to an entity.
            Return Classroom.Name            
        End Get
    End Property
      
End Class
