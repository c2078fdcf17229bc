Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Schedule")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class Schedule
    Inherits EntityObject

#Region "Factory Method"

    Public Shared Function CreateSchedule(ByVal id As Integer, ByVal primaryProvider As Boolean, ByVal includeInProjection As Boolean, ByVal includeInFamilyFee As Boolean, ByVal payFamily As Boolean, ByVal related As Boolean, ByVal siblingDiscount As Boolean, ByVal payActual As Boolean, ByVal payEnrolled As Boolean, ByVal premium As Boolean, ByVal specialNeedsRMRMultiplier As Boolean, ByVal useCurrentDate As Boolean, ByVal entryDate As Date, ByVal ageGroupID As Integer, ByVal childID As Integer, ByVal providerID As Integer) As Schedule
        Return New Schedule() With {.ID = id, .PrimaryProvider = primaryProvider, .IncludeInProjection = includeInProjection, .IncludeInFamilyFee = includeInFamilyFee, .PayFamily = payFamily, .Related = related, .SiblingDiscount = siblingDiscount, .PayActual = payActual, .PayEnrolled = payEnrolled, .Premium = premium, .SpecialNeedsRMRMultiplier = specialNeedsRMRMultiplier, .UseCurrentDate = useCurrentDate, .EntryDate = entryDate, .AgeGroupID = ageGroupID, .ChildID = childID, .ProviderID = providerID}
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    Private _StartDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    Private _StopDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property WeeklyHoursRegular() As Nullable(Of Decimal)
        Get
            Return _WeeklyHoursRegular
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("WeeklyHoursRegular")
            _WeeklyHoursRegular = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHoursRegular")
        End Set
    End Property

    Private _WeeklyHoursRegular As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property WeeklyHoursVacation() As Nullable(Of Decimal)
        Get
            Return _WeeklyHoursVacation
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("WeeklyHoursVacation")
            _WeeklyHoursVacation = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHoursVacation")
        End Set
    End Property

    Private _WeeklyHoursVacation As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PrimaryProvider() As Boolean
        Get
            Return _PrimaryProvider
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("PrimaryProvider")
            _PrimaryProvider = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryProvider")
        End Set
    End Property

    Private _PrimaryProvider As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IncludeInProjection() As Boolean
        Get
            Return _IncludeInProjection
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("IncludeInProjection")
            _IncludeInProjection = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncludeInProjection")
        End Set
    End Property

    Private _IncludeInProjection As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IncludeInFamilyFee() As Boolean
        Get
            Return _IncludeInFamilyFee
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("IncludeInFamilyFee")
            _IncludeInFamilyFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncludeInFamilyFee")
        End Set
    End Property

    Private _IncludeInFamilyFee As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PayFamily() As Boolean
        Get
            Return _PayFamily
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("PayFamily")
            _PayFamily = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PayFamily")
        End Set
    End Property

    Private _PayFamily As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Related() As Boolean
        Get
            Return _Related
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Related")
            _Related = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Related")
        End Set
    End Property

    Private _Related As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SiblingDiscount() As Boolean
        Get
            Return _SiblingDiscount
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("SiblingDiscount")
            _SiblingDiscount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SiblingDiscount")
        End Set
    End Property

    Private _SiblingDiscount As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PayActual() As Boolean
        Get
            Return _PayActual
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("PayActual")
            _PayActual = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PayActual")
        End Set
    End Property

    Private _PayActual As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PayEnrolled() As Boolean
        Get
            Return _PayEnrolled
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("PayEnrolled")
            _PayEnrolled = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PayEnrolled")
        End Set
    End Property

    Private _PayEnrolled As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Premium() As Boolean
        Get
            Return _Premium
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Premium")
            _Premium = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Premium")
        End Set
    End Property

    Private _Premium As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SpecialNeedsRMRMultiplier() As Boolean
        Get
            Return _SpecialNeedsRMRMultiplier
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("SpecialNeedsRMRMultiplier")
            _SpecialNeedsRMRMultiplier = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SpecialNeedsRMRMultiplier")
        End Set
    End Property

    Private _SpecialNeedsRMRMultiplier As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property UseCurrentDate() As Boolean
        Get
            Return _UseCurrentDate
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("UseCurrentDate")
            _UseCurrentDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UseCurrentDate")
        End Set
    End Property

    Private _UseCurrentDate As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ReferenceNumber() As String
        Get
            Return _ReferenceNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ReferenceNumber")
            _ReferenceNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReferenceNumber")
        End Set
    End Property

    Private _ReferenceNumber As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Memo() As String
        Get
            Return _Memo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Memo")
            _Memo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Memo")
        End Set
    End Property

    Private _Memo As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UserID() As Nullable(Of Integer)
        Get
            Return _UserID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property

    Private _UserID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LastUpdated() As Nullable(Of Date)
        Get
            Return _LastUpdated
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("LastUpdated")
            _LastUpdated = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastUpdated")
        End Set
    End Property

    Private _LastUpdated As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property

    Private _UpdateUserID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    Private _UpdateDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    Private _EntryUserID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EntryDate() As Date
        Get
            Return _EntryDate
        End Get
        Set(ByVal value As Date)
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    Private _EntryDate As Date

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UniqueID() As String
        Get
            Return _UniqueID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("UniqueID")
            _UniqueID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UniqueID")
        End Set
    End Property

    Private _UniqueID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChildUniqueID() As String
        Get
            Return _ChildUniqueID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ChildUniqueID")
            _ChildUniqueID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildUniqueID")
        End Set
    End Property

    Private _ChildUniqueID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AgeGroupID() As Integer
        Get
            Return _AgeGroupID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("AgeGroupID")
            _AgeGroupID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AgeGroupID")
        End Set
    End Property

    Private _AgeGroupID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildID() As Integer
        Get
            Return _ChildID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    Private _ChildID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    Private _ProviderID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property BillingCategoryID() As Nullable(Of Integer)
        Get
            Return _BillingCategoryID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("BillingCategoryID")
            _BillingCategoryID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BillingCategoryID")
        End Set
    End Property

    Private _BillingCategoryID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ClassroomID() As Nullable(Of Integer)
        Get
            Return _ClassroomID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("ClassroomID")
            _ClassroomID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClassroomID")
        End Set
    End Property

    Private _ClassroomID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ScheduleStatusID() As Nullable(Of Integer)
        Get
            Return _ScheduleStatusID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleStatusID")
            _ScheduleStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleStatusID")
        End Set
    End Property

    Private _ScheduleStatusID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderPaymentNotes() As String
        Get
            Return _ProviderPaymentNotes
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProviderPaymentNotes")
            _ProviderPaymentNotes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderPaymentNotes")
        End Set
    End Property

    Private _ProviderPaymentNotes As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PaymentTechnicianNotes() As String
        Get
            Return _PaymentTechnicianNotes
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PaymentTechnicianNotes")
            _PaymentTechnicianNotes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PaymentTechnicianNotes")
        End Set
    End Property

    Private _PaymentTechnicianNotes As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CertificationNoteRegular() As String
        Get
            Return _CertificationNoteRegular
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CertificationNoteRegular")
            _CertificationNoteRegular = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CertificationNoteRegular")
        End Set
    End Property

    Private _CertificationNoteRegular As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CertificationNoteVacation() As String
        Get
            Return _CertificationNoteVacation
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CertificationNoteVacation")
            _CertificationNoteVacation = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CertificationNoteVacation")
        End Set
    End Property

    Private _CertificationNoteVacation As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AVS_ECCBReferralNo() As String
        Get
            Return _AVS_ECCBReferralNo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AVS_ECCBReferralNo")
            _AVS_ECCBReferralNo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AVS_ECCBReferralNo")
        End Set
    End Property

    Private _AVS_ECCBReferralNo As String

#End Region

#Region "Navigation Properties"

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedule_tblChild", "Child")>
    Public Property Child() As Child
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblSchedule_tblChild", "Child").Value
        End Get
        Set(ByVal value As Child)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblSchedule_tblChild", "Child").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblSchedule_tblChild", "Child")
        End Get
        Set(ByVal value As EntityReference(Of Child))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblSchedule_tblChild", "Child", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedule_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblSchedule_tblProvider", "Provider").Value
        End Get
        Set(ByVal value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblSchedule_tblProvider", "Provider").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblSchedule_tblProvider", "Provider")
        End Get
        Set(ByVal value As EntityReference(Of Provider))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblSchedule_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedule_tlkpBillingCategory", "BillingCategory")>
    Public Property BillingCategory() As BillingCategory
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tblSchedule_tlkpBillingCategory", "BillingCategory").Value
        End Get
        Set(ByVal value As BillingCategory)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tblSchedule_tlkpBillingCategory", "BillingCategory").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property BillingCategoryReference() As EntityReference(Of BillingCategory)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tblSchedule_tlkpBillingCategory", "BillingCategory")
        End Get
        Set(ByVal value As EntityReference(Of BillingCategory))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of BillingCategory)("CAREData.FK_tblSchedule_tlkpBillingCategory", "BillingCategory", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblSchedule", "tblTimeSheetResult")>
    Public Property ProviderPaymentEntries() As EntityCollection(Of ProviderPaymentEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblSchedule", "tblTimeSheetResult")
        End Get
        Set(ByVal value As EntityCollection(Of ProviderPaymentEntry))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblSchedule", "tblTimeSheetResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedule_tblClassroom", "Classroom")>
    Public Property Classroom() As Classroom
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblSchedule_tblClassroom", "Classroom").Value
        End Get
        Set(ByVal value As Classroom)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblSchedule_tblClassroom", "Classroom").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ClassroomReference() As EntityReference(Of Classroom)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Classroom)("CAREData.FK_tblSchedule_tblClassroom", "Classroom")
        End Get
        Set(ByVal value As EntityReference(Of Classroom))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Classroom)("CAREData.FK_tblSchedule_tblClassroom", "Classroom", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleDetail_tblSchedule", "tblScheduleDetail")>
    Public Property ScheduleDetails() As EntityCollection(Of ScheduleDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tblSchedule", "tblScheduleDetail")
        End Get
        Set(ByVal value As EntityCollection(Of ScheduleDetail))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetail)("CAREData.FK_tblScheduleDetail_tblSchedule", "tblScheduleDetail", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeResult_tblSchedule", "tblFamilyFeeResult")>
    Public Property FamilyFeeEntries() As EntityCollection(Of FamilyFeeEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblSchedule", "tblFamilyFeeResult")
        End Get
        Set(ByVal value As EntityCollection(Of FamilyFeeEntry))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblSchedule", "tblFamilyFeeResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblSchedule", "tblProviderPaymentQueue")>
    Public Property ProviderPaymentQueues() As EntityCollection(Of ProviderPaymentQueueItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblSchedule", "tblProviderPaymentQueue")
        End Get
        Set(ByVal value As EntityCollection(Of ProviderPaymentQueueItem))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblSchedule", "tblProviderPaymentQueue", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedule_tlkpCertificateStatus", "tlkpCertificateStatus")>
    Public Property Status() As ScheduleStatus
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleStatus)("CAREData.FK_tblSchedule_tlkpCertificateStatus", "tlkpCertificateStatus").Value
        End Get
        Set(ByVal value As ScheduleStatus)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleStatus)("CAREData.FK_tblSchedule_tlkpCertificateStatus", "tlkpCertificateStatus").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property StatusReference() As EntityReference(Of ScheduleStatus)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ScheduleStatus)("CAREData.FK_tblSchedule_tlkpCertificateStatus", "tlkpCertificateStatus")
        End Get
        Set(ByVal value As EntityReference(Of ScheduleStatus))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ScheduleStatus)("CAREData.FK_tblSchedule_tlkpCertificateStatus", "tlkpCertificateStatus", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAChildSchedule_tblSchedule", "tlnkFamilyNOAChildSchedule")>
    Public Property tlnkFamilyNOAChildSchedules() As EntityCollection(Of tlnkFamilyNOAChildSchedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of tlnkFamilyNOAChildSchedule)("CAREData.FK_tlnkFamilyNOAChildSchedule_tblSchedule", "tlnkFamilyNOAChildSchedule")
        End Get
        Set(ByVal value As EntityCollection(Of tlnkFamilyNOAChildSchedule))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of tlnkFamilyNOAChildSchedule)("CAREData.FK_tlnkFamilyNOAChildSchedule_tblSchedule", "tlnkFamilyNOAChildSchedule", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tmpScheduleDetail_tblSchedule", "tmpScheduleDetail")>
    Public Property ScheduleDetailsTemp() As EntityCollection(Of ScheduleDetailTemp)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tblSchedule", "tmpScheduleDetail")
        End Get
        Set(ByVal value As EntityCollection(Of ScheduleDetailTemp))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleDetailTemp)("CAREData.FK_tmpScheduleDetail_tblSchedule", "tmpScheduleDetail", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tblSchedule", "tblARLedger")>
    Public Property FamilyFeeHistoryItems() As EntityCollection(Of FamilyFeeHistoryItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tblSchedule", "tblARLedger")
        End Get
        Set(ByVal value As EntityCollection(Of FamilyFeeHistoryItem))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tblSchedule", "tblARLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblSchedule", "tblAPLedger")>
    Public Property tblAPLedgers() As EntityCollection(Of ProviderPaymentHistoryItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblSchedule", "tblAPLedger")
        End Get
        Set(ByVal value As EntityCollection(Of ProviderPaymentHistoryItem))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblSchedule", "tblAPLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheet_tblSchedule", "tblTimeSheet")>
    Public Property tblTimeSheets() As EntityCollection(Of AttendanceSheet)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceSheet)("CAREData.FK_tblTimeSheet_tblSchedule", "tblTimeSheet")
        End Get
        Set(ByVal value As EntityCollection(Of AttendanceSheet))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceSheet)("CAREData.FK_tblTimeSheet_tblSchedule", "tblTimeSheet", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleFee_tblSchedule", "tblScheduleFee")>
    Public Property tblScheduleFees() As EntityCollection(Of ScheduleFixedFee)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleFixedFee)("CAREData.FK_tblScheduleFee_tblSchedule", "tblScheduleFee")
        End Get
        Set(ByVal value As EntityCollection(Of ScheduleFixedFee))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleFixedFee)("CAREData.FK_tblScheduleFee_tblSchedule", "tblScheduleFee", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblOtherRateType_tblSchedule", "ScheduleOtherRate")>
    Public Property tblOtherRateTypes() As EntityCollection(Of ScheduleOtherRate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleOtherRate)("CAREData.FK_tblOtherRateType_tblSchedule", "ScheduleOtherRate")
        End Get
        Set(ByVal value As EntityCollection(Of ScheduleOtherRate))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleOtherRate)("CAREData.FK_tblOtherRateType_tblSchedule", "ScheduleOtherRate", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tblSchedule", "tcertSchedule")>
    Public Property tcertSchedules() As EntityCollection(Of CertificateSchedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tblSchedule", "tcertSchedule")
        End Get
        Set(ByVal value As EntityCollection(Of CertificateSchedule))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tblSchedule", "tcertSchedule", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblSchedule", "tblFamilyFeeAdjustmentResult")>
    Public Property tblFamilyFeeAdjustmentResults() As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblSchedule", "tblFamilyFeeAdjustmentResult")
        End Get
        Set(ByVal value As EntityCollection(Of FamilyFeeAdjustmentItem))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblSchedule", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblSchedule", "tarcAPLedger")>
    Public Property tarcAPLedgers() As EntityCollection(Of ProviderPaymentHistoryArchiveItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblSchedule", "tarcAPLedger")
        End Get
        Set(ByVal value As EntityCollection(Of ProviderPaymentHistoryArchiveItem))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblSchedule", "tarcAPLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblSchedule", "tarcARLedger")>
    Public Property tarcARLedgers() As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblSchedule", "tarcARLedger")
        End Get
        Set(ByVal value As EntityCollection(Of FamilyFeeHistoryArchiveItem))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblSchedule", "tarcARLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleCompliance_tblSchedule", "tblScheduleCompliance")>
    Public Property tblScheduleCompliances() As EntityCollection(Of ScheduleCompliance)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleCompliance)("CAREData.FK_tblScheduleCompliance_tblSchedule", "tblScheduleCompliance")
        End Get
        Set(ByVal value As EntityCollection(Of ScheduleCompliance))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleCompliance)("CAREData.FK_tblScheduleCompliance_tblSchedule", "tblScheduleCompliance", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tblSchedule", "AuditLogEntry")>
    Public Property tblAuditLogs() As EntityCollection(Of AuditLogEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tblSchedule", "AuditLogEntry")
        End Get
        Set(ByVal value As EntityCollection(Of AuditLogEntry))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tblSchedule", "AuditLogEntry", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedulePaymentNote_tblSchedule", "tblSchedulePaymentNote")>
    Public Property tblSchedulePaymentNotes() As EntityCollection(Of SchedulePaymentNote)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SchedulePaymentNote)("CAREData.FK_tblSchedulePaymentNote_tblSchedule", "tblSchedulePaymentNote")
        End Get
        Set(ByVal value As EntityCollection(Of SchedulePaymentNote))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SchedulePaymentNote)("CAREData.FK_tblSchedulePaymentNote_tblSchedule", "tblSchedulePaymentNote", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblSchedule", "tblFamilyFeeProjectionResult")>
    Public Property tblFamilyFeeProjectionResults() As EntityCollection(Of FamilyFeeProjectionResult)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblSchedule", "tblFamilyFeeProjectionResult")
        End Get
        Set(ByVal value As EntityCollection(Of FamilyFeeProjectionResult))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblSchedule", "tblFamilyFeeProjectionResult", value)
            End If
        End Set
    End Property

#End Region

End Class
