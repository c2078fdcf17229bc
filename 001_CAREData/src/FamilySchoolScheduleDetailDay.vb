' Models one day entry under a family school schedule detail as an Entity Framework EntityObject,
' holding only its key, the parent detail's key and an integer DayID. The
' FamilySchoolScheduleDetail navigation and its reference property reach the parent through the
' FK_tblFamilySchoolScheduleDetailDay_tblFamilySchoolScheduleDetail association. The parent's
' FamilySchoolScheduleDetailDays collection reads the same association, so a link made on one side
' is visible on the other once tracked. CreateFamilySchoolScheduleDetailDay sets all three scalar
' columns on a new, detached object.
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
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilySchoolScheduleDetailDay")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilySchoolScheduleDetailDay
    Inherits EntityObject

    '''<summary>
    '''Create a new FamilySchoolScheduleDetailDay object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateFamilySchoolScheduleDetailDay(ByVal id As Integer, ByVal familySchoolScheduleDetailID As Integer, ByVal dayID As Integer) As FamilySchoolScheduleDetailDay
        ' Every scalar column here is required, so the factory sets all three. Example:
        ' CreateFamilySchoolScheduleDetailDay(0, 4, 2) yields FamilySchoolScheduleDetailID 4 and
        ' DayID 2. The ID setter stays silent because 0 equals the field's default.
        Dim detailDay As New FamilySchoolScheduleDetailDay()

        detailDay.ID = id
        detailDay.FamilySchoolScheduleDetailID = familySchoolScheduleDetailID
        detailDay.DayID = dayID
        Return detailDay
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
            ' Reports only when the key actually changes. The context refuses key changes on an
            ' entity it already tracks, so set the key before attaching.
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
    Public Property FamilySchoolScheduleDetailID() As Integer
        Get
            Return Me._FamilySchoolScheduleDetailID
        End Get
        Set
            ' Parent detail key, reported even when the value is unchanged.
            Me.ReportPropertyChanging("FamilySchoolScheduleDetailID")
            Me._FamilySchoolScheduleDetailID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilySchoolScheduleDetailID")
        End Set
    End Property
    Private _FamilySchoolScheduleDetailID As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DayID() As Integer
        Get
            Return Me._DayID
        End Get
        Set
            ' Plain Integer with no range check in the setter; any value is stored as given.
            Me.ReportPropertyChanging("DayID")
            Me._DayID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DayID")
        End Set
    End Property
    Private _DayID As Integer

#Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilySchoolScheduleDetailDay_tblFamilySchoolScheduleDetail", "tblFamilySchoolScheduleDetail")>
    Public Property FamilySchoolScheduleDetail() As FamilySchoolScheduleDetail
        Get
            ' Returns the related detail, or Nothing when it is not loaded, attached or assigned.
            ' The association and role strings must match the model exactly, or the lookup fails
            ' at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolScheduleDetail)("CAREData.FK_tblFamilySchoolScheduleDetailDay_tblFamilySchoolScheduleDetail", "tblFamilySchoolScheduleDetail").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolScheduleDetail)("CAREData.FK_tblFamilySchoolScheduleDetailDay_tblFamilySchoolScheduleDetail", "tblFamilySchoolScheduleDetail").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilySchoolScheduleDetailReference() As EntityReference(Of FamilySchoolScheduleDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySchoolScheduleDetail)("CAREData.FK_tblFamilySchoolScheduleDetailDay_tblFamilySchoolScheduleDetail", "tblFamilySchoolScheduleDetail")
        End Get
        Set
            ' Nothing is ignored. A non-null reference is adopted through
            ' InitializeRelatedReference when a deserialized reference is reattached.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilySchoolScheduleDetail)("CAREData.FK_tblFamilySchoolScheduleDetailDay_tblFamilySchoolScheduleDetail", "tblFamilySchoolScheduleDetail", value)
            End If
        End Set
    End Property

#End Region

End Class

#End Region
