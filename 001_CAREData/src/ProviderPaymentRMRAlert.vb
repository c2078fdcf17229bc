' Defines an Entity Framework entity for an alert tied to one provider and one child. Besides its
' integer key it holds an optional schedule ID, an optional date range, a description and
' entry/update audit fields. A caller creates it through the shared factory, which fills the
' required members, then assigns optional fields. Each setter wraps its field write in
' ReportPropertyChanging and ReportPropertyChanged so the ObjectContext change tracker can record
' the old and new value. It declares no navigation properties, so related rows are reached only
' through the raw ID values.
Option Strict Off

Imports System
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' These attributes bind the class to the conceptual model type CAREData.ProviderPaymentRMRAlert,
''' so the class and the model must be renamed together. IsReference:=True makes the DataContract
''' serializer write a shared instance once and refer back to it.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderPaymentRMRAlert")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class ProviderPaymentRMRAlert
    Inherits EntityObject

    ''' <summary>
    ''' Takes exactly the three members marked IsNullable:=False, so a new instance starts with
    ''' every required column set; the nullable members stay Nothing. Assigning through the
    ''' properties raises the change notifications even before the object is attached.
    ''' </summary>
    Public Shared Function CreateProviderPaymentRMRAlert(id As Integer, providerID As Integer, childID As Integer) As ProviderPaymentRMRAlert
        Dim newAlert As ProviderPaymentRMRAlert = New ProviderPaymentRMRAlert()
        newAlert.ID = id
        newAlert.ProviderID = providerID
        newAlert.ChildID = childID
        Return newAlert
    End Function

    ''' <summary>
    ''' Entity key. The setter reports a change only when the value differs, because the change
    ''' tracker rejects a new key on a tracked entity; the check lets code reassign the current
    ''' value without error.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                ' ReportPropertyChanging must run before the field write so the tracker can
                ' capture the original value, and ReportPropertyChanged after it; swapping them
                ' would lose the original value.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ' Unlike ID, this setter and the ones below report even when the new value equals the
            ' old one, so assigning the same value to a tracked entity can still mark the property
            ' modified.
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    <EdmScalarPropertyAttribute(IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ChildID() As Integer
        Get
            Return _ChildID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer

    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ScheduleID() As Nullable(Of Integer)
        Get
            Return _ScheduleID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Nullable(Of Integer)

    ''' <summary>
    ''' StartDate and StopDate are nullable and set independently; nothing here requires both to be
    ''' present or StopDate to fall after StartDate.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(value As String)
            ReportPropertyChanging("Description")
            ' The True argument tells SetValidValue that Nothing is allowed, matching
            ' IsNullable:=True; with False, assigning Nothing would throw.
            _Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    ''' <summary>
    ''' The audit fields are plain nullable columns that nothing in this class fills; callers must
    ''' set them before saving if they want them recorded.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EntryDate() As Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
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
    Private _EntryUserID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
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
    Private _UpdateUserID As Nullable(Of Integer)

End Class
