' Holds one check register row as a complex type of the CAREData Entity Framework model, so a
' query result can be mapped into it and sent through DataContract serialization. Each property
' keeps a private backing field. Every write goes through ReportPropertyChanging, then
' StructuralObject.SetValidValue, then ReportPropertyChanged, so whatever owns the complex object
' is told of the edit. The shared factory builds an instance by running those same setters one
' after another, so the checks that apply to direct assignment also apply to it. The four String
' members refuse Nothing when set, and the Int32, DateTime and Decimal members cannot hold Nothing
' at all.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Check register row in which every member is required, so a result column that comes back null
''' cannot be mapped onto this shape.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="CheckRegisterItem")>
<DataContractAttribute(IsReference:=True)>
Public Class CheckRegisterItem
    Inherits ComplexObject

    Private _CheckID As Global.System.Int32
    Private _CheckNumber As Global.System.Int32
    Private _BankAccountID As Global.System.Int32
    ''' <summary>
    ''' _BankAccountCode, _PayeeName, _Void and _Reconciled start as Nothing on a new instance even
    ''' though their setters refuse Nothing, so the rule is enforced only by assignment through the
    ''' properties.
    ''' </summary>
    Private _BankAccountCode As Global.System.String
    Private _PayeeName As Global.System.String
    ''' <summary>
    ''' CheckDate and CheckPrintedDate are plain DateTime, so until assigned they hold
    ''' DateTime.MinValue rather than Nothing.
    ''' </summary>
    Private _CheckDate As Global.System.DateTime
    Private _CheckPrintedDate As Global.System.DateTime
    Private _Void As Global.System.String
    Private _Reconciled As Global.System.String
    ''' <summary>
    ''' Total defaults to 0 until set, so an unset total cannot be told apart from a zero amount.
    ''' </summary>
    Private _Total As Global.System.Decimal

    ''' <summary>
    ''' Takes every member because none is nullable. Setters run in order, so a Nothing
    ''' bankAccountCode throws before payeeName and the later values are assigned.
    ''' </summary>
    Public Shared Function CreateCheckRegisterItem(checkID As Global.System.Int32, checkNumber As Global.System.Int32, bankAccountID As Global.System.Int32, bankAccountCode As Global.System.String, payeeName As Global.System.String, checkDate As Global.System.DateTime, checkPrintedDate As Global.System.DateTime, void As Global.System.String, reconciled As Global.System.String, total As Global.System.Decimal) As CheckRegisterItem
        ' The parameterless constructor leaves every field at its default, and the assignments
        ' below fill them. Each assignment raises its own Changing and Changed pair, ten pairs in
        ' all.
        Dim item As New CheckRegisterItem()
        item.CheckID = checkID
        item.CheckNumber = checkNumber
        item.BankAccountID = bankAccountID
        item.BankAccountCode = bankAccountCode
        item.PayeeName = payeeName
        item.CheckDate = checkDate
        item.CheckPrintedDate = checkPrintedDate
        item.Void = void
        item.Reconciled = reconciled
        item.Total = total
        Return item
    End Function

    ''' <summary>
    ''' IsNullable:=False tells the model this column must hold a value, which agrees with the Int32
    ''' type because it cannot hold Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CheckID As Global.System.Int32
        Get
            Return _CheckID
        End Get
        Set(value As Global.System.Int32)
            ' As in the other shapes, Changing is reported before the write and Changed after,
            ' using the exact property name.
            ReportPropertyChanging("CheckID")
            ' For a value type, SetValidValue returns the value unchanged, so any Int32 is stored
            ' as given, including 0 and negative numbers.
            _CheckID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CheckID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CheckNumber As Global.System.Int32
        Get
            Return _CheckNumber
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("CheckNumber")
            _CheckNumber = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CheckNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property BankAccountID As Global.System.Int32
        Get
            Return _BankAccountID
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("BankAccountID")
            _BankAccountID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BankAccountID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property BankAccountCode As Global.System.String
        Get
            Return _BankAccountCode
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("BankAccountCode")
            ' The False argument marks the string as not nullable, so SetValidValue throws a
            ' ConstraintException for Nothing. ReportPropertyChanging has already run by then, so
            ' a failed set sends Changing with no matching Changed and leaves the old value in
            ' place.
            _BankAccountCode = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("BankAccountCode")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PayeeName As Global.System.String
        Get
            Return _PayeeName
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("PayeeName")
            ' PayeeName follows the same rule as BankAccountCode: Nothing throws, and any other
            ' string of any length is kept as given.
            _PayeeName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("PayeeName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CheckDate As Global.System.DateTime
        Get
            Return _CheckDate
        End Get
        Set(value As Global.System.DateTime)
            ReportPropertyChanging("CheckDate")
            ' SetValidValue passes the DateTime through untouched, so the time of day and the Kind
            ' are kept along with the date.
            _CheckDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CheckDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CheckPrintedDate As Global.System.DateTime
        Get
            Return _CheckPrintedDate
        End Get
        Set(value As Global.System.DateTime)
            ReportPropertyChanging("CheckPrintedDate")
            ' CheckPrintedDate is set independently of CheckDate, and nothing here requires it to
            ' fall on or after CheckDate.
            _CheckPrintedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CheckPrintedDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Void As Global.System.String
        Get
            Return _Void
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Void")
            ' Void is stored as a String rather than a Boolean, so any text other than Nothing is
            ' accepted and no list of allowed values is checked.
            _Void = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Void")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Reconciled As Global.System.String
        Get
            Return _Reconciled
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Reconciled")
            ' As with Void, the text is stored unchecked apart from the test for Nothing.
            _Reconciled = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Reconciled")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Total As Global.System.Decimal
        Get
            Return _Total
        End Get
        Set(value As Global.System.Decimal)
            ReportPropertyChanging("Total")
            ' A Decimal keeps the scale it is given, so setting 12.50 stores and returns 12.50
            ' with both digits. Negative amounts are accepted as well.
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
End Class
