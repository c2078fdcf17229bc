' Defines an Entity Framework entity that records, for one family notice keyed by FamilyNOAID,
' which parts of a recertification changed. Each part has a Boolean flag, stored next to nullable
' previous and current values for need status, eligibility, family size, income and fee rates. The
' shared factory builds an instance through the property setters and fills only the key and the
' seven non-nullable flags, so every other value stays Nothing until a caller sets it. Each setter
' wraps its write in ReportPropertyChanging and ReportPropertyChanged so the object context's
' change tracker sees the edit. Nothing here derives a flag from its previous and current pair, so
' callers must keep them consistent.
Option Strict On
Option Explicit On
Option Infer Off

Imports System
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Serializable permits binary serialization of the backing fields. The EdmEntityType attribute
''' maps the class to the same-named entity in the CAREData conceptual model. IsReference:=True
''' makes DataContractSerializer keep object identity, so an entity reached twice in a graph is
''' written once and then referenced.
''' </summary>
<Global.System.Serializable(),
EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_ZENROVEX_Default_Recertification"),
DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_ZENROVEX_Default_Recertification
    Inherits EntityObject

    ''' <summary>
    ''' The body is empty, so a new instance starts with FamilyNOAID 0, every flag False and every
    ''' nullable or string value Nothing; the factory relies on these defaults for the members it
    ''' does not assign.
    ''' </summary>
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Usage", "CA2214:DoNotCallOverridableMethodsInConstructors")>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Assigning through the properties instead of the backing fields raises the change
    ''' notifications for each member. The arguments are independent, so scheduleChanged and
    ''' scheduleNotChanged may both be True or both be False, and no check rejects either
    ''' combination.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_ZENROVEX_Default_Recertification(familyNOAID As Integer, scheduleChanged As Boolean, scheduleNotChanged As Boolean, needStatusChanged As Boolean, eligibilityChanged As Boolean, familySizeChanged As Boolean, familyIncomeChanged As Boolean, familyFeeRateChanged As Boolean) As FamilyNOA_ZENROVEX_Default_Recertification
        Dim newRecertification As FamilyNOA_ZENROVEX_Default_Recertification = New FamilyNOA_ZENROVEX_Default_Recertification()

        With newRecertification
            ' The key setter skips equal values, so passing 0 leaves the default in place without
            ' any Changing or Changed notification.
            .FamilyNOAID = familyNOAID
            .ScheduleChanged = scheduleChanged
            .ScheduleNotChanged = scheduleNotChanged
            .NeedStatusChanged = needStatusChanged
            .EligibilityChanged = eligibilityChanged
            .FamilySizeChanged = familySizeChanged
            .FamilyIncomeChanged = familyIncomeChanged
            .FamilyFeeRateChanged = familyFeeRateChanged
        End With

        Return newRecertification
    End Function

    ''' <summary>
    ''' FamilyNOAID is the entity key and cannot be null, and its setter is the only one that
    ''' compares the new value with the old one before writing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
    DataMemberAttribute()>
    Public Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            ' Only a real change is reported. Assigning 5 over an existing 5 fires no events and
            ' does not mark the key as modified in the tracker.
            If _FamilyNOAID <> value Then
                ReportPropertyChanging("FamilyNOAID")
                ' For a non-nullable Integer, SetValidValue hands the value back unchanged, so
                ' this stores exactly what was passed.
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    ''' <summary>
    ''' RecertificationEffectiveDate is nullable, so Nothing is a valid stored state meaning no date
    ''' has been recorded.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property RecertificationEffectiveDate As Nullable(Of Date)
        Get
            Return _RecertificationEffectiveDate
        End Get
        Set(value As Nullable(Of Date))
            ' Unlike the key setter, this setter and every other non-key setter reports a change
            ' even when the new value equals the old one, so re-assigning the same date still
            ' raises both events.
            ReportPropertyChanging("RecertificationEffectiveDate")
            _RecertificationEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RecertificationEffectiveDate")
        End Set
    End Property
    Private _RecertificationEffectiveDate As Nullable(Of Date)

    ''' <summary>
    ''' The flags are mapped with IsNullable False, so each flag always holds True or False and
    ''' defaults to False until assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False),
    DataMemberAttribute()>
    Public Property ScheduleChanged As Boolean
        Get
            Return _ScheduleChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ScheduleChanged")
            _ScheduleChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleChanged")
        End Set
    End Property
    Private _ScheduleChanged As Boolean

    ''' <summary>
    ''' ScheduleNotChanged is a separate column rather than the negation of ScheduleChanged, and the
    ''' setters never update one flag when the other changes.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False),
    DataMemberAttribute()>
    Public Property ScheduleNotChanged As Boolean
        Get
            Return _ScheduleNotChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ScheduleNotChanged")
            _ScheduleNotChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleNotChanged")
        End Set
    End Property
    Private _ScheduleNotChanged As Boolean

    ''' <summary>
    ''' Programs is free text with no format checks here; any string, including an empty one, is
    ''' stored as given.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property Programs As String
        Get
            Return _Programs
        End Get
        Set(value As String)
            ReportPropertyChanging("Programs")
            ' The True argument tells SetValidValue that the property is nullable, so Nothing is
            ' accepted and stored. With False it would throw on Nothing.
            _Programs = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Programs")
        End Set
    End Property
    Private _Programs As String

    <EdmScalarPropertyAttribute(IsNullable:=False),
    DataMemberAttribute()>
    Public Property NeedStatusChanged As Boolean
        Get
            Return _NeedStatusChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("NeedStatusChanged")
            _NeedStatusChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NeedStatusChanged")
        End Set
    End Property
    Private _NeedStatusChanged As Boolean

    ''' <summary>
    ''' Previous and current need status IDs are kept as a pair. NeedStatusChanged is not compared
    ''' against them, so a pair of 2 and 3 can sit beside a False flag.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property PreviousNeedStatusID As Nullable(Of Integer)
        Get
            Return _PreviousNeedStatusID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("PreviousNeedStatusID")
            _PreviousNeedStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousNeedStatusID")
        End Set
    End Property
    Private _PreviousNeedStatusID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property CurrentNeedStatusID As Nullable(Of Integer)
        Get
            Return _CurrentNeedStatusID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("CurrentNeedStatusID")
            _CurrentNeedStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentNeedStatusID")
        End Set
    End Property
    Private _CurrentNeedStatusID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(IsNullable:=False),
    DataMemberAttribute()>
    Public Property EligibilityChanged As Boolean
        Get
            Return _EligibilityChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("EligibilityChanged")
            _EligibilityChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EligibilityChanged")
        End Set
    End Property
    Private _EligibilityChanged As Boolean

    ''' <summary>
    ''' The eligibility IDs follow the same previous and current pattern as need status, and
    ''' EligibilityChanged is set independently of them.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property PreviousEligibilityID As Nullable(Of Integer)
        Get
            Return _PreviousEligibilityID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("PreviousEligibilityID")
            _PreviousEligibilityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousEligibilityID")
        End Set
    End Property
    Private _PreviousEligibilityID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property CurrentEligibilityID As Nullable(Of Integer)
        Get
            Return _CurrentEligibilityID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("CurrentEligibilityID")
            _CurrentEligibilityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentEligibilityID")
        End Set
    End Property
    Private _CurrentEligibilityID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(IsNullable:=False),
    DataMemberAttribute()>
    Public Property FamilySizeChanged As Boolean
        Get
            Return _FamilySizeChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("FamilySizeChanged")
            _FamilySizeChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilySizeChanged")
        End Set
    End Property
    Private _FamilySizeChanged As Boolean

    ''' <summary>
    ''' Family size is a nullable Byte, so stored sizes range from 0 to 255. A caller converting 300
    ''' with CByte under Option Strict gets an OverflowException before this setter runs.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property PreviousFamilySize As Nullable(Of Byte)
        Get
            Return _PreviousFamilySize
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("PreviousFamilySize")
            _PreviousFamilySize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousFamilySize")
        End Set
    End Property
    Private _PreviousFamilySize As Nullable(Of Byte)

    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property CurrentFamilySize As Nullable(Of Byte)
        Get
            Return _CurrentFamilySize
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("CurrentFamilySize")
            _CurrentFamilySize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentFamilySize")
        End Set
    End Property
    Private _CurrentFamilySize As Nullable(Of Byte)

    ''' <summary>
    ''' FamilyIncomeChanged is independent of the income pair below, so setting PreviousFamilyIncome
    ''' 1200 and CurrentFamilyIncome 1500 leaves the flag False unless the caller sets it.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=False),
    DataMemberAttribute()>
    Public Property FamilyIncomeChanged As Boolean
        Get
            Return _FamilyIncomeChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("FamilyIncomeChanged")
            _FamilyIncomeChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyIncomeChanged")
        End Set
    End Property
    Private _FamilyIncomeChanged As Boolean

    ''' <summary>
    ''' Income uses Decimal, so amounts keep exact base-ten cents and avoid floating-point rounding.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property PreviousFamilyIncome As Nullable(Of Decimal)
        Get
            Return _PreviousFamilyIncome
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PreviousFamilyIncome")
            _PreviousFamilyIncome = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousFamilyIncome")
        End Set
    End Property
    Private _PreviousFamilyIncome As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property CurrentFamilyIncome As Nullable(Of Decimal)
        Get
            Return _CurrentFamilyIncome
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("CurrentFamilyIncome")
            _CurrentFamilyIncome = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentFamilyIncome")
        End Set
    End Property
    Private _CurrentFamilyIncome As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=False),
    DataMemberAttribute()>
    Public Property FamilyFeeRateChanged As Boolean
        Get
            Return _FamilyFeeRateChanged
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("FamilyFeeRateChanged")
            _FamilyFeeRateChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeRateChanged")
        End Set
    End Property
    Private _FamilyFeeRateChanged As Boolean

    ''' <summary>
    ''' FamilyFeeEffectiveDate is stored apart from RecertificationEffectiveDate, so the two dates
    ''' can differ or either one can be Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property FamilyFeeEffectiveDate As Nullable(Of Date)
        Get
            Return _FamilyFeeEffectiveDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("FamilyFeeEffectiveDate")
            _FamilyFeeEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeEffectiveDate")
        End Set
    End Property
    Private _FamilyFeeEffectiveDate As Nullable(Of Date)

    ''' <summary>
    ''' The part-time and full-time rates are nullable Decimal pairs, and Nothing stays distinct
    ''' from a rate of 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property PreviousPartTimeRate As Nullable(Of Decimal)
        Get
            Return _PreviousPartTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PreviousPartTimeRate")
            _PreviousPartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousPartTimeRate")
        End Set
    End Property
    Private _PreviousPartTimeRate As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property CurrentPartTimeRate As Nullable(Of Decimal)
        Get
            Return _CurrentPartTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("CurrentPartTimeRate")
            _CurrentPartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentPartTimeRate")
        End Set
    End Property
    Private _CurrentPartTimeRate As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property PreviousFullTimeRate As Nullable(Of Decimal)
        Get
            Return _PreviousFullTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("PreviousFullTimeRate")
            _PreviousFullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousFullTimeRate")
        End Set
    End Property
    Private _PreviousFullTimeRate As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property CurrentFullTimeRate As Nullable(Of Decimal)
        Get
            Return _CurrentFullTimeRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("CurrentFullTimeRate")
            _CurrentFullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentFullTimeRate")
        End Set
    End Property
    Private _CurrentFullTimeRate As Nullable(Of Decimal)

    ''' <summary>
    ''' PreviousRate and CurrentRate hold text alongside the Decimal rate pairs, and no code here
    ''' keeps the text in step with the numbers.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property PreviousRate As String
        Get
            Return _PreviousRate
        End Get
        Set(value As String)
            ReportPropertyChanging("PreviousRate")
            ' The string rate setters pass True like Programs, so Nothing is stored without an
            ' exception.
            _PreviousRate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PreviousRate")
        End Set
    End Property
    Private _PreviousRate As String

    <EdmScalarPropertyAttribute(IsNullable:=True),
    DataMemberAttribute()>
    Public Property CurrentRate As String
        Get
            Return _CurrentRate
        End Get
        Set(value As String)
            ReportPropertyChanging("CurrentRate")
            _CurrentRate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CurrentRate")
        End Set
    End Property
    Private _CurrentRate As String

End Class
