' Defines an Entity Framework complex type with nine required values, none of them an entity key:
' program and provider identifiers and names, a voucher month and year, a service month and year,
' and a decimal total. The shared factory builds an instance through the property setters, so the
' initial values pass the same validation and change notifications as later edits. Each setter
' reports the change before and after writing its backing field, and ComplexObject passes these
' reports on to the entity that owns the instance.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
''' <summary>
''' The EDM attribute binds this class to the ChildPayment complex type in the CAREData model
''' namespace. IsReference on the data contract makes the serializer write a shared instance once
''' and refer to it elsewhere, instead of copying it.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ChildPayment"), DataContractAttribute(IsReference:=True)>
<Serializable()>
Public Class ChildPayment
    Inherits ComplexObject
    #Region "Factory Method"

    ''' <summary>
    ''' The object initializer runs each setter in the listed order. A Nothing programName or
    ''' providerName makes that setter throw, so no half-built object is returned.
    ''' </summary>
    Public Shared Function CreateChildPayment(programID As Integer, providerID As Integer, voucherMonth As Integer, voucherYear As Integer, serviceMonth As Integer, serviceYear As Integer, total As Decimal, programName As String, providerName As String) As ChildPayment
        Return New ChildPayment() With {.ProgramID = programID, .ProviderID = providerID, .VoucherMonth = voucherMonth, .VoucherYear = voucherYear, .ServiceMonth = serviceMonth, .ServiceYear = serviceYear, .Total = total, .ProgramName = programName, .ProviderName = providerName}
    End Function
#End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' Every scalar in this class is marked IsNullable False. Integer and decimal values can never
    ''' be Nothing, so SetValidValue returns them unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property ProgramID As Integer
        Get
            Return _ProgramID
        End Get
        Set(value As Integer)
            ' ReportPropertyChanging must come before the field is written so that change tracking
            ' can record the old value. ReportPropertyChanged then marks the new one. Every setter
            ' below repeats this three-step order.
            ReportPropertyChanging(NameOf(ProgramID))
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(ProgramID))
        End Set
    End Property
    Private _ProgramID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property ProviderID As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ReportPropertyChanging(NameOf(ProviderID))
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(ProviderID))
        End Set
    End Property
    Private _ProviderID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property VoucherMonth As Integer
        Get
            Return _VoucherMonth
        End Get
        Set(value As Integer)
            ReportPropertyChanging(NameOf(VoucherMonth))
            _VoucherMonth = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(VoucherMonth))
        End Set
    End Property
    Private _VoucherMonth As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property VoucherYear As Integer
        Get
            Return _VoucherYear
        End Get
        Set(value As Integer)
            ReportPropertyChanging(NameOf(VoucherYear))
            _VoucherYear = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(VoucherYear))
        End Set
    End Property
    Private _VoucherYear As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property ServiceMonth As Integer
        Get
            Return _ServiceMonth
        End Get
        Set(value As Integer)
            ReportPropertyChanging(NameOf(ServiceMonth))
            _ServiceMonth = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(ServiceMonth))
        End Set
    End Property
    Private _ServiceMonth As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property ServiceYear As Integer
        Get
            Return _ServiceYear
        End Get
        Set(value As Integer)
            ReportPropertyChanging(NameOf(ServiceYear))
            _ServiceYear = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(ServiceYear))
        End Set
    End Property
    Private _ServiceYear As Integer

    ''' <summary>
    ''' Decimal keeps amounts exact in base ten, so adding 0.10 and 0.20 gives exactly 0.30 with no
    ''' binary rounding drift.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property Total As Decimal
        Get
            Return _Total
        End Get
        Set(value As Decimal)
            ReportPropertyChanging(NameOf(Total))
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(Total))
        End Set
    End Property
    Private _Total As Decimal

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property ProgramName As String
        Get
            Return _ProgramName
        End Get
        Set(value As String)
            ReportPropertyChanging(NameOf(ProgramName))
            ' The False argument marks the value as required, so SetValidValue throws a
            ' ConstraintException for Nothing instead of storing it.
            _ProgramName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged(NameOf(ProgramName))
        End Set
    End Property
    Private _ProgramName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property ProviderName As String
        Get
            Return _ProviderName
        End Get
        Set(value As String)
            ReportPropertyChanging(NameOf(ProviderName))
            ' The same required check applies as for ProgramName. On Nothing, Changing has already
            ' been reported, but the field and the Changed report are never reached.
            _ProviderName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged(NameOf(ProviderName))
        End Set
    End Property
    Private _ProviderName As String
#End Region
End Class
