' Defines one Entity Framework entity class. It holds a record keyed by an integer ID, with
' required true/false reason flags, optional text details, optional dates, three-state flags and a
' link to a parent FamilyNOA entity. Every scalar setter wraps its field write between
' ReportPropertyChanging and ReportPropertyChanged so the EntityObject base can see each edit. The
' navigation properties keep no field of their own and always go through the relationship manager.
' The shared factory fills every non-nullable property in one call and leaves the nullable ones at
' Nothing for the caller to set afterwards.
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable lets formatter-based serializers handle the entity, alongside the data contract
''' attribute below.
''' </summary>
<Serializable()>  _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_Default_ST113")>  _
<DataContractAttribute(IsReference:=True)>  _
Public Class FamilyNOA_DALLAFEN_Default_ST113
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new FamilyNOA_DALLAFEN_Default_ST113 object.
    '''</summary>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="notApprovedCalWORKsProgram">Initial value of the NotApprovedCalWORKsProgram property.</param>
    '''<param name="notInCounty">Initial value of the NotInCounty property.</param>
    '''<param name="notInWelfareToWorkProgram">Initial value of the NotInWelfareToWorkProgram property.</param>
    '''<param name="calWORKsRequirementNotMet">Initial value of the CalWORKsRequirementNotMet property.</param>
    '''<param name="exceedCalWORKsCashAidLimit">Initial value of the ExceedCalWORKsCashAidLimit property.</param>
    '''<param name="requestedStopReimbursement">Initial value of the RequestedStopReimbursement property.</param>
    '''<param name="overAgeLimit">Initial value of the OverAgeLimit property.</param>
    '''<param name="notEligibileForChildCare">Initial value of the NotEligibileForChildCare property.</param>
    '''<param name="providerCalWORKsAssistance">Initial value of the ProviderCalWORKsAssistance property.</param>
    '''<param name="trustLineDenied">Initial value of the TrustLineDenied property.</param>
    '''<param name="incomeExceed">Initial value of the IncomeExceed property.</param>
    '''<param name="postAidIneligibility">Initial value of the PostAidIneligibility property.</param>
    '''<param name="other">Initial value of the Other property.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_Default_ST113(ByVal familyNOAID As Global.System.Int32, ByVal notApprovedCalWORKsProgram As Global.System.Boolean, ByVal notInCounty As Global.System.Boolean, ByVal notInWelfareToWorkProgram As Global.System.Boolean, ByVal calWORKsRequirementNotMet As Global.System.Boolean, ByVal exceedCalWORKsCashAidLimit As Global.System.Boolean, ByVal requestedStopReimbursement As Global.System.Boolean, ByVal overAgeLimit As Global.System.Boolean, ByVal notEligibileForChildCare As Global.System.Boolean, ByVal providerCalWORKsAssistance As Global.System.Boolean, ByVal trustLineDenied As Global.System.Boolean, ByVal incomeExceed As Global.System.Boolean, ByVal postAidIneligibility As Global.System.Boolean, ByVal other As Global.System.Boolean) As FamilyNOA_DALLAFEN_Default_ST113
        ' The parameterless constructor leaves every field at its default (0, False or Nothing)
        ' before the assignments, and the new object belongs to no context yet, so the setters'
        ' notifications reach no tracker until the caller attaches or adds it.
        Dim familyNOA_DALLAFEN_Default_ST113 As New FamilyNOA_DALLAFEN_Default_ST113()
        ' The key goes through the guarded setter. With familyNOAID = 0 the field already holds 0,
        ' so nothing is reported; with 42 one changing/changed pair is raised and 42 is stored.
        familyNOA_DALLAFEN_Default_ST113.FamilyNOAID = familyNOAID
        familyNOA_DALLAFEN_Default_ST113.NotApprovedCalWORKsProgram = notApprovedCalWORKsProgram
        familyNOA_DALLAFEN_Default_ST113.NotInCounty = notInCounty
        familyNOA_DALLAFEN_Default_ST113.NotInWelfareToWorkProgram = notInWelfareToWorkProgram
        familyNOA_DALLAFEN_Default_ST113.CalWORKsRequirementNotMet = calWORKsRequirementNotMet
        familyNOA_DALLAFEN_Default_ST113.ExceedCalWORKsCashAidLimit = exceedCalWORKsCashAidLimit
        familyNOA_DALLAFEN_Default_ST113.RequestedStopReimbursement = requestedStopReimbursement
        familyNOA_DALLAFEN_Default_ST113.OverAgeLimit = overAgeLimit
        familyNOA_DALLAFEN_Default_ST113.NotEligibileForChildCare = notEligibileForChildCare
        familyNOA_DALLAFEN_Default_ST113.ProviderCalWORKsAssistance = providerCalWORKsAssistance
        familyNOA_DALLAFEN_Default_ST113.TrustLineDenied = trustLineDenied
        familyNOA_DALLAFEN_Default_ST113.IncomeExceed = incomeExceed
        familyNOA_DALLAFEN_Default_ST113.PostAidIneligibility = postAidIneligibility
        familyNOA_DALLAFEN_Default_ST113.Other = other
        ' The fourteen parameters match exactly the properties marked IsNullable:=false, which are
        ' the ID and thirteen flags; every text, date and three-state property on the returned
        ' object is still Nothing.
        Return familyNOA_DALLAFEN_Default_ST113
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' EntityKeyProperty:=true makes FamilyNOAID the entity key. Being an Int32, it can never be
    ''' Nothing on the CLR side either.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property FamilyNOAID() As Global.System.Int32
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            ' Only the key setter compares before reporting, so assigning the current key value
            ' raises no notifications at all. Every other setter in this class reports even when
            ' the new value equals the old one.
            If (Me._FamilyNOAID <> value) Then
                ' Changing must come before the field write so the tracker can read the value
                ' still in place. Changed must come after, once the new value is stored. Swapping
                ' or dropping either call breaks change tracking for this property.
                Me.ReportPropertyChanging("FamilyNOAID")
                ' For Int32 and Boolean, SetValidValue returns its argument unchanged; only the
                ' string overloads below have a null rule to enforce.
                Me._FamilyNOAID = StructuralObject.SetValidValue(value)
                ' The name passed to both Report calls must equal the property name in the model,
                ' since the tracker looks the member up by that string.
                Me.ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key; it reads 0 on any object built without the factory until the key
    ''' is assigned.
    ''' </summary>
    Private _FamilyNOAID As Global.System.Int32
    
    ''' <summary>
    ''' IsNullable:=false marks this flag as a required column, which is why the factory takes a
    ''' value for it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property NotApprovedCalWORKsProgram() As Global.System.Boolean
        Get
            Return Me._NotApprovedCalWORKsProgram
        End Get
        Set
            ' There is no equality check here, so writing False over False still raises both
            ' notifications.
            Me.ReportPropertyChanging("NotApprovedCalWORKsProgram")
            Me._NotApprovedCalWORKsProgram = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotApprovedCalWORKsProgram")
        End Set
    End Property
    Private _NotApprovedCalWORKsProgram As Global.System.Boolean
    
    ''' <summary>
    ''' NotInCounty and the required flags after it through ProviderCalWORKsAssistance follow the
    ''' same pattern: a non-nullable column, a factory parameter and unconditional notifications.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property NotInCounty() As Global.System.Boolean
        Get
            Return Me._NotInCounty
        End Get
        Set
            Me.ReportPropertyChanging("NotInCounty")
            Me._NotInCounty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotInCounty")
        End Set
    End Property
    Private _NotInCounty As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property NotInWelfareToWorkProgram() As Global.System.Boolean
        Get
            Return Me._NotInWelfareToWorkProgram
        End Get
        Set
            Me.ReportPropertyChanging("NotInWelfareToWorkProgram")
            Me._NotInWelfareToWorkProgram = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotInWelfareToWorkProgram")
        End Set
    End Property
    Private _NotInWelfareToWorkProgram As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property CalWORKsRequirementNotMet() As Global.System.Boolean
        Get
            Return Me._CalWORKsRequirementNotMet
        End Get
        Set
            Me.ReportPropertyChanging("CalWORKsRequirementNotMet")
            Me._CalWORKsRequirementNotMet = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CalWORKsRequirementNotMet")
        End Set
    End Property
    Private _CalWORKsRequirementNotMet As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ExceedCalWORKsCashAidLimit() As Global.System.Boolean
        Get
            Return Me._ExceedCalWORKsCashAidLimit
        End Get
        Set
            Me.ReportPropertyChanging("ExceedCalWORKsCashAidLimit")
            Me._ExceedCalWORKsCashAidLimit = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ExceedCalWORKsCashAidLimit")
        End Set
    End Property
    Private _ExceedCalWORKsCashAidLimit As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property RequestedStopReimbursement() As Global.System.Boolean
        Get
            Return Me._RequestedStopReimbursement
        End Get
        Set
            Me.ReportPropertyChanging("RequestedStopReimbursement")
            Me._RequestedStopReimbursement = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RequestedStopReimbursement")
        End Set
    End Property
    Private _RequestedStopReimbursement As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property OverAgeLimit() As Global.System.Boolean
        Get
            Return Me._OverAgeLimit
        End Get
        Set
            Me.ReportPropertyChanging("OverAgeLimit")
            Me._OverAgeLimit = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OverAgeLimit")
        End Set
    End Property
    Private _OverAgeLimit As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property NotEligibileForChildCare() As Global.System.Boolean
        Get
            Return Me._NotEligibileForChildCare
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibileForChildCare")
            Me._NotEligibileForChildCare = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NotEligibileForChildCare")
        End Set
    End Property
    Private _NotEligibileForChildCare As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ProviderCalWORKsAssistance() As Global.System.Boolean
        Get
            Return Me._ProviderCalWORKsAssistance
        End Get
        Set
            Me.ReportPropertyChanging("ProviderCalWORKsAssistance")
            Me._ProviderCalWORKsAssistance = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderCalWORKsAssistance")
        End Set
    End Property
    Private _ProviderCalWORKsAssistance As Global.System.Boolean
    
    ''' <summary>
    ''' This is the first nullable property. The factory does not set it, so a factory-built object
    ''' holds Nothing here until a caller assigns a value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property NotEligibileForChildCareDescription() As Global.System.String
        Get
            Return Me._NotEligibileForChildCareDescription
        End Get
        Set
            Me.ReportPropertyChanging("NotEligibileForChildCareDescription")
            ' The second argument true allows Nothing; with false, SetValidValue would throw a
            ' ConstraintException on Nothing. No trimming or length check happens here, so any
            ' length limit is left to the store.
            Me._NotEligibileForChildCareDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NotEligibileForChildCareDescription")
        End Set
    End Property
    ''' <summary>
    ''' Nothing about this text is tied to the NotEligibileForChildCare flag; clearing the flag
    ''' leaves any description in place.
    ''' </summary>
    Private _NotEligibileForChildCareDescription As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property TrustLineDeniedProvider() As Global.System.String
        Get
            Return Me._TrustLineDeniedProvider
        End Get
        Set
            Me.ReportPropertyChanging("TrustLineDeniedProvider")
            Me._TrustLineDeniedProvider = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TrustLineDeniedProvider")
        End Set
    End Property
    ''' <summary>
    ''' Like the other detail strings, this is kept independently of its flag: TrustLineDenied may
    ''' be False while this still holds text, and the reverse.
    ''' </summary>
    Private _TrustLineDeniedProvider As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TrustLineDenied() As Global.System.Boolean
        Get
            Return Me._TrustLineDenied
        End Get
        Set
            Me.ReportPropertyChanging("TrustLineDenied")
            Me._TrustLineDenied = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TrustLineDenied")
        End Set
    End Property
    ''' <summary>
    ''' Required flag set by the factory; the setter does not check or clear
    ''' TrustLineDeniedProvider.
    ''' </summary>
    Private _TrustLineDenied As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property IncomeExceed() As Global.System.Boolean
        Get
            Return Me._IncomeExceed
        End Get
        Set
            Me.ReportPropertyChanging("IncomeExceed")
            Me._IncomeExceed = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IncomeExceed")
        End Set
    End Property
    ''' <summary>
    ''' Required flag; it and IncomeExceedAmount are assigned separately and nothing here keeps them
    ''' consistent.
    ''' </summary>
    Private _IncomeExceed As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IncomeExceedAmount() As Global.System.String
        Get
            Return Me._IncomeExceedAmount
        End Get
        Set
            Me.ReportPropertyChanging("IncomeExceedAmount")
            ' The amount is stored as text with no numeric parsing or formatting, so a value such
            ' as "1,200" or any other string is kept exactly as given, and Nothing is allowed.
            Me._IncomeExceedAmount = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("IncomeExceedAmount")
        End Set
    End Property
    Private _IncomeExceedAmount As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PostAidIneligibility() As Global.System.Boolean
        Get
            Return Me._PostAidIneligibility
        End Get
        Set
            Me.ReportPropertyChanging("PostAidIneligibility")
            Me._PostAidIneligibility = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PostAidIneligibility")
        End Set
    End Property
    ''' <summary>
    ''' Required flag paired by name with PostAidIneligibilityReason; the two are assigned
    ''' separately.
    ''' </summary>
    Private _PostAidIneligibility As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Other() As Global.System.Boolean
        Get
            Return Me._Other
        End Get
        Set
            Me.ReportPropertyChanging("Other")
            ' As with every flag, setting Other to False does not clear OtherDescription; callers
            ' that want the text removed must assign Nothing to it themselves.
            Me._Other = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Global.System.Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OtherDescription() As Global.System.String
        Get
            Return Me._OtherDescription
        End Get
        Set
            Me.ReportPropertyChanging("OtherDescription")
            Me._OtherDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    ''' <summary>
    ''' Optional free text; it stays Nothing on a factory-built object.
    ''' </summary>
    Private _OtherDescription As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ReferralAgencyName() As Global.System.String
        Get
            Return Me._ReferralAgencyName
        End Get
        Set
            Me.ReportPropertyChanging("ReferralAgencyName")
            Me._ReferralAgencyName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReferralAgencyName")
        End Set
    End Property
    ''' <summary>
    ''' The three referral fields are optional text and no property here requires one when another
    ''' is set.
    ''' </summary>
    Private _ReferralAgencyName As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ReferralAgencyTelephone() As Global.System.String
        Get
            Return Me._ReferralAgencyTelephone
        End Get
        Set
            Me.ReportPropertyChanging("ReferralAgencyTelephone")
            Me._ReferralAgencyTelephone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReferralAgencyTelephone")
        End Set
    End Property
    ''' <summary>
    ''' Stored as plain text, so no digit count or format is checked before the value reaches the
    ''' store.
    ''' </summary>
    Private _ReferralAgencyTelephone As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ReferralAgencyAddress() As Global.System.String
        Get
            Return Me._ReferralAgencyAddress
        End Get
        Set
            Me.ReportPropertyChanging("ReferralAgencyAddress")
            Me._ReferralAgencyAddress = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ReferralAgencyAddress")
        End Set
    End Property
    ''' <summary>
    ''' Nullable text like the other referral fields; setting Nothing is accepted.
    ''' </summary>
    Private _ReferralAgencyAddress As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property EffectiveDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            ' For Nullable(Of DateTime), SetValidValue passes the value through. Nothing means no
            ' date, and no range check is made, so any DateTime the caller supplies is stored as
            ' given.
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ChildName() As Global.System.String
        Get
            Return Me._ChildName
        End Get
        Set
            Me.ReportPropertyChanging("ChildName")
            Me._ChildName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildName")
        End Set
    End Property
    ''' <summary>
    ''' Optional text; no name format or length rule is applied in this class.
    ''' </summary>
    Private _ChildName As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property PostAidIneligibilityReason() As Global.System.String
        Get
            Return Me._PostAidIneligibilityReason
        End Get
        Set
            Me.ReportPropertyChanging("PostAidIneligibilityReason")
            Me._PostAidIneligibilityReason = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PostAidIneligibilityReason")
        End Set
    End Property
    ''' <summary>
    ''' Held apart from the PostAidIneligibility flag; a reason may exist while the flag is False.
    ''' </summary>
    Private _PostAidIneligibilityReason As Global.System.String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProgramTransferEffectiveDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._ProgramTransferEffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("ProgramTransferEffectiveDate")
            ' ProgramTransfer does not gate this date: either may be set or left Nothing without
            ' the other.
            Me._ProgramTransferEffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramTransferEffectiveDate")
        End Set
    End Property
    Private _ProgramTransferEffectiveDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property AuthorizationExpiring12MonthEffectiveDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._AuthorizationExpiring12MonthEffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("AuthorizationExpiring12MonthEffectiveDate")
            ' This date and the AuthorizationExpiring12Month flag are separate nullable values,
            ' each with its own notification pair.
            Me._AuthorizationExpiring12MonthEffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AuthorizationExpiring12MonthEffectiveDate")
        End Set
    End Property
    Private _AuthorizationExpiring12MonthEffectiveDate As Global.System.Nullable(Of Global.System.DateTime)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProgramTransfer() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._ProgramTransfer
        End Get
        Set
            Me.ReportPropertyChanging("ProgramTransfer")
            ' A three-state flag: Nothing, False and True are distinct. In a VB If, Nothing acts
            ' as False, so a caller that must tell "unset" from False has to test HasValue.
            Me._ProgramTransfer = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramTransfer")
        End Set
    End Property
    Private _ProgramTransfer As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property AuthorizationExpiring12Month() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._AuthorizationExpiring12Month
        End Get
        Set
            Me.ReportPropertyChanging("AuthorizationExpiring12Month")
            ' Nothing in this class prevents this flag and AuthorizationExpiring6Month from both
            ' being True at once.
            Me._AuthorizationExpiring12Month = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AuthorizationExpiring12Month")
        End Set
    End Property
    Private _AuthorizationExpiring12Month As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property AuthorizationExpiring6Month() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._AuthorizationExpiring6Month
        End Get
        Set
            Me.ReportPropertyChanging("AuthorizationExpiring6Month")
            ' Three-state like its 12-month counterpart, and not set by the factory, so it starts
            ' as Nothing.
            Me._AuthorizationExpiring6Month = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AuthorizationExpiring6Month")
        End Set
    End Property
    Private _AuthorizationExpiring6Month As Global.System.Nullable(Of Global.System.Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property MissingDoc() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._MissingDoc
        End Get
        Set
            Me.ReportPropertyChanging("MissingDoc")
            ' MissingDoc is nullable as well, so a factory-built object reports it as Nothing
            ' rather than False.
            Me._MissingDoc = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MissingDoc")
        End Set
    End Property
    Private _MissingDoc As Global.System.Nullable(Of Global.System.Boolean)
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore leave the parent out of XML and SOAP output, while DataMember keeps
    ''' it in data contract output, where IsReference handles shared objects. The relationship name
    ''' and role must match the strings used in the accessors.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST113_tlnkFamilyNOA", "FamilyNOA")>  _
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            ' There is no backing field, so each read asks the relationship manager for the
            ' reference and returns its current Value. That Value is Nothing whenever no related
            ' FamilyNOA is present in the reference.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST113_tlnkFamilyNOA", "FamilyNOA").Value
        End Get
        Set
            ' Assigning through Value sets the related end of the relationship; assigning Nothing
            ' removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST113_tlnkFamilyNOA", "FamilyNOA").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable(false) hides the reference object from designer property grids, and DataMember
    ''' lets it travel with the entity in data contract serialization.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property tlnkFamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            ' Returns the EntityReference itself rather than the parent, so callers can call Load,
            ' check IsLoaded or read EntityKey without touching Value.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST113_tlnkFamilyNOA", "FamilyNOA")
        End Get
        Set
            ' A Nothing assignment is ignored, so this property can never be cleared through its
            ' setter; to unlink the parent, set tlnkFamilyNOA to Nothing instead.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedReference joins the given reference object to this entity's
                ' relationship manager under the same relationship and role names used by the
                ' other accessors.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST113_tlnkFamilyNOA", "FamilyNOA", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
