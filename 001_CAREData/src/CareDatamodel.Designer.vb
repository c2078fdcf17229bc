Option Strict Off
Option Explicit On

Imports System.Data.Entity.Core.Objects.DataClasses

<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyServiceNeedContact"), Global.System.Serializable(), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class FamilyServiceNeedContact
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new FamilyServiceNeedContact object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyServiceNeedID">Initial value of the FamilyServiceNeedID property.</param>
    '''<param name="phoneNumber">Initial value of the PhoneNumber property.</param>
    '''<param name="commTypeID">Initial value of the CommTypeID property.</param>
    Public Shared Function CreateFamilyServiceNeedContact(id As Integer, familyServiceNeedID As Integer, phoneNumber As String, commTypeID As Byte) As FamilyServiceNeedContact
        Dim familyServiceNeedContact As New FamilyServiceNeedContact()
        familyServiceNeedContact.ID = id
        familyServiceNeedContact.FamilyServiceNeedID = familyServiceNeedID
        familyServiceNeedContact.PhoneNumber = phoneNumber
        familyServiceNeedContact.CommTypeID = commTypeID
        Return familyServiceNeedContact
    End Function

    #End Region
    #Region "Primitive Properties"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
    Public Property FamilyServiceNeedID As Integer
        Get
            Return _FamilyServiceNeedID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyServiceNeedID")
            _FamilyServiceNeedID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyServiceNeedID")
        End Set
    End Property
    Private _FamilyServiceNeedID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
    Public Property PhoneNumber As String
        Get
            Return _PhoneNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("PhoneNumber")
            _PhoneNumber = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("PhoneNumber")
        End Set
    End Property
    Private _PhoneNumber As String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Extension As String
        Get
            Return _Extension
        End Get
        Set(value As String)
            ReportPropertyChanging("Extension")
            _Extension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Extension")
        End Set
    End Property
    Private _Extension As String

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
    Public Property CommTypeID As Byte
        Get
            Return _CommTypeID
        End Get
        Set(value As Byte)
            ReportPropertyChanging("CommTypeID")
            _CommTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CommTypeID")
        End Set
    End Property
    Private _CommTypeID As Byte

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property UpdateUserID As Global.System.Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Integer)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property UpdateDate As Global.System.Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Date)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property EntryUserID As Global.System.Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Integer)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property EntryDate As Global.System.Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Date)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property ContactName As String
        Get
            Return _ContactName
        End Get
        Set(value As String)
            ReportPropertyChanging("ContactName")
            _ContactName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContactName")
        End Set
    End Property
    Private _ContactName As String

    #End Region
    #Region "Navigation Properties"

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMember(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyServiceNeedContacts_tlkpCommunicationType", "ContactType")> _
    Public Property ContactType As ContactType
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyServiceNeedContacts_tlkpCommunicationType", "ContactType").Value
        End Get
        Set(value As ContactType)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyServiceNeedContacts_tlkpCommunicationType", "ContactType").Value = value
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMember(), Global.System.ComponentModel.Browsable(False)> _
    Public Property ContactTypeReference As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ContactType)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyServiceNeedContacts_tlkpCommunicationType", "ContactType")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ContactType))
            If (Not value Is Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ContactType)("CAREData.FK_tlnkFamilyServiceNeedContacts_tlkpCommunicationType", "ContactType", value)
            End If
        End Set
    End Property
    #End Region

End Class
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyServiceNeedSchedule"), Global.System.Serializable(), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class FamilyServiceNeedSchedule
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new FamilyServiceNeedSchedule object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyServiceNeedID">Initial value of the FamilyServiceNeedID property.</param>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    Public Shared Function CreateFamilyServiceNeedSchedule(id As Integer, familyServiceNeedID As Integer, effectiveDate As Date) As FamilyServiceNeedSchedule
        Dim familyServiceNeedSchedule As New FamilyServiceNeedSchedule()
        familyServiceNeedSchedule.ID = id
        familyServiceNeedSchedule.FamilyServiceNeedID = familyServiceNeedID
        familyServiceNeedSchedule.EffectiveDate = effectiveDate
        Return familyServiceNeedSchedule
    End Function

    #End Region
    #Region "Primitive Properties"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
    Public Property FamilyServiceNeedID As Integer
        Get
            Return _FamilyServiceNeedID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyServiceNeedID")
            _FamilyServiceNeedID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyServiceNeedID")
        End Set
    End Property
    Private _FamilyServiceNeedID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
    Public Property EffectiveDate As Date
        Get
            Return _EffectiveDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property WeeklyHours As Global.System.Nullable(Of Decimal)
        Get
            Return _WeeklyHours
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("WeeklyHours")
            _WeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHours")
        End Set
    End Property
    Private _WeeklyHours As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Memo As String
        Get
            Return _Memo
        End Get
        Set(value As String)
            ReportPropertyChanging("Memo")
            _Memo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Memo")
        End Set
    End Property
    Private _Memo As String

    #End Region
    #Region "Navigation Properties"

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMember(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyServiceNeedSchedule_tblFamilyServiceNeed", "tblFamilyServiceNeed")> _
    Public Property FamilyServiceNeed As FamilyServiceNeed
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeedSchedule_tblFamilyServiceNeed", "tblFamilyServiceNeed").Value
        End Get
        Set(value As FamilyServiceNeed)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeedSchedule_tblFamilyServiceNeed", "tblFamilyServiceNeed").Value = value
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMember(), Global.System.ComponentModel.Browsable(False)> _
    Public Property FamilyServiceNeedReference As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyServiceNeed)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeedSchedule_tblFamilyServiceNeed", "tblFamilyServiceNeed")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyServiceNeed))
            If (Not value Is Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeedSchedule_tblFamilyServiceNeed", "tblFamilyServiceNeed", value)
            End If
        End Set
    End Property
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMember(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyServiceNeedScheduleDetail_tblFamilyServiceNeedSchedule", "tblFamilyServiceNeedScheduleDetail")> _
    Public Property tblFamilyServiceNeedScheduleDetails As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FamilyServiceNeedScheduleDetail)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyServiceNeedScheduleDetail)("CAREData.FK_tblFamilyServiceNeedScheduleDetail_tblFamilyServiceNeedSchedule", "tblFamilyServiceNeedScheduleDetail")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FamilyServiceNeedScheduleDetail))
            If (Not value Is Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyServiceNeedScheduleDetail)("CAREData.FK_tblFamilyServiceNeedScheduleDetail_tblFamilyServiceNeedSchedule", "tblFamilyServiceNeedScheduleDetail", value)
            End If
        End Set
    End Property

    #End Region

End Class
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyServiceNeedScheduleDetail"), Global.System.Serializable(), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class FamilyServiceNeedScheduleDetail
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new FamilyServiceNeedScheduleDetail object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyServiceNeedScheduleID">Initial value of the FamilyServiceNeedScheduleID property.</param>
    '''<param name="variable">Initial value of the Variable property.</param>
    Public Shared Function CreateFamilyServiceNeedScheduleDetail(id As Integer, familyServiceNeedScheduleID As Integer, variable As Boolean) As FamilyServiceNeedScheduleDetail
        Dim familyServiceNeedScheduleDetail As New FamilyServiceNeedScheduleDetail()
        familyServiceNeedScheduleDetail.ID = id
        familyServiceNeedScheduleDetail.FamilyServiceNeedScheduleID = familyServiceNeedScheduleID
        familyServiceNeedScheduleDetail.Variable = variable
        Return familyServiceNeedScheduleDetail
    End Function

    #End Region
    #Region "Primitive Properties"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
    Public Property FamilyServiceNeedScheduleID As Integer
        Get
            Return _FamilyServiceNeedScheduleID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyServiceNeedScheduleID")
            _FamilyServiceNeedScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyServiceNeedScheduleID")
        End Set
    End Property
    Private _FamilyServiceNeedScheduleID As Integer

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Variable As Boolean
        Get
            Return _Variable
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Variable")
            _Variable = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Variable")
        End Set
    End Property
    Private _Variable As Boolean

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property StartTime As Global.System.Nullable(Of Date)
        Get
            Return _StartTime
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("StartTime")
            _StartTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartTime")
        End Set
    End Property
    Private _StartTime As Global.System.Nullable(Of Date)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property StopTime As Global.System.Nullable(Of Date)
        Get
            Return _StopTime
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("StopTime")
            _StopTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopTime")
        End Set
    End Property
    Private _StopTime As Global.System.Nullable(Of Date)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Hours As Global.System.Nullable(Of Decimal)
        Get
            Return _Hours
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("Hours")
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property WeeklyHours As Global.System.Nullable(Of Decimal)
        Get
            Return _WeeklyHours
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ReportPropertyChanging("WeeklyHours")
            _WeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHours")
        End Set
    End Property
    Private _WeeklyHours As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Sunday As Global.System.Nullable(Of Boolean)
        Get
            Return _Sunday
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("Sunday")
            _Sunday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Sunday")
        End Set
    End Property
    Private _Sunday As Global.System.Nullable(Of Boolean)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Monday As Global.System.Nullable(Of Boolean)
        Get
            Return _Monday
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("Monday")
            _Monday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Monday")
        End Set
    End Property
    Private _Monday As Global.System.Nullable(Of Boolean)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Tuesday As Global.System.Nullable(Of Boolean)
        Get
            Return _Tuesday
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("Tuesday")
            _Tuesday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Tuesday")
        End Set
    End Property
    Private _Tuesday As Global.System.Nullable(Of Boolean)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Wednesday As Global.System.Nullable(Of Boolean)
        Get
            Return _Wednesday
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("Wednesday")
            _Wednesday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Wednesday")
        End Set
    End Property
    Private _Wednesday As Global.System.Nullable(Of Boolean)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Thursday As Global.System.Nullable(Of Boolean)
        Get
            Return _Thursday
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("Thursday")
            _Thursday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Thursday")
        End Set
    End Property
    Private _Thursday As Global.System.Nullable(Of Boolean)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Friday As Global.System.Nullable(Of Boolean)
        Get
            Return _Friday
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("Friday")
            _Friday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Friday")
        End Set
    End Property
    Private _Friday As Global.System.Nullable(Of Boolean)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property Saturday As Global.System.Nullable(Of Boolean)
        Get
            Return _Saturday
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("Saturday")
            _Saturday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Saturday")
        End Set
    End Property
    Private _Saturday As Global.System.Nullable(Of Boolean)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property StartTravelTimeMinutes As Global.System.Nullable(Of Integer)
        Get
            Return _StartTravelTimeMinutes
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("StartTravelTimeMinutes")
            _StartTravelTimeMinutes = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartTravelTimeMinutes")
        End Set
    End Property
    Private _StartTravelTimeMinutes As Global.System.Nullable(Of Integer)

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
    Public Property EndTravelTimeMinutes As Global.System.Nullable(Of Integer)
        Get
            Return _EndTravelTimeMinutes
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("EndTravelTimeMinutes")
            _EndTravelTimeMinutes = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EndTravelTimeMinutes")
        End Set
    End Property
    Private _EndTravelTimeMinutes As Global.System.Nullable(Of Integer)

    #End Region
    #Region "Navigation Properties"

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMember(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyServiceNeedScheduleDetail_tblFamilyServiceNeedSchedule", "FamilyServiceNeedSchedule")> _
    Public Property tblFamilyServiceNeedSchedule As FamilyServiceNeedSchedule
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyServiceNeedSchedule)("CAREData.FK_tblFamilyServiceNeedScheduleDetail_tblFamilyServiceNeedSchedule", "FamilyServiceNeedSchedule").Value
        End Get
        Set(value As FamilyServiceNeedSchedule)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyServiceNeedSchedule)("CAREData.FK_tblFamilyServiceNeedScheduleDetail_tblFamilyServiceNeedSchedule", "FamilyServiceNeedSchedule").Value = value
        End Set
    End Property
    <Global.System.Runtime.Serialization.DataMember(), Global.System.ComponentModel.Browsable(False)> _
    Public Property tblFamilyServiceNeedScheduleReference As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyServiceNeedSchedule)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyServiceNeedSchedule)("CAREData.FK_tblFamilyServiceNeedScheduleDetail_tblFamilyServiceNeedSchedule", "FamilyServiceNeedSchedule")
        End Get
        Set(value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyServiceNeedSchedule))
            If (Not value Is Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyServiceNeedSchedule)("CAREData.FK_tblFamilyServiceNeedScheduleDetail_tblFamilyServiceNeedSchedule", "FamilyServiceNeedSchedule", value)
            End If
        End Set
    End Property

    #End Region

End Class
