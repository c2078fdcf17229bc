' Holds one row of the CAREData entity FamilyNOA_ZENROVEX_Default_Change as an Entity Framework
' EntityObject keyed by FamilyNOAID. Most change kinds are a Boolean flag that is always present
' plus optional values next to it: previous and current rates, effective dates, limited-service
' start and stop dates, and previous and current IDs, sizes and incomes. The shared factory fills
' the key and every non-nullable flag and leaves the optional values Nothing. Each setter wraps
' its field write in ReportPropertyChanging and ReportPropertyChanged so an owning context's
' change tracker sees it. The Serializable and DataContract attributes let instances go through
' the matching serializers. Option Strict Off lets callers assign wider numbers to the Byte and
' Decimal properties, with the conversion checked only at run time.
Option Strict Off
Option Explicit On

Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' There are no comments for CAREData.FamilyNOA_ZENROVEX_Default_Change in the schema.
''' </summary>
<Serializable()> _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_ZENROVEX_Default_Change")> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class FamilyNOA_ZENROVEX_Default_Change
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyNOA_ZENROVEX_Default_Change object.
    ''' </summary>
    ''' <param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    ''' <param name="familyFeeRateChanged">Initial value of the FamilyFeeRateChanged property.</param>
    ''' <param name="childScheduleAttached">Initial value of the ChildScheduleAttached property.</param>
    ''' <param name="approvedLimitedTermServices">Initial value of the ApprovedLimitedTermServices property.</param>
    ''' <param name="needStatusChanged">Initial value of the NeedStatusChanged property.</param>
    ''' <param name="eligibilityChanged">Initial value of the EligibilityChanged property.</param>
    ''' <param name="familySizeChanged">Initial value of the FamilySizeChanged property.</param>
    ''' <param name="familyIncomeChanged">Initial value of the FamilyIncomeChanged property.</param>
    Public Shared Function CreateFamilyNOA_ZENROVEX_Default_Change(familyNOAID As Global.System.Int32, familyFeeRateChanged As Global.System.Boolean, childScheduleAttached As Global.System.Boolean, approvedLimitedTermServices As Global.System.Boolean, needStatusChanged As Global.System.Boolean, eligibilityChanged As Global.System.Boolean, familySizeChanged As Global.System.Boolean, familyIncomeChanged As Global.System.Boolean) As FamilyNOA_ZENROVEX_Default_Change
        ' The instance is built with New, so it is detached from any context. Every field starts
        ' at its default: the key is 0, all seven flags are False, and every nullable value is
        ' Nothing.
        Dim familyNOA_ZENROVEX_Default_Change As New FamilyNOA_ZENROVEX_Default_Change()
        ' The key goes through its guarded setter. Passing 0 equals the default, so no change
        ' notifications fire. Any other ID, for example 17, raises the changing and changed
        ' notifications before it is stored.
        familyNOA_ZENROVEX_Default_Change.FamilyNOAID = familyNOAID
        ' The parameters are exactly the columns marked IsNullable:=False: the key and seven
        ' flags. Each flag is assigned through its own setter, so each assignment raises its own
        ' pair of notifications even when the value is False.
        familyNOA_ZENROVEX_Default_Change.FamilyFeeRateChanged = familyFeeRateChanged
        familyNOA_ZENROVEX_Default_Change.ChildScheduleAttached = childScheduleAttached
        familyNOA_ZENROVEX_Default_Change.ApprovedLimitedTermServices = approvedLimitedTermServices
        familyNOA_ZENROVEX_Default_Change.NeedStatusChanged = needStatusChanged
        familyNOA_ZENROVEX_Default_Change.EligibilityChanged = eligibilityChanged
        familyNOA_ZENROVEX_Default_Change.FamilySizeChanged = familySizeChanged
        ' After the last flag is set, the dates, rates, IDs, sizes, incomes and strings are still
        ' Nothing. Callers must set them separately if a row needs them.
        familyNOA_ZENROVEX_Default_Change.FamilyIncomeChanged = familyIncomeChanged
        ' The returned object is not attached to any context. Adding it to one is left to the
        ' caller.
        Return familyNOA_ZENROVEX_Default_Change
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for Property FamilyNOAID in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FamilyNOAID() As Global.System.Int32
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Global.System.Int32)
            ' This is the only setter in the class that compares before writing. Assigning the
            ' same key again, for example 42 over 42, skips both notifications. Re-setting an
            ' unchanged key therefore never reaches the change tracker, which rejects key changes
            ' on an entity it already tracks.
            If _FamilyNOAID <> value Then
                ' The changing notification comes before the write so the tracker can capture the
                ' original value while the field still holds it.
                ReportPropertyChanging("FamilyNOAID")
                ' For a non-nullable Int32, SetValidValue returns the value as given. The call
                ' keeps this setter in the same shape as the others.
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ' The changed notification follows the write. It raises PropertyChanged for bound
                ' listeners only once the new key is in the field.
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the entity key. As a plain Int32 it cannot hold Nothing, which matches
    ''' IsNullable:=False on the property.
    ''' </summary>
    Private _FamilyNOAID As Global.System.Int32

    ''' <summary>
    ''' There are no comments for Property ChangeEffectiveDate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChangeEffectiveDate() As Global.System.Nullable(Of Date)
        Get
            Return _ChangeEffectiveDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' This setter does not check for equality. Assigning the same date, or Nothing over
            ' Nothing, still raises both notifications, so the property is reported as changing
            ' even when its value does not.
            ReportPropertyChanging("ChangeEffectiveDate")
            ' SetValidValue passes a Nullable(Of Date) through unchanged, so Nothing is stored as
            ' it is.
            _ChangeEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChangeEffectiveDate")
        End Set
    End Property
    ''' <summary>
    ''' This field stays Nothing after the factory runs because it is not a factory parameter.
    ''' </summary>
    Private _ChangeEffectiveDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property Programs in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Programs() As Global.System.String
        Get
            Return _Programs
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Programs")
            ' The True argument tells SetValidValue that Nothing is acceptable, matching
            ' IsNullable:=True on the attribute. With False, a Nothing value would throw instead
            ' of being stored.
            _Programs = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Programs")
        End Set
    End Property
    ''' <summary>
    ''' Free text. This class enforces no length or format on it.
    ''' </summary>
    Private _Programs As Global.System.String

    ''' <summary>
    ''' There are no comments for Property FamilyFeeRateChanged in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FamilyFeeRateChanged() As Global.System.Boolean
        Get
            Return _FamilyFeeRateChanged
        End Get
        Set(value As Global.System.Boolean)
            ' The flag is a plain Boolean, so it is always True or False. A new instance gets its
            ' value from the factory's familyFeeRateChanged argument.
            ReportPropertyChanging("FamilyFeeRateChanged")
            _FamilyFeeRateChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeRateChanged")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the fee-rate flag. It is non-nullable, so serialization and persistence
    ''' always carry a value.
    ''' </summary>
    Private _FamilyFeeRateChanged As Global.System.Boolean

    ''' <summary>
    ''' There are no comments for Property FamilyFeeEffectiveDate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FamilyFeeEffectiveDate() As Global.System.Nullable(Of Date)
        Get
            Return _FamilyFeeEffectiveDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' Nothing is accepted here even when FamilyFeeRateChanged is True. No code in this
            ' class ties the date to the flag, so any such rule has to be kept by the caller.
            ReportPropertyChanging("FamilyFeeEffectiveDate")
            _FamilyFeeEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeEffectiveDate")
        End Set
    End Property
    Private _FamilyFeeEffectiveDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property PreviousPartTimeRate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PreviousPartTimeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return _PreviousPartTimeRate
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ' The previous and current part-time rates are independent nullable Decimals. This
            ' class never compares them or derives one from the other, so a change from 4.50 to
            ' 5.25 has to be written to both properties by the caller.
            ReportPropertyChanging("PreviousPartTimeRate")
            _PreviousPartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousPartTimeRate")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the previous part-time rate. It stays Nothing until something assigns it.
    ''' </summary>
    Private _PreviousPartTimeRate As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' There are no comments for Property CurrentPartTimeRate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CurrentPartTimeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return _CurrentPartTimeRate
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ' Assigning the same rate again still raises both notifications, because the setter
            ' has no equality check.
            ReportPropertyChanging("CurrentPartTimeRate")
            _CurrentPartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentPartTimeRate")
        End Set
    End Property
    Private _CurrentPartTimeRate As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' There are no comments for Property PreviousFullTimeRate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PreviousFullTimeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return _PreviousFullTimeRate
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ' The full-time pair works like the part-time pair. Either value may be Nothing while
            ' the other is set; for example, a previous rate of Nothing and a current rate of 200
            ' are stored as given.
            ReportPropertyChanging("PreviousFullTimeRate")
            _PreviousFullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousFullTimeRate")
        End Set
    End Property
    Private _PreviousFullTimeRate As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' There are no comments for Property CurrentFullTimeRate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CurrentFullTimeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return _CurrentFullTimeRate
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ' The current full-time rate goes through the same notify, write, notify order. Values
            ' below zero are not rejected here.
            ReportPropertyChanging("CurrentFullTimeRate")
            _CurrentFullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentFullTimeRate")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the current full-time rate. Decimal keeps amounts exact, with no binary
    ''' rounding.
    ''' </summary>
    Private _CurrentFullTimeRate As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' There are no comments for Property ChildScheduleAttached in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ChildScheduleAttached() As Global.System.Boolean
        Get
            Return _ChildScheduleAttached
        End Get
        Set(value As Global.System.Boolean)
            ' A non-nullable flag that the factory sets. Like the other flags, it raises
            ' notifications on every assignment, whatever the old value.
            ReportPropertyChanging("ChildScheduleAttached")
            _ChildScheduleAttached = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildScheduleAttached")
        End Set
    End Property
    Private _ChildScheduleAttached As Global.System.Boolean

    ''' <summary>
    ''' There are no comments for Property ScheduleEffectiveDate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ScheduleEffectiveDate() As Global.System.Nullable(Of Date)
        Get
            Return _ScheduleEffectiveDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' This optional date has no link in code to ChildScheduleAttached. It can be set while
            ' the flag is False, or left Nothing while the flag is True.
            ReportPropertyChanging("ScheduleEffectiveDate")
            _ScheduleEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleEffectiveDate")
        End Set
    End Property
    Private _ScheduleEffectiveDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property ApprovedLimitedTermServices in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ApprovedLimitedTermServices() As Global.System.Boolean
        Get
            Return _ApprovedLimitedTermServices
        End Get
        Set(value As Global.System.Boolean)
            ' A non-nullable flag that the factory sets. The limited-service dates below do not
            ' depend on it in this class.
            ReportPropertyChanging("ApprovedLimitedTermServices")
            _ApprovedLimitedTermServices = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ApprovedLimitedTermServices")
        End Set
    End Property
    Private _ApprovedLimitedTermServices As Global.System.Boolean

    ''' <summary>
    ''' There are no comments for Property LimitedServiceStartDate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property LimitedServiceStartDate() As Global.System.Nullable(Of Date)
        Get
            Return _LimitedServiceStartDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' The start date is stored independently of the stop date and of
            ' ApprovedLimitedTermServices. Any of them can be Nothing on its own.
            ReportPropertyChanging("LimitedServiceStartDate")
            _LimitedServiceStartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LimitedServiceStartDate")
        End Set
    End Property
    Private _LimitedServiceStartDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property LimitedServiceStopDate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property LimitedServiceStopDate() As Global.System.Nullable(Of Date)
        Get
            Return _LimitedServiceStopDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            ' This setter does not compare the stop date with LimitedServiceStartDate. A stop date
            ' earlier than the start date is stored as given.
            ReportPropertyChanging("LimitedServiceStopDate")
            _LimitedServiceStopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LimitedServiceStopDate")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the stop date. Nothing means no stop date has been assigned.
    ''' </summary>
    Private _LimitedServiceStopDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property NeedStatusChanged in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property NeedStatusChanged() As Global.System.Boolean
        Get
            Return _NeedStatusChanged
        End Get
        Set(value As Global.System.Boolean)
            ' A non-nullable flag that the factory sets. Its two ID companions below are nullable
            ' and may stay Nothing.
            ReportPropertyChanging("NeedStatusChanged")
            _NeedStatusChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NeedStatusChanged")
        End Set
    End Property
    Private _NeedStatusChanged As Global.System.Boolean

    ''' <summary>
    ''' There are no comments for Property PreviousNeedStatusID in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PreviousNeedStatusID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _PreviousNeedStatusID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            ' The ID is a nullable Int32. This class declares no navigation property for it, so
            ' turning the ID into a related row is left to the caller.
            ReportPropertyChanging("PreviousNeedStatusID")
            _PreviousNeedStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousNeedStatusID")
        End Set
    End Property
    Private _PreviousNeedStatusID As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' There are no comments for Property CurrentNeedStatusID in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CurrentNeedStatusID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _CurrentNeedStatusID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            ' The current ID is stored without any check against the previous ID. Setting both to
            ' the same value, for example 3 and 3, is accepted even if NeedStatusChanged is True.
            ReportPropertyChanging("CurrentNeedStatusID")
            _CurrentNeedStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentNeedStatusID")
        End Set
    End Property
    Private _CurrentNeedStatusID As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' There are no comments for Property EligibilityChanged in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property EligibilityChanged() As Global.System.Boolean
        Get
            Return _EligibilityChanged
        End Get
        Set(value As Global.System.Boolean)
            ' A non-nullable flag that the factory sets, with the same notification pattern as the
            ' other flags.
            ReportPropertyChanging("EligibilityChanged")
            _EligibilityChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EligibilityChanged")
        End Set
    End Property
    Private _EligibilityChanged As Global.System.Boolean

    ''' <summary>
    ''' There are no comments for Property PreviousEligibilityID in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PreviousEligibilityID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _PreviousEligibilityID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            ' A nullable Int32 with no navigation property in this class. Nothing is stored as it
            ' is.
            ReportPropertyChanging("PreviousEligibilityID")
            _PreviousEligibilityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousEligibilityID")
        End Set
    End Property
    Private _PreviousEligibilityID As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' There are no comments for Property CurrentEligibilityID in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CurrentEligibilityID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _CurrentEligibilityID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            ' The current ID is independent of PreviousEligibilityID and of the flag. This setter
            ' enforces no relation between them.
            ReportPropertyChanging("CurrentEligibilityID")
            _CurrentEligibilityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentEligibilityID")
        End Set
    End Property
    Private _CurrentEligibilityID As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' There are no comments for Property FamilySizeChanged in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FamilySizeChanged() As Global.System.Boolean
        Get
            Return _FamilySizeChanged
        End Get
        Set(value As Global.System.Boolean)
            ' A non-nullable flag that the factory sets. The two size values below use the Byte
            ' type, not Int32.
            ReportPropertyChanging("FamilySizeChanged")
            _FamilySizeChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilySizeChanged")
        End Set
    End Property
    Private _FamilySizeChanged As Global.System.Boolean

    ''' <summary>
    ''' There are no comments for Property PreviousFamilySize in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PreviousFamilySize() As Global.System.Nullable(Of Global.System.Byte)
        Get
            Return _PreviousFamilySize
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Byte))
            ' Nullable(Of Byte) limits the size to 0 through 255. Because Option Strict is Off,
            ' assigning an Integer such as 300 compiles, but it throws OverflowException during
            ' the implicit conversion before this setter runs, so no notification fires and the
            ' field keeps its old value.
            ReportPropertyChanging("PreviousFamilySize")
            _PreviousFamilySize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousFamilySize")
        End Set
    End Property
    Private _PreviousFamilySize As Global.System.Nullable(Of Global.System.Byte)

    ''' <summary>
    ''' There are no comments for Property CurrentFamilySize in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CurrentFamilySize() As Global.System.Nullable(Of Global.System.Byte)
        Get
            Return _CurrentFamilySize
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Byte))
            ' The current size has the same 0 to 255 range. A family size of 0 is a valid Byte and
            ' is stored without complaint.
            ReportPropertyChanging("CurrentFamilySize")
            _CurrentFamilySize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentFamilySize")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the current size. It stays Nothing until assigned because the factory does
    ''' not take it.
    ''' </summary>
    Private _CurrentFamilySize As Global.System.Nullable(Of Global.System.Byte)

    ''' <summary>
    ''' There are no comments for Property FamilyIncomeChanged in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FamilyIncomeChanged() As Global.System.Boolean
        Get
            Return _FamilyIncomeChanged
        End Get
        Set(value As Global.System.Boolean)
            ' A non-nullable flag that the factory sets. The two income values below are nullable
            ' Decimals.
            ReportPropertyChanging("FamilyIncomeChanged")
            _FamilyIncomeChanged = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyIncomeChanged")
        End Set
    End Property
    Private _FamilyIncomeChanged As Global.System.Boolean

    ''' <summary>
    ''' There are no comments for Property PreviousFamilyIncome in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PreviousFamilyIncome() As Global.System.Nullable(Of Decimal)
        Get
            Return _PreviousFamilyIncome
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ' Decimal keeps the income exact, so an amount such as 2500.10 round-trips through
            ' persistence and serialization unchanged. Negative amounts are not rejected here.
            ReportPropertyChanging("PreviousFamilyIncome")
            _PreviousFamilyIncome = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreviousFamilyIncome")
        End Set
    End Property
    Private _PreviousFamilyIncome As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' There are no comments for Property CurrentFamilyIncome in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CurrentFamilyIncome() As Global.System.Nullable(Of Decimal)
        Get
            Return _CurrentFamilyIncome
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            ' The current income is written without comparison to PreviousFamilyIncome. Both may
            ' hold the same amount even when FamilyIncomeChanged is True.
            ReportPropertyChanging("CurrentFamilyIncome")
            _CurrentFamilyIncome = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentFamilyIncome")
        End Set
    End Property
    Private _CurrentFamilyIncome As Global.System.Nullable(Of Decimal)

    ''' <summary>
    ''' There are no comments for Property PreviousRate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PreviousRate() As Global.System.String
        Get
            Return _PreviousRate
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("PreviousRate")
            ' These rates are strings, unlike the Decimal part-time and full-time rates. No
            ' numeric format or range is checked when they are set, and the True argument allows
            ' Nothing.
            _PreviousRate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PreviousRate")
        End Set
    End Property
    Private _PreviousRate As Global.System.String

    ''' <summary>
    ''' There are no comments for Property CurrentRate in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CurrentRate() As Global.System.String
        Get
            Return _CurrentRate
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("CurrentRate")
            ' Same rules as PreviousRate: Nothing is allowed, any text is accepted, and both
            ' notifications fire on every assignment, including one that repeats the current text.
            _CurrentRate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CurrentRate")
        End Set
    End Property
    ''' <summary>
    ''' Last backing field. Because the class declares no constructor of its own, this field and
    ''' every other nullable field stay Nothing until assigned.
    ''' </summary>
    Private _CurrentRate As Global.System.String

#End Region

End Class
