' Defines an Entity Framework entity holding one record of Boolean flags with their optional
' names, dates and text. It is keyed by FamilyNOAID and tied to a single FamilyNOA through a
' foreign-key association in the CAREData model. New instances come from the shared factory, which
' sets the key and every non-nullable Boolean and leaves the nullable strings and dates as
' Nothing. Each setter places the field write between ReportPropertyChanging and
' ReportPropertyChanged, so an attached ObjectContext can record the original and current values.
' The two navigation properties resolve the same association and role through the relationship
' manager, one returning the parent entity and the other its EntityReference.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityType binds the class to the CAREData conceptual model by namespace and type name, so
''' these strings must match the model. DataContract with IsReference lets data contract
''' serialization keep shared references and the two-way link with FamilyNOA, rather than copying
''' the parent or recursing forever.
''' </summary>
<Serializable()> _
<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_Default_ST111")> _
<DataContract(IsReference:=True)> _
Public Class FamilyNOA_DALLAFEN_Default_ST111
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyNOA_DALLAFEN_Default_ST111 object.
    ''' </summary>
    ''' <param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    ''' <param name="deniedCalWORKsService">Initial value of the DeniedCalWORKsService property.</param>
    ''' <param name="deniedReimbursementToProvider">Initial value of the DeniedReimbursementToProvider property.</param>
    ''' <param name="deniedRaiseInReimbursement">Initial value of the DeniedRaiseInReimbursement property.</param>
    ''' <param name="deniedChildCareReimbursemnet">Initial value of the DeniedChildCareReimbursemnet property.</param>
    ''' <param name="notApprovedCalWORKsProgram">Initial value of the NotApprovedCalWORKsProgram property.</param>
    ''' <param name="overCountyReimbursement">Initial value of the OverCountyReimbursement property.</param>
    ''' <param name="notWTWApprovedParent">Initial value of the NotWTWApprovedParent property.</param>
    ''' <param name="noCalWORKsProgram">Initial value of the NoCalWORKsProgram property.</param>
    ''' <param name="overAgeLimit">Initial value of the OverAgeLimit property.</param>
    ''' <param name="noChildSpecialNeedProof">Initial value of the NoChildSpecialNeedProof property.</param>
    ''' <param name="providerAsParentGuardian">Initial value of the ProviderAsParentGuardian property.</param>
    ''' <param name="trustLineDenied">Initial value of the TrustLineDenied property.</param>
    ''' <param name="noHeathAndSaftyForm">Initial value of the NoHeathAndSaftyForm property.</param>
    ''' <param name="ineligibleForPostAidChildCare">Initial value of the IneligibleForPostAidChildCare property.</param>
    ''' <param name="noParticipationInWelfarToWorkActivity">Initial value of the NoParticipationInWelfarToWorkActivity property.</param>
    ''' <param name="other">Initial value of the Other property.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_Default_ST111(familyNOAID As Integer, deniedCalWORKsService As Boolean, deniedReimbursementToProvider As Boolean, deniedRaiseInReimbursement As Boolean, deniedChildCareReimbursemnet As Boolean, notApprovedCalWORKsProgram As Boolean, overCountyReimbursement As Boolean, notWTWApprovedParent As Boolean, noCalWORKsProgram As Boolean, overAgeLimit As Boolean, noChildSpecialNeedProof As Boolean, providerAsParentGuardian As Boolean, trustLineDenied As Boolean, noHeathAndSaftyForm As Boolean, ineligibleForPostAidChildCare As Boolean, noParticipationInWelfarToWorkActivity As Boolean, other As Boolean) As FamilyNOA_DALLAFEN_Default_ST111
        ' The parameters cover only the key and the non-nullable Booleans. EffectiveDate, the name
        ' and referral strings and ChildSpecialNeedProofRequestDate stay Nothing, which their
        ' nullable columns allow. Every assignment goes through the normal setter, so the same
        ' validation and change reports apply here as for later edits.
        Dim newEntity As New FamilyNOA_DALLAFEN_Default_ST111()
        ' The key is assigned through its guarded setter. Passing 0 matches the field's default,
        ' so nothing is reported, while passing 42 reports a change from 0 to 42.
        newEntity.FamilyNOAID = familyNOAID
        newEntity.DeniedCalWORKsService = deniedCalWORKsService
        newEntity.DeniedReimbursementToProvider = deniedReimbursementToProvider
        newEntity.DeniedRaiseInReimbursement = deniedRaiseInReimbursement
        newEntity.DeniedChildCareReimbursemnet = deniedChildCareReimbursemnet
        newEntity.NotApprovedCalWORKsProgram = notApprovedCalWORKsProgram
        newEntity.OverCountyReimbursement = overCountyReimbursement
        newEntity.NotWTWApprovedParent = notWTWApprovedParent
        newEntity.NoCalWORKsProgram = noCalWORKsProgram
        newEntity.OverAgeLimit = overAgeLimit
        newEntity.NoChildSpecialNeedProof = noChildSpecialNeedProof
        newEntity.ProviderAsParentGuardian = providerAsParentGuardian
        newEntity.TrustLineDenied = trustLineDenied
        newEntity.NoHeathAndSaftyForm = noHeathAndSaftyForm
        newEntity.IneligibleForPostAidChildCare = ineligibleForPostAidChildCare
        newEntity.NoParticipationInWelfarToWorkActivity = noParticipationInWelfarToWorkActivity
        newEntity.Other = other
        Return newEntity
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' This is the entity key, non-nullable, with 0 as the unset default. Unlike the other setters,
    ''' it reports only when the value really differs, because an ObjectContext does not allow key
    ''' members of an attached entity to change. Assigning the same key again is a no-op, but a
    ''' different key on an attached instance is refused.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            If _FamilyNOAID <> value Then
                ' Changing has to come before the write so the tracker can capture the old value,
                ' and Changed comes after it so the new value is recorded. Swapping the order
                ' would lose the original value.
                ReportPropertyChanging("FamilyNOAID")
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    ''' <summary>
    ''' Nullable date: Nothing is stored as-is and means no date. SetValidValue accepts a
    ''' Nullable(Of Date) with HasValue False.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property EffectiveDate() As System.Nullable(Of Date)
        Get
            Return _EffectiveDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Non-nullable Boolean, so a new instance starts as False. Like every non-key setter in this
    ''' class, it reports a change even when the assigned value equals the current one.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property DeniedCalWORKsService() As Boolean
        Get
            Return _DeniedCalWORKsService
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("DeniedCalWORKsService")
            _DeniedCalWORKsService = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeniedCalWORKsService")
        End Set
    End Property
    Private _DeniedCalWORKsService As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ReimbursementMonth() As String
        Get
            Return _ReimbursementMonth
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ReimbursementMonth")
            ' True tells SetValidValue the column is nullable, so Nothing is stored instead of
            ' raising a constraint error. Any other string is kept exactly as given, with no
            ' trimming, length or format check.
            _ReimbursementMonth = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReimbursementMonth")
        End Set
    End Property
    Private _ReimbursementMonth As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ReimbursementProviderName() As String
        Get
            Return _ReimbursementProviderName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ReimbursementProviderName")
            _ReimbursementProviderName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReimbursementProviderName")
        End Set
    End Property
    Private _ReimbursementProviderName As String

    ''' <summary>
    ''' Each Boolean flag is independent. No code here makes the flags exclusive, so any
    ''' combination, including all False, can be stored and saved.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property DeniedReimbursementToProvider() As Boolean
        Get
            Return _DeniedReimbursementToProvider
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("DeniedReimbursementToProvider")
            _DeniedReimbursementToProvider = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeniedReimbursementToProvider")
        End Set
    End Property
    Private _DeniedReimbursementToProvider As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property DeniedRaiseInReimbursement() As Boolean
        Get
            Return _DeniedRaiseInReimbursement
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("DeniedRaiseInReimbursement")
            _DeniedRaiseInReimbursement = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeniedRaiseInReimbursement")
        End Set
    End Property
    Private _DeniedRaiseInReimbursement As Boolean

    ''' <summary>
    ''' Nothing in this class ties this name to DeniedRaiseInReimbursement or
    ''' DeniedChildCareReimbursemnet. The string can be set while both flags are False, and a flag
    ''' can be True while the name is Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ReimbursementChildName() As String
        Get
            Return _ReimbursementChildName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ReimbursementChildName")
            _ReimbursementChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReimbursementChildName")
        End Set
    End Property
    Private _ReimbursementChildName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property DeniedChildCareReimbursemnet() As Boolean
        Get
            Return _DeniedChildCareReimbursemnet
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("DeniedChildCareReimbursemnet")
            _DeniedChildCareReimbursemnet = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeniedChildCareReimbursemnet")
        End Set
    End Property
    Private _DeniedChildCareReimbursemnet As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property NotApprovedCalWORKsProgram() As Boolean
        Get
            Return _NotApprovedCalWORKsProgram
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("NotApprovedCalWORKsProgram")
            _NotApprovedCalWORKsProgram = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NotApprovedCalWORKsProgram")
        End Set
    End Property
    Private _NotApprovedCalWORKsProgram As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property OverCountyReimbursement() As Boolean
        Get
            Return _OverCountyReimbursement
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("OverCountyReimbursement")
            _OverCountyReimbursement = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OverCountyReimbursement")
        End Set
    End Property
    Private _OverCountyReimbursement As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property NotWTWApprovedParent() As Boolean
        Get
            Return _NotWTWApprovedParent
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("NotWTWApprovedParent")
            _NotWTWApprovedParent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NotWTWApprovedParent")
        End Set
    End Property
    Private _NotWTWApprovedParent As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property NoCalWORKsProgram() As Boolean
        Get
            Return _NoCalWORKsProgram
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("NoCalWORKsProgram")
            _NoCalWORKsProgram = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NoCalWORKsProgram")
        End Set
    End Property
    Private _NoCalWORKsProgram As Boolean

    ''' <summary>
    ''' This name and the OverAgeLimit flag below are stored separately with no cross-check. Code
    ''' that shows the name only when the flag is True has to test both itself.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property OverAgeLimitChildName() As String
        Get
            Return _OverAgeLimitChildName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("OverAgeLimitChildName")
            _OverAgeLimitChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OverAgeLimitChildName")
        End Set
    End Property
    Private _OverAgeLimitChildName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property OverAgeLimit() As Boolean
        Get
            Return _OverAgeLimit
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("OverAgeLimit")
            _OverAgeLimit = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OverAgeLimit")
        End Set
    End Property
    Private _OverAgeLimit As Boolean

    ''' <summary>
    ''' Nullable request date with no link to NoChildSpecialNeedProof. Setting the flag does not
    ''' require a date, and a date may be stored while the flag is False.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ChildSpecialNeedProofRequestDate() As System.Nullable(Of Date)
        Get
            Return _ChildSpecialNeedProofRequestDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ReportPropertyChanging("ChildSpecialNeedProofRequestDate")
            _ChildSpecialNeedProofRequestDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildSpecialNeedProofRequestDate")
        End Set
    End Property
    Private _ChildSpecialNeedProofRequestDate As System.Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property NoChildSpecialNeedProof() As Boolean
        Get
            Return _NoChildSpecialNeedProof
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("NoChildSpecialNeedProof")
            _NoChildSpecialNeedProof = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NoChildSpecialNeedProof")
        End Set
    End Property
    Private _NoChildSpecialNeedProof As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property ProviderAsParentGuardian() As Boolean
        Get
            Return _ProviderAsParentGuardian
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("ProviderAsParentGuardian")
            _ProviderAsParentGuardian = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderAsParentGuardian")
        End Set
    End Property
    Private _ProviderAsParentGuardian As Boolean

    ''' <summary>
    ''' A provider name kept beside TrustLineDenied. As with the other paired fields, either side
    ''' may be set without the other, and Nothing is accepted.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property TrustLineDeniedProvider() As String
        Get
            Return _TrustLineDeniedProvider
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("TrustLineDeniedProvider")
            _TrustLineDeniedProvider = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TrustLineDeniedProvider")
        End Set
    End Property
    Private _TrustLineDeniedProvider As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property TrustLineDenied() As Boolean
        Get
            Return _TrustLineDenied
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("TrustLineDenied")
            _TrustLineDenied = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TrustLineDenied")
        End Set
    End Property
    Private _TrustLineDenied As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property NoHeathAndSaftyForm() As Boolean
        Get
            Return _NoHeathAndSaftyForm
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("NoHeathAndSaftyForm")
            _NoHeathAndSaftyForm = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NoHeathAndSaftyForm")
        End Set
    End Property
    Private _NoHeathAndSaftyForm As Boolean

    ''' <summary>
    ''' Free-text reason kept beside IneligibleForPostAidChildCare, with no check that the flag is
    ''' True when a reason is present.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IneligibleForPostAidChildCareReason() As String
        Get
            Return _IneligibleForPostAidChildCareReason
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("IneligibleForPostAidChildCareReason")
            _IneligibleForPostAidChildCareReason = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("IneligibleForPostAidChildCareReason")
        End Set
    End Property
    Private _IneligibleForPostAidChildCareReason As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property IneligibleForPostAidChildCare() As Boolean
        Get
            Return _IneligibleForPostAidChildCare
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("IneligibleForPostAidChildCare")
            _IneligibleForPostAidChildCare = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IneligibleForPostAidChildCare")
        End Set
    End Property
    Private _IneligibleForPostAidChildCare As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property NoParticipationInWelfarToWorkActivity() As Boolean
        Get
            Return _NoParticipationInWelfarToWorkActivity
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("NoParticipationInWelfarToWorkActivity")
            _NoParticipationInWelfarToWorkActivity = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NoParticipationInWelfarToWorkActivity")
        End Set
    End Property
    Private _NoParticipationInWelfarToWorkActivity As Boolean

    ''' <summary>
    ''' The Other flag and OtherDescription are separate columns. A True flag with a Nothing
    ''' description passes every check in this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property Other() As Boolean
        Get
            Return _Other
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Other")
            _Other = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property OtherDescription() As String
        Get
            Return _OtherDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("OtherDescription")
            _OtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    Private _OtherDescription As String

    ''' <summary>
    ''' ChildName is separate from ReimbursementChildName and OverAgeLimitChildName. Each of the
    ''' three is set and stored on its own.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ChildName() As String
        Get
            Return _ChildName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ChildName")
            _ChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName")
        End Set
    End Property
    Private _ChildName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ReferralAgencyName() As String
        Get
            Return _ReferralAgencyName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ReferralAgencyName")
            _ReferralAgencyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReferralAgencyName")
        End Set
    End Property
    Private _ReferralAgencyName As String

    ''' <summary>
    ''' The telephone is kept as a plain nullable string. Digits, punctuation and length are not
    ''' checked here, so any text the column accepts is stored.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ReferralAgencyTelephone() As String
        Get
            Return _ReferralAgencyTelephone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ReferralAgencyTelephone")
            _ReferralAgencyTelephone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReferralAgencyTelephone")
        End Set
    End Property
    Private _ReferralAgencyTelephone As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ReferralAgencyAddress() As String
        Get
            Return _ReferralAgencyAddress
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ReferralAgencyAddress")
            _ReferralAgencyAddress = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ReferralAgencyAddress")
        End Set
    End Property
    Private _ReferralAgencyAddress As String

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' Navigation to the owning FamilyNOA. XmlIgnore and SoapIgnore stop XML and SOAP serializers
    ''' from following the link back through the parent, while DataMember keeps it in data contract
    ''' serialization, where IsReference handles the cycle.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST111_tlnkFamilyNOA", "FamilyNOA")> _
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            ' The reference is looked up on every call through the relationship manager. Value is
            ' Nothing when no parent is attached or loaded. The association name must be fully
            ' qualified with the model namespace, and together with the role it must match the
            ' model exactly.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST111_tlnkFamilyNOA", "FamilyNOA").Value
        End Get
        Set(ByVal value As FamilyNOA)
            ' Assigning Value links this entity to the given FamilyNOA, and assigning Nothing
            ' clears the link. The same association and role strings as the getter are used, so
            ' both always address one relationship end.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST111_tlnkFamilyNOA", "FamilyNOA").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself so callers can use members such as Load or IsLoaded.
    ''' BrowsableAttribute False hides it from property grids and designers.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMember()> _
    Public Property tlnkFamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST111_tlnkFamilyNOA", "FamilyNOA")
        End Get
        Set(ByVal value As EntityReference(Of FamilyNOA))
            ' Nothing is ignored, so the existing reference is left as it is. A non-null
            ' reference, such as one rebuilt by data contract deserialization, is passed to
            ' InitializeRelatedReference to attach it to this entity's relationship.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST111_tlnkFamilyNOA", "FamilyNOA", value)
            End If
        End Set
    End Property

#End Region

End Class
