' Defines an Entity Framework complex type holding one provider row for a cash receipt: sort
' position, child name and age, provider identifiers and names, program code and an optional start
' and stop date. Every property setter runs the same three steps: report the coming change, pass
' the value through StructuralObject.SetValidValue, then report the finished change, so the owning
' entity's change tracker sees each edit. The shared factory fills only the two non-nullable
' integer members, and the other members stay Nothing until they are set.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' The EDM attribute binds this class to the complex type CashReceiptProviderItem in the CAREData
''' model namespace, and IsReference:=True makes the data contract serializer keep shared object
''' references rather than copying them.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="CashReceiptProviderItem")>
<DataContractAttribute(IsReference:=True)>
Public Class CashReceiptProviderItem
    Inherits ComplexObject

    ''' <summary>
    ''' Backing fields are written only through the property setters in this class, which keeps the
    ''' change-tracking notifications paired with every assignment.
    ''' </summary>
    Private _SortNumber As Global.System.Int32
    Private _ChildName As Global.System.String
    Private _ChildAge As Nullable(Of Global.System.Decimal)
    Private _ProviderID As Global.System.Int32
    Private _ProgramCode As Global.System.String
    Private _ProviderName As Global.System.String
    Private _StartDate As Nullable(Of Global.System.DateTime)
    Private _StopDate As Nullable(Of Global.System.DateTime)
    Private _Display_PVName As Global.System.String

    ''' <summary>
    ''' Sets the two members marked IsNullable:=False, so CreateCashReceiptProviderItem(3, 120)
    ''' yields SortNumber 3, ProviderID 120 and every string or nullable member still Nothing.
    ''' </summary>
    Public Shared Function CreateCashReceiptProviderItem(sortNumber As Global.System.Int32, providerID As Global.System.Int32) As CashReceiptProviderItem
        Dim item As New CashReceiptProviderItem()
        item.SortNumber = sortNumber
        item.ProviderID = providerID
        Return item
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SortNumber As Global.System.Int32
        Get
            Return _SortNumber
        End Get
        Set(value As Global.System.Int32)
            ' ReportPropertyChanging must come before the field changes and ReportPropertyChanged
            ' after it; the name passed must match the property name as mapped in the model.
            ReportPropertyChanging("SortNumber")
            ' For an Int32, SetValidValue returns the value unchanged, so any integer including
            ' zero or negatives is stored.
            _SortNumber = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SortNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChildName As Global.System.String
        Get
            Return _ChildName
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("ChildName")
            ' Passing True marks the string as nullable, so Nothing is stored rather than
            ' rejected.
            _ChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChildAge As Nullable(Of Global.System.Decimal)
        Get
            Return _ChildAge
        End Get
        Set(value As Nullable(Of Global.System.Decimal))
            ReportPropertyChanging("ChildAge")
            ' A Nothing age is kept as Nothing, so a missing age is distinct from an age of zero.
            _ChildAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildAge")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID As Global.System.Int32
        Get
            Return _ProviderID
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramCode As Global.System.String
        Get
            Return _ProgramCode
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("ProgramCode")
            _ProgramCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProgramCode")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderName As Global.System.String
        Get
            Return _ProviderName
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("ProviderName")
            _ProviderName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartDate As Nullable(Of Global.System.DateTime)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of Global.System.DateTime))
            ReportPropertyChanging("StartDate")
            ' Nothing here compares StartDate with StopDate, so each date is stored exactly as
            ' given, independent of the other.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate As Nullable(Of Global.System.DateTime)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of Global.System.DateTime))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Display_PVName As Global.System.String
        Get
            Return _Display_PVName
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Display_PVName")
            ' Display_PVName is stored separately from ProviderName; setting either one leaves the
            ' other unchanged.
            _Display_PVName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Display_PVName")
        End Set
    End Property
End Class
