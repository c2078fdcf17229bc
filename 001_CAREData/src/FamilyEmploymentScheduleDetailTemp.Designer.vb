Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


#Region "Entities"
<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyEmploymentScheduleDetailTemp")>
<Serializable(), DataContract(IsReference:=True)>
Public Class FamilyEmploymentScheduleDetailTemp
Inherits EntityObject

#Region "Factory Method"
''' <summary>
''' Create a new FamilyEmploymentScheduleDetailTemp object.
''' </summary>
''' <param name="id">Initial value of the ID property.</param>
''' <param name="familyEmploymentScheduleID">Initial value of the FamilyEmploymentScheduleID property.</param>
''' <param name="variable">Initial value of the Variable property.</param>
Public Shared Function CreateFamilyEmploymentScheduleDetailTemp(ByVal id As Integer, ByVal familyEmploymentScheduleID As Integer, ByVal variable As Boolean) As FamilyEmploymentScheduleDetailTemp
    Dim familyEmploymentScheduleDetailTemp As New FamilyEmploymentScheduleDetailTemp()
    familyEmploymentScheduleDetailTemp.ID = id
    familyEmploymentScheduleDetailTemp.FamilyEmploymentScheduleID = familyEmploymentScheduleID
    familyEmploymentScheduleDetailTemp.Variable = variable
    Return familyEmploymentScheduleDetailTemp
End Function

#End Region

#Region "Primitive Properties"

<EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
<DataMemberAttribute()>
Public Property ID() As Integer
    Get
        Return Me._ID
    End Get
    Set(value As Integer)   
        If Me._ID <> value Then
            Me.ReportPropertyChanging("ID")
            Me._ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ID")
        End If
    End Set
End Property
Private _ID As Integer

<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
<DataMemberAttribute()>
Public Property SourceFamilyEmploymentScheduleDetailID() As Nullable(Of Integer)
    Get
        Return Me._SourceFamilyEmploymentScheduleDetailID
    End Get
    Set(value As Nullable(Of Integer))   
        Me.ReportPropertyChanging("SourceFamilyEmploymentScheduleDetailID")
        Me._SourceFamilyEmploymentScheduleDetailID = StructuralObject.SetValidValue(value)
        Me.ReportPropertyChanged("SourceFamilyEmploymentScheduleDetailID")
    End Set
End Property
Private _SourceFamilyEmploymentScheduleDetailID As Nullable(Of Integer)

<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
<DataMemberAttribute()>
Public Property FamilyEmploymentScheduleID() As Integer
    Get
        Return Me._FamilyEmploymentScheduleID
    End Get
    Set(value As Integer)   
        Me.ReportPropertyChanging("FamilyEmploymentScheduleID")
        Me._FamilyEmploymentScheduleID = StructuralObject.SetValidValue(value)
        Me.ReportPropertyChanged("FamilyEmploymentScheduleID")
    End Set
End Property
Private _FamilyEmploymentScheduleID As Integer

<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
<DataMemberAttribute()>
Public Property Variable() As Boolean
    Get
        Return Me._Variable
    End Get
    Set(value As Boolean)   
        Me.ReportPropertyChanging("Variable")
        Me._Variable = StructuralObject.SetValidValue(value)
        Me.ReportPropertyChanged("Variable")
    End Set
End Property
Private _Variable As Boolean

<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
<DataMemberAttribute()>
Public Property StartTime() As Nullable(Of Date)
    Get
        Return Me._StartTime
    End Get
    Set(value As Nullable(Of Date))   
        Me.ReportPropertyChanging("StartTime")
        Me._StartTime = StructuralObject.SetValidValue(value)
        Me.ReportPropertyChanged("StartTime")
    End Set
End Property
Private _StartTime As Nullable(Of Date)

<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
<DataMemberAttribute()>
Public Property StopTime() As Nullable(Of Date)
    Get
        Return Me._StopTime
    End Get
    Set(value As Nullable(Of Date))   
        Me.ReportPropertyChanging("StopTime")
        Me._StopTime = StructuralObject.SetValidValue(value)
        Me.ReportPropertyChanged("StopTime")
    End Set
End Property
Private _StopTime As Nullable(Of Date)

<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
<DataMemberAttribute()>
Public Property Hours() As Nullable(Of Decimal)
    Get
        Return Me._Hours
    End Get
    Set(value As Nullable(Of Decimal))   
        Me.ReportPropertyChanging("Hours")
        Me._Hours = StructuralObject.SetValidValue(value)
        Me.ReportPropertyChanged("Hours")
    End Set
End Property
Private _Hours As Nullable(Of Decimal)

<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
<DataMemberAttribute()>
Public Property WeeklyHours() As Nullable(Of Decimal)
    Get
        Return Me._WeeklyHours
    End Get
    Set(value As Nullable(Of Decimal))   
        Me.ReportPropertyChanging("WeeklyHours")
        Me._WeeklyHours = StructuralObject.SetValidValue(value)
        Me.ReportPropertyChanged("WeeklyHours")
    End Set
End Property
Private _WeeklyHours As Nullable(Of Decimal)

#End Region

#Region "Navigation Properties"

<XmlIgnore>
<SoapIgnore>
<DataMemberAttribute()>
<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "FamilyEmploymentSchedule")>
Public Property FamilyEmploymentSchedule() As FamilyEmploymentSchedule
    Get
        Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentSchedule)("CAREData.FK_tmpFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "FamilyEmploymentSchedule").Value
    End Get
    Set(value As FamilyEmploymentSchedule)
        CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentSchedule)("CAREData.FK_tmpFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "FamilyEmploymentSchedule").Value = value
    End Set
End Property

<Browsable(False)>
<DataMemberAttribute()>
Public Property FamilyEmploymentScheduleReference() As EntityReference(Of FamilyEmploymentSchedule)
    Get
        Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentSchedule)("CAREData.FK_tmpFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "FamilyEmploymentSchedule")
    End Get
    Set(value As EntityReference(Of FamilyEmploymentSchedule))
        If value IsNot Nothing Then
            CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyEmploymentSchedule)("CAREData.FK_tmpFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "FamilyEmploymentSchedule", value)
        End If
    End Set
End Property

<XmlIgnore>
<SoapIgnore>
<DataMemberAttribute()>
<EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpFamilyEmploymentScheduleDetailDay_tmpFamilyEmploymentScheduleDetail", "tmpFamilyEmploymentScheduleDetailDay")>
Public Property FamilyEmploymentScheduleDetailDaysTemp() As EntityCollection(Of FamilyEmploymentScheduleDetailDayTemp)
    Get
        Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEmploymentScheduleDetailDayTemp)("CAREData.FK_tmpFamilyEmploymentScheduleDetailDay_tmpFamilyEmploymentScheduleDetail", "tmpFamilyEmploymentScheduleDetailDay")
    End Get
    Set(value As EntityCollection(Of FamilyEmploymentScheduleDetailDayTemp))
        If value IsNot Nothing Then
            CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEmploymentScheduleDetailDayTemp)("CAREData.FK_tmpFamilyEmploymentScheduleDetailDay_tmpFamilyEmploymentScheduleDetail", "tmpFamilyEmploymentScheduleDetailDay", value)
        End If
    End Set
End Property

#End Region
Private _Sunday As Boolean


Public Property Sunday As Boolean
Get
    Return _Sunday
End Get
Set(value As Boolean)
    _Sunday = value
End Set
End Property
Private _Monday As Boolean


Public Property Monday As Boolean
Get
    Return _Monday
End Get
Set(value As Boolean)
    _Monday = value
End Set
End Property
Private _Tuesday As Boolean


Public Property Tuesday As Boolean
Get
    Return _Tuesday
End Get
Set(value As Boolean)
    _Tuesday = value
End Set
End Property
Private _Wednesday As Boolean


Public Property Wednesday As Boolean
Get
    Return _Wednesday
End Get
Set(value As Boolean)
    _Wednesday = value
End Set
End Property
Private _Thursday As Boolean


Public Property Thursday As Boolean
Get
    Return _Thursday
End Get
Set(value As Boolean)
    _Thursday = value
End Set
End Property
Private _Friday As Boolean


Public Property Friday As Boolean
Get
    Return _Friday
End Get
Set(value As Boolean)
    _Friday = value
End Set
End Property
Private _Saturday As Boolean


Public Property Saturday As Boolean
Get
    Return _Saturday
End Get
Set(value As Boolean)
    _Saturday = value
End Set
End Property

Public Sub InitializeDays()
Me.Sunday = GetDay(1)
Me.Monday = GetDay(2)
Me.Tuesday = GetDay(3)
Me.Wednesday = GetDay(4)
Me.Thursday = GetDay(5)
Me.Friday = GetDay(6)
Me.Saturday = GetDay(7)
End Sub

Private Function GetDay(dayID As Byte) As Boolean
Return (From d As FamilyEmploymentScheduleDetailDayTemp In Me.FamilyEmploymentScheduleDetailDaysTemp
        Where d.DayID = dayID).FirstOrDefault() IsNot Nothing
End Function

''' <summary>
''' Makes sure the times are Date=1/1/1900
''' </summary>
Public Sub FixTimes()
If Me.StartTime.HasValue Then
    Me.StartTime = FixTime(Me.StartTime.Value)
End If
If Me.StopTime.HasValue Then
    Me.StopTime = FixTime(Me.StopTime.Value)
End If
End Sub

Private Function FixTime(time As Date) As Date
Dim timeString As String = time.ToString()
If timeString IsNot Nothing Or timeString <> "" Then
    Return New Date(1900, 1, 1, Date.Parse(timeString).Hour, Date.Parse(timeString).Minute, Date.Parse(timeString).Second)
Else
    Return Nothing
End If
End Function

End Class
#End Region
