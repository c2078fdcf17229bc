' Models a dated schedule owned by a family school as an Entity Framework EntityObject, with an
' effective date, an optional weekly hour total and a memo. The FamilySchool navigation points up
' to the owner. Two collection navigations point down: FamilySchoolScheduleDetails uses the same
' association that FamilySchoolScheduleDetail uses for its parent link, and
' tmpFamilySchoolScheduleDetails uses a separate association holding
' FamilySchoolScheduleDetailTemp objects. Scalar setters notify the change tracker around each
' write, and CreateFamilySchoolSchedule fills only the required columns on a new, detached object.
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
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilySchoolSchedule")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilySchoolSchedule
    Inherits EntityObject

    '''<summary>
    '''Create a new FamilySchoolSchedule object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateFamilySchoolSchedule(ByVal id As Integer, ByVal familySchoolID As Integer, ByVal effectiveDate As Date) As FamilySchoolSchedule
        ' ID, FamilySchoolID and EffectiveDate are the only non-nullable columns, so WeeklyHours
        ' and Memo stay Nothing. Both collections start empty on this unattached object until
        ' items are added.
        Dim schedule As New FamilySchoolSchedule()

        schedule.ID = id
        schedule.FamilySchoolID = familySchoolID
        ' EffectiveDate is a non-nullable Date. An instance created with New instead of this
        ' factory keeps Date's default of 1 January 0001 until it is assigned.
        schedule.EffectiveDate = effectiveDate

        Return schedule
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
            ' The key setter skips notification for an unchanged value, so assigning 0 to a new
            ' object stays silent. Changing the key of an entity the context already tracks is
            ' refused, so assign it before attaching.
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
    Public Property FamilySchoolID() As Integer
        Get
            Return Me._FamilySchoolID
        End Get
        Set
            ' Reports a change even for an unchanged value. The integer is the owning family
            ' school's key, kept alongside the FamilySchool navigation.
            Me.ReportPropertyChanging("FamilySchoolID")
            Me._FamilySchoolID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilySchoolID")
        End Set
    End Property
    Private _FamilySchoolID As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EffectiveDate() As Date
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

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
            ' Nullable Decimal, so Nothing (no total stored) is distinct from 0.
            Me.ReportPropertyChanging("WeeklyHours")
            Me._WeeklyHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyHours")
        End Set
    End Property
    Private _WeeklyHours As Global.System.Nullable(Of Decimal)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Memo() As String
        Get
            Return Me._Memo
        End Get
        Set
            Me.ReportPropertyChanging("Memo")
            Me._Memo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Memo")
        End Set
    End Property
    Private _Memo As String

#Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilySchoolSchedule_tblFamilySchool", "FamilySchool")>
    Public Property FamilySchool() As FamilySchool
        Get
            ' Reads the related school through the FK_tblFamilySchoolSchedule_tblFamilySchool
            ' association. It returns Nothing when that school is not loaded or attached;
            ' assigning through the setter links or, with Nothing, unlinks it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchool)("CAREData.FK_tblFamilySchoolSchedule_tblFamilySchool", "FamilySchool").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchool)("CAREData.FK_tblFamilySchoolSchedule_tblFamilySchool", "FamilySchool").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilySchoolReference() As EntityReference(Of FamilySchool)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchool)("CAREData.FK_tblFamilySchoolSchedule_tblFamilySchool", "FamilySchool")
        End Get
        Set
            ' Nothing is ignored. A non-null reference is adopted through
            ' InitializeRelatedReference, which reattaches a deserialized reference.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilySchool)("CAREData.FK_tblFamilySchoolSchedule_tblFamilySchool", "FamilySchool", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tblFamilySchoolScheduleDetail")>
    Public Property FamilySchoolScheduleDetails() As EntityCollection(Of FamilySchoolScheduleDetail)
        Get
            ' Returns the live EntityCollection for the schedule-to-detail association. The
            ' relationship manager creates it on first access, so the getter does not return
            ' Nothing, but it holds only details that are loaded or attached. Adding a detail here
            ' sets that detail's FamilySchoolSchedule end, because both properties read the same
            ' association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySchoolScheduleDetail)("CAREData.FK_tblFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tblFamilySchoolScheduleDetail")
        End Get
        Set
            ' A non-null collection is adopted through InitializeRelatedCollection when a
            ' deserialized collection is reattached; Nothing is ignored.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySchoolScheduleDetail)("CAREData.FK_tblFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tblFamilySchoolScheduleDetail", value)
            End If
        End Set
    End Property

#End Region

#Region "Added Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tmpFamilySchoolScheduleDetail")>
    Public Property tmpFamilySchoolScheduleDetails() As EntityCollection(Of FamilySchoolScheduleDetailTemp)
        Get
            ' Uses its own association and element type, separate from
            ' FamilySchoolScheduleDetails. Adding or removing items here does not change that
            ' collection, and the reverse also holds.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySchoolScheduleDetailTemp)("CAREData.FK_tmpFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tmpFamilySchoolScheduleDetail")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySchoolScheduleDetailTemp)("CAREData.FK_tmpFamilySchoolScheduleDetail_tblFamilySchoolSchedule", "tmpFamilySchoolScheduleDetail", value)
            End If
        End Set
    End Property

#End Region

End Class

#End Region
