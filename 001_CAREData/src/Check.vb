' Defines a check record as an Entity Framework entity whose scalar values live in private fields
' and are changed only through property setters that report to the change tracker. Each setter
' wraps the assignment in ReportPropertyChanging and ReportPropertyChanged, so an attached object
' context sees both the old and the new value. The shared factory builds a new instance by sending
' each required value through those same setters, so construction follows the same tracking path
' as later edits.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Check")>
<DataContractAttribute(IsReference:=True)>
Public Class Check
    Inherits EntityObject

    ''' <summary>
    ''' These backing fields are meant to be written only through the setters below; assigning them
    ''' directly would skip the change notifications.
    ''' </summary>
    Private _ID As Integer
    Private _Number As Integer
    Private _BankAccountID As Integer?
    Private _Date As DateTime
    Private _PrintedDate As DateTime
    Private _DirectDeposit As Boolean
    Private _Void As Boolean
    Private _VoidDate As DateTime?
    Private _Reconciled As Boolean

    ''' <summary>
    ''' Takes only the non-nullable columns, so BankAccountID and VoidDate stay Nothing until set
    ''' separately; passing void as True therefore still leaves VoidDate empty.
    ''' </summary>
    Public Shared Function CreateCheck(id As Integer, number As Integer, [date] As DateTime, printedDate As DateTime, directDeposit As Boolean, void As Boolean, reconciled As Boolean) As Check
        Return New Check() With {.ID = id, .Number = number, .Date = [date], .PrintedDate = printedDate, .DirectDeposit = directDeposit, .Void = void, .Reconciled = reconciled}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' The key setter is the only one that skips equal values; a new Check starts with ID
            ' 0, so CreateCheck(0, ...) raises no notification for the key.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Number() As Integer
        Get
            Return _Number
        End Get
        Set(value As Integer)
            ' Unlike ID, this setter raises both notifications even when the new number equals the
            ' current one.
            ReportPropertyChanging("Number")
            _Number = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Number")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property BankAccountID() As Integer?
        Get
            Return _BankAccountID
        End Get
        Set(value As Integer?)
            ' Nothing is accepted here, matching IsNullable True on the attribute, and
            ' SetValidValue passes it through unchanged.
            ReportPropertyChanging("BankAccountID")
            _BankAccountID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BankAccountID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property [Date]() As DateTime
        Get
            Return _Date
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("Date")
            _Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Date")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PrintedDate() As DateTime
        Get
            Return _PrintedDate
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("PrintedDate")
            _PrintedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrintedDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DirectDeposit() As Boolean
        Get
            Return _DirectDeposit
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("DirectDeposit")
            _DirectDeposit = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DirectDeposit")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Void() As Boolean
        Get
            Return _Void
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Void")
            _Void = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Void")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property VoidDate() As DateTime?
        Get
            Return _VoidDate
        End Get
        Set(value As DateTime?)
            ReportPropertyChanging("VoidDate")
            _VoidDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VoidDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Reconciled() As Boolean
        Get
            Return _Reconciled
        End Get
        Set(value As Boolean)
            ' Reconciliation follows the same notify, assign, notify order; reversing the two
            ' reports would leave the tracker without the prior value.
            ReportPropertyChanging("Reconciled")
            _Reconciled = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Reconciled")
        End Set
    End Property

End Class
