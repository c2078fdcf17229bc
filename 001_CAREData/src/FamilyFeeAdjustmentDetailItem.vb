' Defines an Entity Framework complex type that holds one detail row of a family fee adjustment.
' It carries IDs for the family, child and related records, a start and stop date, and two
' parallel sets of care time, units, rate and total (plain and Real-prefixed), plus an adjustment
' total. It only holds data and computes none of its values from others. Every setter wraps its
' write in ReportPropertyChanging and ReportPropertyChanged so a parent's change tracker sees the
' edit. Each write goes through StructuralObject.SetValidValue, which enforces the declared
' nullability on strings, and the shared factory fills the seven non-nullable members.
Imports System
Imports System.Runtime.Serialization
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
''' <summary>
''' Serializable lets binary formatters copy the private backing fields directly, bypassing the
''' setters and their checks. DataContract with IsReference makes the data-contract serializer write
''' a shared instance once and refer to it afterwards. The NamespaceName and Name given to
''' EdmComplexTypeAttribute must match the complex type in the CAREData model.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeAdjustmentDetailItem")>
<DataContract(IsReference:=True)>
Public Class FamilyFeeAdjustmentDetailItem
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyFeeAdjustmentDetailItem object.
    ''' </summary>
    ''' <param name="resultID">Initial value of the ResultID property.</param>
    ''' <param name="familyID">Initial value of the FamilyID property.</param>
    ''' <param name="startDate">Initial value of the StartDate property.</param>
    ''' <param name="stopDate">Initial value of the StopDate property.</param>
    ''' <param name="childID">Initial value of the ChildID property.</param>
    ''' <param name="careTime">Initial value of the CareTime property.</param>
    ''' <param name="realCareTime">Initial value of the RealCareTime property.</param>
    Public Shared Function CreateFamilyFeeAdjustmentDetailItem(resultID As Integer, familyID As Integer, startDate As Date, stopDate As Date, childID As Integer, careTime As String, realCareTime As String) As FamilyFeeAdjustmentDetailItem
        ' Assigning through the properties instead of the fields means the change notifications
        ' fire and the null check on CareTime and RealCareTime runs, so passing Nothing for either
        ' throws a ConstraintException before anything is returned. The seven parameters are
        ' exactly the members declared IsNullable False; every other property starts as Nothing.
        Dim newItem As New FamilyFeeAdjustmentDetailItem()
        newItem.ResultID = resultID
        newItem.FamilyID = familyID
        newItem.StartDate = startDate
        newItem.StopDate = stopDate
        newItem.ChildID = childID
        newItem.CareTime = careTime
        newItem.RealCareTime = realCareTime
        Return newItem
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' Complex-type members can never be entity keys, hence EntityKeyProperty False; IsNullable
    ''' False matches the Integer type, which cannot hold Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ResultID() As Integer
        Get
            Return _ResultID
        End Get
        Set(value As Integer)
            ' Changing must be reported before the field moves so the tracker can capture the old
            ' value, and Changed after; dropping or swapping either call leaves the parent's
            ' tracked state out of step with the field.
            ReportPropertyChanging("ResultID")
            ' For an Integer there is no null to reject, so SetValidValue hands the value back
            ' unchanged; 0 and negative numbers are accepted like any other.
            _ResultID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ResultID")
        End Set
    End Property
    ''' <summary>
    ''' Backing field that holds 0 until a value is assigned.
    ''' </summary>
    Private _ResultID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Division() As String
        Get
            Return _Division
        End Get
        Set(value As String)
            ReportPropertyChanging("Division")
            ' Passing True tells SetValidValue that Nothing is allowed, so clearing Division to
            ' Nothing succeeds instead of throwing.
            _Division = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Division")
        End Set
    End Property
    Private _Division As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyID")
            ' No range or existence check is made on the ID; any Integer is stored.
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyName() As String
        Get
            Return _FamilyName
        End Get
        Set(value As String)
            ReportPropertyChanging("FamilyName")
            ' Nullable string, so Nothing is stored without error, unlike CareTime further down.
            _FamilyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyName")
        End Set
    End Property
    Private _FamilyName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StartDate() As Date
        Get
            Return _StartDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("StartDate")
            ' Date is a value type, so SetValidValue performs no null check here and Date.MinValue
            ' is accepted.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    ''' <summary>
    ''' Holds Date.MinValue until set; StartDate and StopDate are stored independently, so a
    ''' StopDate one day before StartDate is kept as given.
    ''' </summary>
    Private _StartDate As Date

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StopDate() As Date
        Get
            Return _StopDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("StopDate")
            ' Same notification order as StartDate; the tracker reports StopDate edits under its
            ' own name, so the string passed to both calls must match the property name exactly.
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Date

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildID() As Integer
        Get
            Return _ChildID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ChildID")
            ' Non-nullable Integer set by the factory; a later assignment still raises both
            ' notifications even if the new value equals the old one.
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChildName() As String
        Get
            Return _ChildName
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName")
            ' Nothing is accepted because SetValidValue is told the member is nullable.
            _ChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName")
        End Set
    End Property
    Private _ChildName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramID() As Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProgramID")
            ' Nothing is a legal value here and distinct from 0; a change from 5 to Nothing is
            ' tracked like any other edit.
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SpecialistID() As Nullable(Of Integer)
        Get
            Return _SpecialistID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SpecialistID")
            ' Nullable(Of Integer) passes through SetValidValue unchanged, whether it has a value
            ' or not.
            _SpecialistID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PaymentTypeID() As Nullable(Of Integer)
        Get
            Return _PaymentTypeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("PaymentTypeID")
            ' PaymentTypeID and PaymentType are separate members; setting one never updates the
            ' other.
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PaymentType() As String
        Get
            Return _PaymentType
        End Get
        Set(value As String)
            ReportPropertyChanging("PaymentType")
            ' Nullable string; Nothing clears it without error.
            _PaymentType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PaymentType")
        End Set
    End Property
    Private _PaymentType As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RateTypeID() As Nullable(Of Integer)
        Get
            Return _RateTypeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("RateTypeID")
            ' As with PaymentTypeID, no link to RateType is kept here.
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RateType() As String
        Get
            Return _RateType
        End Get
        Set(value As String)
            ReportPropertyChanging("RateType")
            ' Nullable string; Nothing is stored as is.
            _RateType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RateType")
        End Set
    End Property
    Private _RateType As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CareTimeID() As Nullable(Of Integer)
        Get
            Return _CareTimeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("CareTimeID")
            ' Independent of the CareTime string; both must be filled by the caller.
            _CareTimeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CareTime() As String
        Get
            Return _CareTime
        End Get
        Set(value As String)
            ReportPropertyChanging("CareTime")
            ' Passing False makes SetValidValue throw a ConstraintException when value is Nothing;
            ' Changing has already been reported by then, but the field keeps its previous value.
            _CareTime = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("CareTime")
        End Set
    End Property
    ''' <summary>
    ''' Despite IsNullable False this field is Nothing on a freshly constructed object until the
    ''' factory or a caller assigns it.
    ''' </summary>
    Private _CareTime As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Units() As Nullable(Of Decimal)
        Get
            Return _Units
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Units")
            ' Nothing means no units recorded, which differs from a stored 0.
            _Units = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Units")
        End Set
    End Property
    Private _Units As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Rate() As Nullable(Of Decimal)
        Get
            Return _Rate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Rate")
            ' Decimal keeps exact cents, so a rate of 2.50 is stored without binary rounding.
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property
    Private _Rate As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Total() As Nullable(Of Decimal)
        Get
            Return _Total
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Total")
            ' Stored as given and never derived from Units and Rate here: Units 10 with Rate 2.50
            ' does not set Total to 25.00.
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
    Private _Total As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return _ProviderID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProviderID")
            ' Nullable(Of Integer); any value or Nothing is accepted.
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property InvoiceID() As Nullable(Of Integer)
        Get
            Return _InvoiceID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("InvoiceID")
            ' Nullable; Nothing is stored when no value is supplied.
            _InvoiceID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InvoiceID")
        End Set
    End Property
    Private _InvoiceID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RealProgramID() As Nullable(Of Integer)
        Get
            Return _RealProgramID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("RealProgramID")
            ' Kept separately from ProgramID; neither setter touches the other.
            _RealProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RealProgramID")
        End Set
    End Property
    Private _RealProgramID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RealCareTimeID() As Nullable(Of Integer)
        Get
            Return _RealCareTimeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("RealCareTimeID")
            ' Nullable counterpart to CareTimeID on the Real-prefixed side.
            _RealCareTimeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RealCareTimeID")
        End Set
    End Property
    Private _RealCareTimeID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RealCareTime() As String
        Get
            Return _RealCareTime
        End Get
        Set(value As String)
            ReportPropertyChanging("RealCareTime")
            ' Same ConstraintException rule as CareTime: Nothing is rejected and the earlier
            ' string kept.
            _RealCareTime = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("RealCareTime")
        End Set
    End Property
    Private _RealCareTime As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RealUnits() As Nullable(Of Decimal)
        Get
            Return _RealUnits
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("RealUnits")
            ' Like Units, Nothing and 0 are distinct values.
            _RealUnits = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RealUnits")
        End Set
    End Property
    Private _RealUnits As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RealRate() As Nullable(Of Decimal)
        Get
            Return _RealRate
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("RealRate")
            ' Stored independently of Rate; no comparison between them is made.
            _RealRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RealRate")
        End Set
    End Property
    Private _RealRate As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RealTotal() As Nullable(Of Decimal)
        Get
            Return _RealTotal
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("RealTotal")
            ' Not computed from RealUnits and RealRate; the caller supplies it.
            _RealTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RealTotal")
        End Set
    End Property
    Private _RealTotal As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AdjustmentTotal() As Nullable(Of Decimal)
        Get
            Return _AdjustmentTotal
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("AdjustmentTotal")
            ' Setting Total or RealTotal does not update AdjustmentTotal, and no arithmetic here
            ' ties the three together.
            _AdjustmentTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AdjustmentTotal")
        End Set
    End Property
    ''' <summary>
    ''' Last backing field; like the other Nullable(Of Decimal) fields it has no value until
    ''' assigned.
    ''' </summary>
    Private _AdjustmentTotal As Nullable(Of Decimal)

#End Region

End Class
