' Defines an Entity Framework entity for one fee line: start and stop dates, rate, units, total
' and a set of foreign-key IDs. Each foreign key is paired with a navigation property that reaches
' the related entity through the relationship manager. Scalar setters wrap each field write in
' ReportPropertyChanging and ReportPropertyChanged so the object context records the edit. The
' factory method fills every non-nullable column in one call. Each navigation comes as a pair: a
' value property that reads or replaces the related entity, and a hidden EntityReference property
' that serialization uses to carry the reference itself.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes the data-contract serializer preserve object identity, so an entry and
''' its related entities can point back at each other without being written twice or looping.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyFeeEntry")>
<DataContract(IsReference:=True)>
Public Class FamilyFeeEntry
    Inherits EntityObject
    ''' <summary>
    ''' Sets exactly the non-nullable properties, leaving ProgramID, ProviderID, ScheduleID,
    ''' ScheduleDetailID and UserID as Nothing. Total is stored as passed and not derived: rate
    ''' 12.5, units 4 and total 0 give an entry whose Total is 0. The result is detached until added
    ''' to a context.
    ''' </summary>
    Public Shared Function CreateFamilyFeeEntry(id As Integer, startDate As Date, stopDate As Date, rate As Decimal, units As Decimal, total As Decimal, childID As Integer, familyID As Integer, careTimeID As Integer, paymentTypeID As Integer, rateTypeID As Integer) As FamilyFeeEntry
        Dim newFeeEntry As New FamilyFeeEntry()
        newFeeEntry.ID = id
        newFeeEntry.StartDate = startDate
        newFeeEntry.StopDate = stopDate
        newFeeEntry.Rate = rate
        newFeeEntry.Units = units
        newFeeEntry.Total = total
        newFeeEntry.ChildID = childID
        newFeeEntry.FamilyID = familyID
        newFeeEntry.CareTimeID = careTimeID
        newFeeEntry.PaymentTypeID = paymentTypeID
        newFeeEntry.RateTypeID = rateTypeID
        Return newFeeEntry
    End Function

#Region "Primitive Properties"

    ''' <summary>
    ''' Entity key; the guard below keeps reassignment of the same value from raising notifications,
    ''' which matters because the object context does not accept key changes on attached entities.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' Non-nullable date; this setter notifies even when the value is unchanged, as does every
    ''' scalar setter in this class except ID.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property StartDate() As Date
        Get
            Return _StartDate
        End Get
        Set(value As Date)
            ' The change tracker takes the old value at ReportPropertyChanging, so that call has
            ' to precede the field write and ReportPropertyChanged has to follow it.
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Date

    ''' <summary>
    ''' Accepts any Date; nothing in this class compares it with StartDate.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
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
    ''' Rate, Units and Total are independent fields; the class does no arithmetic among them, so
    ''' changing Rate leaves Total as it was.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Rate() As Decimal
        Get
            Return _Rate
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Rate")
            ' SetValidValue returns the Decimal unchanged; no sign or range check happens, so a
            ' negative rate is stored as given.
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property
    Private _Rate As Decimal

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Units() As Decimal
        Get
            Return _Units
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Units")
            ' Decimal keeps fractional quantities such as 2.5 exactly, and Total is not recomputed
            ' when Units changes.
            _Units = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Units")
        End Set
    End Property
    Private _Units As Decimal

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Total() As Decimal
        Get
            Return _Total
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Total")
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
    Private _Total As Decimal

    ''' <summary>
    ''' Plain foreign-key value in its own field; the Child navigation property goes through the
    ''' relationship manager, not through this field.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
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

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer

    ''' <summary>
    ''' Nullable foreign key where Nothing means no program; SetValidValue passes the Nullable value
    ''' through unchanged, and the Program navigation may likewise be Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProgramID() As Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return _ProviderID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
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
    ''' ScheduleDetailID is nullable independently of ScheduleID, so an entry can carry one, both or
    ''' neither, and nothing here checks that they agree.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ScheduleDetailID() As Nullable(Of Integer)
        Get
            Return _ScheduleDetailID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleDetailID")
            _ScheduleDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property
    Private _ScheduleDetailID As Nullable(Of Integer)

    ''' <summary>
    ''' CareTimeID, PaymentTypeID and RateTypeID are required columns; an instance made with New
    ''' instead of the factory holds 0 in each until they are set.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CareTimeID() As Integer
        Get
            Return _CareTimeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("CareTimeID")
            _CareTimeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Integer

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property PaymentTypeID() As Integer
        Get
            Return _PaymentTypeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("PaymentTypeID")
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Integer

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RateTypeID() As Integer
        Get
            Return _RateTypeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Integer

    ''' <summary>
    ''' Optional user link, left Nothing by the factory method.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property UserID() As Nullable(Of Integer)
        Get
            Return _UserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Nullable(Of Integer)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this navigation out of XML and SOAP output, while DataMember
    ''' keeps it in data-contract output. The getter returns Value of the EntityReference for this
    ''' relationship, which is Nothing when no Child is currently related.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tblChild", "Child")>
    Public Property Child() As Child
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeResult_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning Value replaces the related Child in the relationship manager; assigning
            ' Nothing removes the relationship.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeResult_tblChild", "Child").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself, hidden from designers by Browsable(False); callers use
    ''' it to load the Child or read its EntityKey, and data-contract serialization carries the
    ''' reference through it.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeResult_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' Nothing is ignored and the current reference remains; a non-null reference goes to
            ' InitializeRelatedReference, which is how a deserialized reference is reattached to
            ' this entity.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblFamilyFeeResult_tblChild", "Child", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as Child. The relationship string and role name are repeated in the getter, the
    ''' setter and the reference property, and all of them have to match the attribute above,
    ''' because a mismatch shows up only at run time.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeResult_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeResult_tblFamily", "Family").Value = value
        End Set
    End Property
    <Browsable(False)>
    <DataMember()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeResult_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilyFeeResult_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Program is optional, in line with the nullable ProgramID, so Value can be Nothing here.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tblProgram", "Program")>
    Public Property Program() As Program
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeResult_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeResult_tblProgram", "Program").Value = value
        End Set
    End Property
    <Browsable(False)>
    <DataMember()>
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeResult_tblProgram", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblFamilyFeeResult_tblProgram", "Program", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Provider, like Program, is optional and pairs with the nullable ProviderID.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeResult_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeResult_tblProvider", "Provider").Value = value
        End Set
    End Property
    <Browsable(False)>
    <DataMember()>
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeResult_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblFamilyFeeResult_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Schedule and ScheduleDetail are separate relationships; setting one leaves the other
    ''' untouched.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tblSchedule", "Schedule")>
    Public Property Schedule() As Schedule
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeResult_tblSchedule", "Schedule").Value
        End Get
        Set(value As Schedule)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeResult_tblSchedule", "Schedule").Value = value
        End Set
    End Property
    <Browsable(False)>
    <DataMember()>
    Public Property ScheduleReference() As EntityReference(Of Schedule)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeResult_tblSchedule", "Schedule")
        End Get
        Set(value As EntityReference(Of Schedule))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tblFamilyFeeResult_tblSchedule", "Schedule", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tblScheduleDetail", "ScheduleDetail")>
    Public Property ScheduleDetail() As ScheduleDetail
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeResult_tblScheduleDetail", "ScheduleDetail").Value
        End Get
        Set(value As ScheduleDetail)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeResult_tblScheduleDetail", "ScheduleDetail").Value = value
        End Set
    End Property
    <Browsable(False)>
    <DataMember()>
    Public Property ScheduleDetailReference() As EntityReference(Of ScheduleDetail)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeResult_tblScheduleDetail", "ScheduleDetail")
        End Get
        Set(value As EntityReference(Of ScheduleDetail))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleDetail)("CAREData.FK_tblFamilyFeeResult_tblScheduleDetail", "ScheduleDetail", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' CareTime, PaymentType and RateType pair with the non-nullable CareTimeID, PaymentTypeID and
    ''' RateTypeID columns and follow the same getter and setter pattern.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tlkpCareTime", "CareTime")>
    Public Property CareTime() As CareTime
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeResult_tlkpCareTime", "CareTime").Value
        End Get
        Set(value As CareTime)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeResult_tlkpCareTime", "CareTime").Value = value
        End Set
    End Property
    <Browsable(False)>
    <DataMember()>
    Public Property CareTimeReference() As EntityReference(Of CareTime)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeResult_tlkpCareTime", "CareTime")
        End Get
        Set(value As EntityReference(Of CareTime))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CareTime)("CAREData.FK_tblFamilyFeeResult_tlkpCareTime", "CareTime", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tlkpPaymentType", "PaymentType")>
    Public Property PaymentType() As PaymentType
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeResult_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(value As PaymentType)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeResult_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property
    <Browsable(False)>
    <DataMember()>
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeResult_tlkpPaymentType", "PaymentType")
        End Get
        Set(value As EntityReference(Of PaymentType))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblFamilyFeeResult_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tlkpRateType", "RateType")>
    Public Property RateType() As RateType
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeResult_tlkpRateType", "RateType").Value
        End Get
        Set(value As RateType)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeResult_tlkpRateType", "RateType").Value = value
        End Set
    End Property
    <Browsable(False)>
    <DataMember()>
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeResult_tlkpRateType", "RateType")
        End Get
        Set(value As EntityReference(Of RateType))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblFamilyFeeResult_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' User pairs with the nullable UserID and uses the same pattern as the other navigations.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tlkpUser", "User")>
    Public Property User() As User
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFamilyFeeResult_tlkpUser", "User").Value
        End Get
        Set(value As User)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFamilyFeeResult_tlkpUser", "User").Value = value
        End Set
    End Property
    <Browsable(False)>
    <DataMember()>
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFamilyFeeResult_tlkpUser", "User")
        End Get
        Set(value As EntityReference(Of User))
            ' As in the other reference setters, Nothing is skipped, so this property can never
            ' clear an existing User reference.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblFamilyFeeResult_tlkpUser", "User", value)
            End If
        End Set
    End Property

#End Region

End Class
