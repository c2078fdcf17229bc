' Holds one imported fixed-fee row for a schedule as an Entity Framework ObjectContext entity: a
' dated, described decimal amount with two byte codes, a paid-by-parent flag, and an optional fee
' type, program and department. The factory fills every non-nullable column, and the three
' nullable ones stay Nothing until assigned. Each setter reports the change to the entity's change
' tracking before and after storing the value. Non-nullable string setters reject Nothing through
' StructuralObject.SetValidValue, so a row cannot hold a missing schedule ID or description.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' EdmEntityType binds the class to the CAREData conceptual model by namespace and name.
''' DataContract with IsReference:=True makes the data contract serializer keep object identity
''' instead of copying shared instances. Serializable also allows binary serialization.
''' </summary>
<EdmEntityType(NamespaceName:="CAREData", Name:="ImportScheduleFixedFee"), DataContract(IsReference:=True), Serializable()>
Public Class ImportScheduleFixedFee
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ImportScheduleFixedFee object.
    ''' </summary>
    Public Shared Function CreateImportScheduleFixedFee(id As Global.System.Int32, scheduleUniqueID As Global.System.String, feeDate As Global.System.DateTime, feeDescription As Global.System.String, feeAmount As Global.System.Decimal, appliesTo As Global.System.Byte, recurrence As Global.System.Byte, paidByParent As Global.System.Boolean) As ImportScheduleFixedFee
        ' Properties are assigned one by one through their setters, so the same validation applies
        ' as for later edits. If scheduleUniqueID or feeDescription is Nothing, the setter throws
        ' after the earlier properties are already set, and the caller receives the exception
        ' instead of a half-filled entity.
        Dim importScheduleFixedFee As New ImportScheduleFixedFee()
        importScheduleFixedFee.ID = id
        importScheduleFixedFee.ScheduleUniqueID = scheduleUniqueID
        importScheduleFixedFee.FeeDate = feeDate
        importScheduleFixedFee.FeeDescription = feeDescription
        importScheduleFixedFee.FeeAmount = feeAmount
        importScheduleFixedFee.AppliesTo = appliesTo
        importScheduleFixedFee.Recurrence = recurrence
        importScheduleFixedFee.PaidByParent = paidByParent
        Return importScheduleFixedFee
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property ID() As Global.System.Int32
        Get
            Return _ID
        End Get
        Set(value As Global.System.Int32)
            ' Only the key setter compares before notifying. Reassigning the same ID to an entity
            ' that the context already tracks therefore raises no change events, so no key change
            ' is reported.
            If _ID <> value Then
                ' The changing notice must come before the assignment so the tracker can capture
                ' the original value. The changed notice comes after it so the new value is what
                ' gets recorded.
                ReportPropertyChanging("ID")
                ' For a non-nullable value type, SetValidValue returns the value unchanged. Here
                ' it only keeps the setter in the same pattern as the string and nullable
                ' properties.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property ScheduleUniqueID() As Global.System.String
        Get
            Return _ScheduleUniqueID
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("ScheduleUniqueID")
            ' The False argument marks the column as non-nullable, so assigning Nothing throws
            ' instead of storing it. Any other string is stored as is, with no trimming or length
            ' check here.
            _ScheduleUniqueID = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ScheduleUniqueID")
        End Set
    End Property
    Private _ScheduleUniqueID As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property FeeDate() As Global.System.DateTime
        Get
            Return _FeeDate
        End Get
        Set(value As Global.System.DateTime)
            ' Unlike ID, this setter raises both notifications even when the new date equals the
            ' current one. Repeated identical assignments are therefore still reported to change
            ' tracking.
            ReportPropertyChanging("FeeDate")
            _FeeDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FeeDate")
        End Set
    End Property
    Private _FeeDate As Global.System.DateTime

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property FeeDescription() As Global.System.String
        Get
            Return _FeeDescription
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("FeeDescription")
            _FeeDescription = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("FeeDescription")
        End Set
    End Property
    Private _FeeDescription As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property FeeAmount() As Global.System.Decimal
        Get
            Return _FeeAmount
        End Get
        Set(value As Global.System.Decimal)
            ReportPropertyChanging("FeeAmount")
            ' The amount is stored exactly as given, with no rounding, scale or sign check. A
            ' negative or zero fee passes through unchanged.
            _FeeAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FeeAmount")
        End Set
    End Property
    Private _FeeAmount As Global.System.Decimal

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property AppliesTo() As Global.System.Byte
        Get
            Return _AppliesTo
        End Get
        Set(value As Global.System.Byte)
            ' The parameter is a Byte, so only values 0 through 255 can reach this setter.
            ' Converting a larger integer to Byte fails at the caller before the setter runs.
            ReportPropertyChanging("AppliesTo")
            _AppliesTo = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AppliesTo")
        End Set
    End Property
    Private _AppliesTo As Global.System.Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Recurrence() As Global.System.Byte
        Get
            Return _Recurrence
        End Get
        Set(value As Global.System.Byte)
            ReportPropertyChanging("Recurrence")
            ' Recurrence follows the same byte rules as AppliesTo, and the factory requires both.
            _Recurrence = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Recurrence")
        End Set
    End Property
    Private _Recurrence As Global.System.Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property PaidByParent() As Global.System.Boolean
        Get
            Return _PaidByParent
        End Get
        Set(value As Global.System.Boolean)
            ReportPropertyChanging("PaidByParent")
            ' The factory requires a Boolean here, so a fee created through
            ' CreateImportScheduleFixedFee always has an explicit True or False.
            _PaidByParent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaidByParent")
        End Set
    End Property
    Private _PaidByParent As Global.System.Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property FeeTypeID() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _FeeTypeID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            ReportPropertyChanging("FeeTypeID")
            ' The nullable overload passes Nothing through unchanged, so a fee can exist without a
            ' fee type. The factory never sets this property, so it starts with HasValue False.
            _FeeTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FeeTypeID")
        End Set
    End Property
    Private _FeeTypeID As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property ProgramID() As Global.System.String
        Get
            Return _ProgramID
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("ProgramID")
            ' True marks the column as nullable, so Nothing is accepted and stored. Only the two
            ' non-nullable string properties of this class use False.
            _ProgramID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property Department() As Global.System.String
        Get
            Return _Department
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Department")
            ' Same nullable rule as ProgramID, and the factory leaves Department unset.
            _Department = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Department")
        End Set
    End Property
    Private _Department As Global.System.String

#End Region

End Class
