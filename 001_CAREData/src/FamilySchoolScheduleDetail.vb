' Models one line under a family school schedule as an Entity Framework EntityObject, with a
' required Variable flag plus optional start and stop times, hours and weekly hours. It links up
' to its FamilySchoolSchedule through the FK_tblFamilySchoolScheduleDetail_tblFamilySchoolSchedule
' association, whose other end is the schedule's FamilySchoolScheduleDetails collection. It links
' down to FamilySchoolScheduleDetailDay rows through its own collection. Setters route each write
' through the change tracker, and CreateFamilySchoolScheduleDetail fills the required columns on a
' new, detached object.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.ComponentModel

#Region "Entities"

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilySchoolScheduleDetail")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilySchoolScheduleDetail
    Inherits EntityObject

    '''<summary>
    '''Create a new FamilySchoolScheduleDetail object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateFamilySchoolScheduleDetail(ByVal id As Integer, ByVal familySchoolScheduleID As Integer, ByVal variable As Boolean) As FamilySchoolScheduleDetail
        ' ID, FamilySchoolScheduleID and Variable are the only non-nullable columns, so the times
        ' and hour values stay Nothing. Example: CreateFamilySchoolScheduleDetail(0, 7, True)
        ' gives FamilySchoolScheduleID 7 and Variable True. No parent entity is linked, so
        ' FamilySchoolSchedule reads Nothing until one is assigned or the detail is attached and
        ' the parent loaded.
        Dim detail As New FamilySchoolScheduleDetail()

        detail.ID = id
        detail.FamilySchoolScheduleID = familySchoolScheduleID
        detail.Variable = variable
        Return detail
    End Function

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Only the key setter compares before reporting, so assigning an unchanged key raises
            ' no events. The context refuses key changes on an entity it already tracks.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilySchoolScheduleID() As Integer
        Get
            Return Me._FamilySchoolScheduleID
        End Get
        Set
            ' Parent schedule key as a plain integer, reported even when unchanged.
            Me.ReportPropertyChanging("FamilySchoolScheduleID")
            Me._FamilySchoolScheduleID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilySchoolScheduleID")
        End Set
    End Property
    Private _FamilySchoolScheduleID As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Variable() As Boolean
        Get
            Return Me._Variable
        End Get
        Set
            ' Non-nullable Boolean. An instance created with New rather than the factory keeps
            ' False until this is assigned.
            Me.ReportPropertyChanging("Variable")
            Me._Variable = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Variable")
        End Set
    End Property
    Private _Variable As Boolean

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartTime() As Global.System.Nullable(Of Date)
        Get
            Return Me._StartTime
        End Get
        Set
            ' StartTime and StopTime are independent nullable Dates. The class checks no ordering
            ' between them, and either may be Nothing.
            Me.ReportPropertyChanging("StartTime")
            Me._StartTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartTime")
        End Set
    End Property
    Private _StartTime As Global.System.Nullable(Of Date)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopTime() As Global.System.Nullable(Of Date)
        Get
            Return Me._StopTime
        End Get
        Set
            Me.ReportPropertyChanging("StopTime")
            Me._StopTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopTime")
        End Set
    End Property
    Private _StopTime As Global.System.Nullable(Of Date)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Hours() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Hours
        End Get
        Set
            ' Hours and WeeklyHours are stored independently; nothing in this class derives one
            ' from the other or from the times.
            Me.ReportPropertyChanging("Hours")
            Me._Hours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As Global.System.Nullable(Of Decimal)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property WeeklyHours() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._WeeklyHours
        End Get
        Set
            Me.ReportPropertyChanging("WeeklyHours")
            Me._WeeklyHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyHours")
        End Set
    End Property
    Private _WeeklyHours As Global.System.Nullable(Of Decimal)

#Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tblFamilySchoolSchedule")>
    Public Property FamilySchoolSchedule() As FamilySchoolSchedule
        Get
            ' The role string tblFamilySchoolSchedule differs from the property name and must
            ' match the model's role for this association exactly. Value is Nothing until the
            ' parent is loaded, attached or assigned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolSchedule)("CAREData.FK_tblFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tblFamilySchoolSchedule").Value
        End Get
        Set
            ' Assigning Value links this detail to the schedule; assigning Nothing removes the
            ' link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolSchedule)("CAREData.FK_tblFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tblFamilySchoolSchedule").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designer grids. It exposes the EntityReference for Load or EntityKey work.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilySchoolScheduleReference() As EntityReference(Of FamilySchoolSchedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolSchedule)("CAREData.FK_tblFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tblFamilySchoolSchedule")
        End Get
        Set
            ' Nothing is ignored. A non-null reference is adopted through
            ' InitializeRelatedReference during reattachment.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilySchoolSchedule)("CAREData.FK_tblFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tblFamilySchoolSchedule", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilySchoolScheduleDetailDay_tblFamilySchoolScheduleDetail", "tblFamilySchoolScheduleDetailDay")>
    Public Property FamilySchoolScheduleDetailDays() As EntityCollection(Of FamilySchoolScheduleDetailDay)
        Get
            ' The relationship manager creates this collection on first access, so the getter
            ' returns a collection, which may be empty. Adding a day row here sets that row's
            ' FamilySchoolScheduleDetail end, since both sides read the same association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySchoolScheduleDetailDay)("CAREData.FK_tblFamilySchoolScheduleDetailDay_tblFamilySchoolScheduleDetail", "tblFamilySchoolScheduleDetailDay")
        End Get
        Set
            ' A non-null collection is adopted through InitializeRelatedCollection; Nothing is
            ' ignored.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySchoolScheduleDetailDay)("CAREData.FK_tblFamilySchoolScheduleDetailDay_tblFamilySchoolScheduleDetail", "tblFamilySchoolScheduleDetailDay", value)
            End If
        End Set
    End Property

#End Region

End Class

#End Region
