' Maps a waived-fee record for one child under one provider to an Entity Framework entity. The
' record has a required start-to-stop date range and optional care-time, rate-type, amount and
' byte-valued columns. The shared factory fills the five non-nullable members, and each scalar
' setter brackets its write with ReportPropertyChanging and ReportPropertyChanged for the
' ObjectContext change tracker. Four relationship pairs follow. In each pair, a navigation
' property returns the related entity and a Reference property exposes the EntityReference itself.
' Both members of a pair go through the RelationshipManager with the same relationship and role
' strings, which must agree with each other and with the model.
Option Strict Off

Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Binds the class to the model type CAREData.ProviderPaymentWaivedDelinquentFee. Serializable
''' allows binary serialization. IsReference:=True lets DataContract serialization keep shared and
''' circular references among the related entities below.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderPaymentWaivedDelinquentFee")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class ProviderPaymentWaivedDelinquentFee
    Inherits EntityObject

    ''' <summary>
    ''' Requires all five IsNullable:=False members, including both dates. Date is a value type, so
    ''' an unassigned StartDate or StopDate would read as 1/1/0001 rather than as missing; requiring
    ''' them here avoids that.
    ''' </summary>
    Public Shared Function CreateProviderPaymentWaivedDelinquentFee(id As Integer, childID As Integer, providerID As Integer, startDate As Date, stopDate As Date) As ProviderPaymentWaivedDelinquentFee
        Dim newWaivedFee As ProviderPaymentWaivedDelinquentFee = New ProviderPaymentWaivedDelinquentFee()
        newWaivedFee.ID = id
        newWaivedFee.ChildID = childID
        newWaivedFee.ProviderID = providerID
        newWaivedFee.StartDate = startDate
        newWaivedFee.StopDate = stopDate
        Return newWaivedFee
    End Function

    ''' <summary>
    ''' Key property. It reports only on an actual change, since the change tracker rejects a new
    ''' key on a tracked entity; reassigning the same value passes without error.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If (_ID <> value) Then
                ' Changing is reported before the write so the tracker can capture the original
                ' value, and Changed after it.
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ChildID() As Integer
        Get
            Return _ChildID
        End Get
        Set(value As Integer)
            ' This setter and the later scalar setters have no equality check, so assigning the
            ' current value to a tracked entity can still mark it modified.
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer

    <EdmScalarPropertyAttribute(IsNullable:=False)> _
    <DataMemberAttribute()> _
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
    Private _ProviderID As Integer

    ''' <summary>
    ''' Both dates are required here. No check enforces StartDate &lt;= StopDate, so a reversed
    ''' range is stored as given.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property StartDate() As Date
        Get
            Return _StartDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Date

    <EdmScalarPropertyAttribute(IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property StopDate() As Date
        Get
            Return _StopDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Date

    ''' <summary>
    ''' Optional columns; Nothing is written as a database null. They are plain integers and are not
    ''' checked here against the CareTime and RateType relationships declared below.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CareTimeID() As Nullable(Of Integer)
        Get
            Return _CareTimeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("CareTimeID")
            _CareTimeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property RateTypeID() As Nullable(Of Integer)
        Get
            Return _RateTypeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Nullable(Of Integer)

    ''' <summary>
    ''' Nullable Decimal keeps an absent amount (Nothing) distinct from zero, so code that totals
    ''' these records must decide how to treat Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Amount() As Nullable(Of Decimal)
        Get
            Return _Amount
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Amount")
            _Amount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Amount")
        End Set
    End Property
    Private _Amount As Nullable(Of Decimal)

    ''' <summary>
    ''' Holds Nothing or a byte from 0 to 255. SetValidValue accepts any of these, because the
    ''' column is declared nullable.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property WaivedDelinquentFee() As Nullable(Of Byte)
        Get
            Return _WaivedDelinquentFee
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("WaivedDelinquentFee")
            _WaivedDelinquentFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WaivedDelinquentFee")
        End Set
    End Property
    Private _WaivedDelinquentFee As Nullable(Of Byte)


    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related Child out of XML and SOAP output, while DataMember
    ''' keeps it in DataContract output. The getter returns the EntityReference's Value, which is
    ''' Nothing when no Child is related or the relationship has not been loaded.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentWaivedDelinquentFee_tblChild", "Child")> _
    Public Property Child() As Child
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning Nothing removes the relationship; assigning an entity replaces any current
            ' one through the same EntityReference.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblChild", "Child").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself, for Load, IsLoaded or EntityKey. Browsable(False) hides
    ''' it from designer property grids.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' A Nothing assignment is ignored and the existing reference stays. A non-null one,
            ' such as one rebuilt by DataContract deserialization, is wired into this entity's
            ' RelationshipManager under the same relationship and role names the getter uses.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblChild", "Child", value)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Same pattern as the Child pair, over the provider relationship. The relationship string in
    ''' the attribute and in both accessors must match the model.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentWaivedDelinquentFee_tblProvider", "Provider")> _
    Public Property Provider() As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblProvider", "Provider").Value = value
        End Set
    End Property
    ''' <summary>
    ''' EntityReference for the provider relationship, hidden from property grids; use it to load or
    ''' inspect the provider's key.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            ' Nothing is ignored. Otherwise the reference is attached under the provider
            ' relationship and role names.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblProvider", "Provider", value)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Navigation to the care-time lookup entity. Value is Nothing when no care time is related or
    ''' it has not been loaded, and assigning Nothing clears it.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentWaivedDelinquentFee_tlkpCareTime", "CareTime")> _
    Public Property CareTime() As CareTime
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpCareTime", "CareTime").Value
        End Get
        Set(value As CareTime)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property
    ''' <summary>
    ''' EntityReference for the care-time relationship, with the same role name as the navigation
    ''' property above.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property CareTimeReference() As EntityReference(Of CareTime)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpCareTime", "CareTime")
        End Get
        Set(value As EntityReference(Of CareTime))
            ' Nothing leaves the current reference in place.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Navigation to the rate-type lookup entity. It follows the same get/set rules as the other
    ''' navigation properties, under its own relationship name.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentWaivedDelinquentFee_tlkpRateType", "RateType")> _
    Public Property RateType() As RateType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpRateType", "RateType").Value
        End Get
        Set(value As RateType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpRateType", "RateType").Value = value
        End Set
    End Property
    ''' <summary>
    ''' EntityReference for the rate-type relationship. This is the last of the four pairs, and the
    ''' string must match the RateType attribute above.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpRateType", "RateType")
        End Get
        Set(value As EntityReference(Of RateType))
            ' Nothing is ignored. A non-null reference is initialized under the rate-type
            ' relationship and role names.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property

End Class
