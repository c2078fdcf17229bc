Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeQueueItem")> _
<DataContractAttribute(IsReference:=True)> _
Public Class FamilyFeeQueueItem
    Inherits EntityObject
    Public Shared Function CreateFamilyFeeQueueItem(ByVal id As Int32, ByVal userID As Int32, ByVal familyID As Int32, ByVal childID As Int32, ByVal programID As Int32, ByVal startDate As Date, ByVal stopDate As Date, ByVal paymentTypeID As Int32, ByVal rateTypeID As Int32, ByVal careTimeID As Int32, ByVal rate As Decimal, ByVal units As Decimal, ByVal total As Decimal) As FamilyFeeQueueItem
        Dim familyFeeQueueItem As New FamilyFeeQueueItem()
        familyFeeQueueItem.ID = id
        familyFeeQueueItem.UserID = userID
        familyFeeQueueItem.FamilyID = familyID
        familyFeeQueueItem.ChildID = childID
        familyFeeQueueItem.ProgramID = programID
        familyFeeQueueItem.StartDate = startDate
        familyFeeQueueItem.StopDate = stopDate
        familyFeeQueueItem.PaymentTypeID = paymentTypeID
        familyFeeQueueItem.RateTypeID = rateTypeID
        familyFeeQueueItem.CareTimeID = careTimeID
        familyFeeQueueItem.Rate = rate
        familyFeeQueueItem.Units = units
        familyFeeQueueItem.Total = total
        Return familyFeeQueueItem
    End Function
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID() As Int32
        Get
            Return _ID
        End Get
        Set(ByVal value As Int32)
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property UserID() As Int32
        Get
            Return _UserID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property FamilyID() As Int32
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ChildID() As Int32
        Get
            Return _ChildID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ProgramID() As Int32
        Get
            Return _ProgramID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ProviderID() As Nullable(Of Int32)
        Get
            Return _ProviderID
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Nullable(Of Int32)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property StartDate() As Date
        Get
            Return _StartDate
        End Get
        Set(ByVal value As Date)
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Date
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property StopDate() As Date
        Get
            Return _StopDate
        End Get
        Set(ByVal value As Date)
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Date
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property PaymentTypeID() As Int32
        Get
            Return _PaymentTypeID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("PaymentTypeID")
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property RateTypeID() As Int32
        Get
            Return _RateTypeID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property CareTimeID() As Int32
        Get
            Return _CareTimeID
        End Get
        Set(ByVal value As Int32)
            ReportPropertyChanging("CareTimeID")
            _CareTimeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Rate() As Decimal
        Get
            Return _Rate
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("Rate")
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property
    Private _Rate As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Units() As Decimal
        Get
            Return _Units
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("Units")
            _Units = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Units")
        End Set
    End Property
    Private _Units As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Total() As Decimal
        Get
            Return _Total
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("Total")
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
    Private _Total As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property QueueSubmissionDate() As Nullable(Of Date)
        Get
            Return _QueueSubmissionDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("QueueSubmissionDate")
            _QueueSubmissionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("QueueSubmissionDate")
        End Set
    End Property
    Private _QueueSubmissionDate As Nullable(Of Date)

    <XmlIgnoreAttribute(), SoapIgnore(), DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tblChild", "Child")> _
    Public Property Child() As Child
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeQueue_tblChild", "Child").Value
        End Get
        Set(ByVal value As Child)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeQueue_tblChild", "Child").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeQueue_tblChild", "Child")
        End Get
        Set(ByVal value As EntityReference(Of Child))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeQueue_tblChild", "Child", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnore(), DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tblFamily", "Family")> _
    Public Property Family() As Family
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeQueue_tblFamily", "Family").Value
        End Get
        Set(ByVal value As Family)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeQueue_tblFamily", "Family").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeQueue_tblFamily", "Family")
        End Get
        Set(ByVal value As EntityReference(Of Family))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeQueue_tblFamily", "Family", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnore(), DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tblProgram", "Program")> _
    Public Property Program() As Program
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeQueue_tblProgram", "Program").Value
        End Get
        Set(ByVal value As Program)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeQueue_tblProgram", "Program").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeQueue_tblProgram", "Program")
        End Get
        Set(ByVal value As EntityReference(Of Program))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeQueue_tblProgram", "Program", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnore(), DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tblProvider", "Provider")> _
    Public Property Provider() As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeQueue_tblProvider", "Provider").Value
        End Get
        Set(ByVal value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeQueue_tblProvider", "Provider").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeQueue_tblProvider", "Provider")
        End Get
        Set(ByVal value As EntityReference(Of Provider))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeQueue_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnore(), DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tlkpCareTime", "CareTime")> _
    Public Property CareTime() As CareTime
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeQueue_tlkpCareTime", "CareTime").Value
        End Get
        Set(ByVal value As CareTime)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeQueue_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property CareTimeReference() As EntityReference(Of CareTime)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeQueue_tlkpCareTime", "CareTime")
        End Get
        Set(ByVal value As EntityReference(Of CareTime))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeQueue_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnore(), DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tlkpPaymentType", "PaymentType")> _
    Public Property PaymentType() As PaymentType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeQueue_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(ByVal value As PaymentType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeQueue_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeQueue_tlkpPaymentType", "PaymentType")
        End Get
        Set(ByVal value As EntityReference(Of PaymentType))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeQueue_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnore(), DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tlkpRateType", "RateType")> _
    Public Property RateType() As RateType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeQueue_tlkpRateType", "RateType").Value
        End Get
        Set(ByVal value As RateType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeQueue_tlkpRateType", "RateType").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeQueue_tlkpRateType", "RateType")
        End Get
        Set(ByVal value As EntityReference(Of RateType))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeQueue_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnore(), DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tlkpUser", "User")> _
    Public Property User() As User
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFamilyFeeQueue_tlkpUser", "User").Value
        End Get
        Set(ByVal value As User)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFamilyFeeQueue_tlkpUser", "User").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFamilyFeeQueue_tlkpUser", "User")
        End Get
        Set(ByVal value As EntityReference(Of User))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblFamilyFeeQueue_tlkpUser", "User", value)
            End If
        End Set
    End Property

End Class
