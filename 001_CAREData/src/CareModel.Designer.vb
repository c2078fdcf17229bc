Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyEmploymentSchedule"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyEmploymentSchedule
    Inherits EntityObject
    
    Private _ID As Integer
    Private _FamilyEmploymentID As Integer
    Private _EffectiveDate As Date
    Private _WeeklyHours As Nullable(Of Decimal)
    Private _Memo As String
    
    '''<summary>
    '''Create a new FamilyEmploymentSchedule object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyEmploymentID">Initial value of the FamilyEmploymentID property.</param>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    Public Shared Function CreateFamilyEmploymentSchedule(ByVal id As Integer, ByVal familyEmploymentID As Integer, ByVal effectiveDate As Date) As FamilyEmploymentSchedule
        Dim newSchedule As FamilyEmploymentSchedule = New FamilyEmploymentSchedule()
        newSchedule.ID = id
        newSchedule.FamilyEmploymentID = familyEmploymentID
        newSchedule.EffectiveDate = effectiveDate
        Return newSchedule
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyEmploymentID() As Integer
        Get
            Return Me._FamilyEmploymentID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyEmploymentID")
            Me._FamilyEmploymentID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyEmploymentID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WeeklyHours() As Nullable(Of Decimal)
        Get
            Return Me._WeeklyHours
        End Get
        Set
            Me.ReportPropertyChanging("WeeklyHours")
            Me._WeeklyHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyHours")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Memo() As String
        Get
            Return Me._Memo
        End Get
        Set
            Me.ReportPropertyChanging("Memo")
            Me._Memo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Memo")
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyEmploymentSchedule_tblFamilyEmployment", "FamilyEmployment")>  _
    Public Property FamilyEmployment() As FamilyEmployment
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmployment)("CAREData.FK_tblFamilyEmploymentSchedule_tblFamilyEmployment", "FamilyEmployment").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmployment)("CAREData.FK_tblFamilyEmploymentSchedule_tblFamilyEmployment", "FamilyEmployment").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyEmploymentReference() As EntityReference(Of FamilyEmployment)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmployment)("CAREData.FK_tblFamilyEmploymentSchedule_tblFamilyEmployment", "FamilyEmployment")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyEmployment)("CAREData.FK_tblFamilyEmploymentSchedule_tblFamilyEmployment", "FamilyEmployment", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "tblFamilyEmploymentScheduleDetail")>  _
    Public Property FamilyEmploymentScheduleDetails() As EntityCollection(Of FamilyEmploymentScheduleDetail)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEmploymentScheduleDetail)("CAREData.FK_tblFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "tblFamilyEmploymentScheduleDetail")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEmploymentScheduleDetail)("CAREData.FK_tblFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "tblFamilyEmploymentScheduleDetail", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "tmpFamilyEmploymentScheduleDetail")>  _
    Public Property FamilyEmploymentScheduleDetailsTemp() As EntityCollection(Of FamilyEmploymentScheduleDetailTemp)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEmploymentScheduleDetailTemp)("CAREData.FK_tmpFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "tmpFamilyEmploymentScheduleDetail")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEmploymentScheduleDetailTemp)("CAREData.FK_tmpFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "tmpFamilyEmploymentScheduleDetail", value)
            End If
        End Set
    End Property
End Class

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyEmploymentScheduleDetail"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyEmploymentScheduleDetail
    Inherits EntityObject
    
    Private _ID As Integer
    Private _FamilyEmploymentScheduleID As Integer
    Private _Variable As Boolean
    Private _StartTime As Nullable(Of Date)
    Private _StopTime As Nullable(Of Date)
    Private _Hours As Nullable(Of Decimal)
    Private _WeeklyHours As Nullable(Of Decimal)
    
    '''<summary>
    '''Create a new FamilyEmploymentScheduleDetail object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyEmploymentScheduleID">Initial value of the FamilyEmploymentScheduleID property.</param>
    '''<param name="variable">Initial value of the Variable property.</param>
    Public Shared Function CreateFamilyEmploymentScheduleDetail(ByVal id As Integer, ByVal familyEmploymentScheduleID As Integer, ByVal variable As Boolean) As FamilyEmploymentScheduleDetail
        Dim newDetail As FamilyEmploymentScheduleDetail = New FamilyEmploymentScheduleDetail()
        newDetail.ID = id
        newDetail.FamilyEmploymentScheduleID = familyEmploymentScheduleID
        newDetail.Variable = variable
        Return newDetail
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyEmploymentScheduleID() As Integer
        Get
            Return Me._FamilyEmploymentScheduleID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyEmploymentScheduleID")
            Me._FamilyEmploymentScheduleID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyEmploymentScheduleID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Variable() As Boolean
        Get
            Return Me._Variable
        End Get
        Set
            Me.ReportPropertyChanging("Variable")
            Me._Variable = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Variable")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartTime() As Nullable(Of Date)
        Get
            Return Me._StartTime
        End Get
        Set
            Me.ReportPropertyChanging("StartTime")
            Me._StartTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartTime")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopTime() As Nullable(Of Date)
        Get
            Return Me._StopTime
        End Get
        Set
            Me.ReportPropertyChanging("StopTime")
            Me._StopTime = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopTime")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Hours() As Nullable(Of Decimal)
        Get
            Return Me._Hours
        End Get
        Set
            Me.ReportPropertyChanging("Hours")
            Me._Hours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Hours")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WeeklyHours() As Nullable(Of Decimal)
        Get
            Return Me._WeeklyHours
        End Get
        Set
            Me.ReportPropertyChanging("WeeklyHours")
            Me._WeeklyHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeeklyHours")
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "FamilyEmploymentSchedule")>  _
    Public Property FamilyEmploymentSchedule() As FamilyEmploymentSchedule
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentSchedule)("CAREData.FK_tblFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "FamilyEmploymentSchedule").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentSchedule)("CAREData.FK_tblFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "FamilyEmploymentSchedule").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyEmploymentScheduleReference() As EntityReference(Of FamilyEmploymentSchedule)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentSchedule)("CAREData.FK_tblFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "FamilyEmploymentSchedule")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyEmploymentSchedule)("CAREData.FK_tblFamilyEmploymentScheduleDetail_tblFamilyEmploymentSchedule", "FamilyEmploymentSchedule", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyEmploymentScheduleDetailDay_tblFamilyEmploymentScheduleDetail", "tblFamilyEmploymentScheduleDetailDay")>  _
    Public Property FamilyEmploymentScheduleDetailDays() As EntityCollection(Of FamilyEmploymentScheduleDetailDay)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEmploymentScheduleDetailDay)("CAREData.FK_tblFamilyEmploymentScheduleDetailDay_tblFamilyEmploymentScheduleDetail", "tblFamilyEmploymentScheduleDetailDay")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEmploymentScheduleDetailDay)("CAREData.FK_tblFamilyEmploymentScheduleDetailDay_tblFamilyEmploymentScheduleDetail", "tblFamilyEmploymentScheduleDetailDay", value)
            End If
        End Set
    End Property
End Class

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyEmploymentScheduleDetailDay"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyEmploymentScheduleDetailDay
    Inherits EntityObject
    
    Private _ID As Integer
    Private _FamilyEmploymentScheduleDetailID As Integer
    Private _DayID as Integer
    
    '''<summary>
    '''Create a new FamilyEmploymentScheduleDetailDay object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyEmploymentScheduleDetailID">Initial value of the FamilyEmploymentScheduleDetailID property.</param>
    '''<param name="dayID">Initial value of the DayID property.</param>
    Public Shared Function CreateFamilyEmploymentScheduleDetailDay(ByVal id As Integer, ByVal familyEmploymentScheduleDetailID As Integer, ByVal dayID As Integer) As FamilyEmploymentScheduleDetailDay
        Dim newDay As FamilyEmploymentScheduleDetailDay = New FamilyEmploymentScheduleDetailDay()
        newDay.ID = id
        newDay.FamilyEmploymentScheduleDetailID = familyEmploymentScheduleDetailID
        newDay.DayID = dayID
        Return newDay
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyEmploymentScheduleDetailID() As Integer
        Get
            Return Me._FamilyEmploymentScheduleDetailID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyEmploymentScheduleDetailID")
            Me._FamilyEmploymentScheduleDetailID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyEmploymentScheduleDetailID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DayID() As Integer
        Get
            Return Me._DayID
        End Get
        Set
            Me.ReportPropertyChanging("DayID")
            Me._DayID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DayID")
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyEmploymentScheduleDetailDay_tblFamilyEmploymentScheduleDetail", "tblFamilyEmploymentScheduleDetail")>  _
    Public Property FamilyEmploymentScheduleDetail() As FamilyEmploymentScheduleDetail
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentScheduleDetail)("CAREData.FK_tblFamilyEmploymentScheduleDetailDay_tblFamilyEmploymentScheduleDetail", "tblFamilyEmploymentScheduleDetail").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentScheduleDetail)("CAREData.FK_tblFamilyEmploymentScheduleDetailDay_tblFamilyEmploymentScheduleDetail", "tblFamilyEmploymentScheduleDetail").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyEmploymentScheduleDetailReference() As EntityReference(Of FamilyEmploymentScheduleDetail)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentScheduleDetail)("CAREData.FK_tblFamilyEmploymentScheduleDetailDay_tblFamilyEmploymentScheduleDetail", "tblFamilyEmploymentScheduleDetail")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyEmploymentScheduleDetail)("CAREData.FK_tblFamilyEmploymentScheduleDetailDay_tblFamilyEmploymentScheduleDetail", "tblFamilyEmploymentScheduleDetail", value)
            End If
        End Set
    End Property
End Class

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyEmploymentScheduleDetailDayTemp"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyEmploymentScheduleDetailDayTemp
    Inherits EntityObject
    
    Private _ID As Integer
    Private _FamilyEmploymentScheduleDetailID As Integer
    Private _DayID as Integer
    
    '''<summary>
    '''Create a new FamilyEmploymentScheduleDetailDayTemp object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyEmploymentScheduleDetailID">Initial value of the FamilyEmploymentScheduleDetailID property.</param>
    '''<param name="dayID">Initial value of the DayID property.</param>
    Public Shared Function CreateFamilyEmploymentScheduleDetailDayTemp(ByVal id As Integer, ByVal familyEmploymentScheduleDetailID As Integer, ByVal dayID as Integer) As FamilyEmploymentScheduleDetailDayTemp
        Dim newDayTemp As FamilyEmploymentScheduleDetailDayTemp = New FamilyEmploymentScheduleDetailDayTemp()
        newDayTemp.ID = id
        newDayTemp.FamilyEmploymentScheduleDetailID = familyEmploymentScheduleDetailID
        newDayTemp.DayID = dayID
        Return newDayTemp
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyEmploymentScheduleDetailID() As Integer
        Get
            Return Me._FamilyEmploymentScheduleDetailID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyEmploymentScheduleDetailID")
            Me._FamilyEmploymentScheduleDetailID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyEmploymentScheduleDetailID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DayID() As Integer
        Get
            Return Me._DayID
        End Get
        Set
            Me.ReportPropertyChanging("DayID")
            Me._DayID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DayID")
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpFamilyEmploymentScheduleDetailDay_tmpFamilyEmploymentScheduleDetail", "tmpFamilyEmploymentScheduleDetail")>  _
    Public Property FamilyEmploymentScheduleDetailTemp() As FamilyEmploymentScheduleDetailTemp
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentScheduleDetailTemp)("CAREData.FK_tmpFamilyEmploymentScheduleDetailDay_tmpFamilyEmploymentScheduleDetail", "tmpFamilyEmploymentScheduleDetail").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentScheduleDetailTemp)("CAREData.FK_tmpFamilyEmploymentScheduleDetailDay_tmpFamilyEmploymentScheduleDetail", "tmpFamilyEmploymentScheduleDetail").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyEmploymentScheduleDetailTempReference() As EntityReference(Of FamilyEmploymentScheduleDetailTemp)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyEmploymentScheduleDetailTemp)("CAREData.FK_tmpFamilyEmploymentScheduleDetailDay_tmpFamilyEmploymentScheduleDetail", "tmpFamilyEmploymentScheduleDetail")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyEmploymentScheduleDetailTemp)("CAREData.FK_tmpFamilyEmploymentScheduleDetailDay_tmpFamilyEmploymentScheduleDetail", "tmpFamilyEmploymentScheduleDetail", value)
            End If
        End Set
    End Property
End Class
