' Defines an Entity Framework complex type pairing a required InvoiceID with an optional
' InvoiceTotal; the shared factory sets the ID, and each setter reports changes before and after
' writing so a parent's change tracking records them.
Imports System
Imports System.Runtime.Serialization
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeHistory_InvoiceID")>
<DataContract(IsReference:=True)>
Public Class FamilyFeeHistory_InvoiceID
    Inherits ComplexObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyFeeHistory_InvoiceID object.
    ''' </summary>
    ''' <param name="invoiceID">Initial value of the InvoiceID property.</param>
    Public Shared Function CreateFamilyFeeHistory_InvoiceID(invoiceID As Integer) As FamilyFeeHistory_InvoiceID
        Dim newInvoice As New FamilyFeeHistory_InvoiceID()
        newInvoice.InvoiceID = invoiceID
        Return newInvoice
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' The factory requires only this member, because it is the one declared IsNullable False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property InvoiceID() As Integer
        Get
            Return _InvoiceID
        End Get
        Set(value As Integer)
            ' Integer cannot be Nothing, so SetValidValue makes no check and any value, including
            ' 0, is stored.
            ReportPropertyChanging("InvoiceID")
            _InvoiceID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InvoiceID")
        End Set
    End Property
    Private _InvoiceID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property InvoiceTotal() As Nullable(Of Decimal)
        Get
            Return _InvoiceTotal
        End Get
        Set(value As Nullable(Of Decimal))
            ' InvoiceTotal may be Nothing, distinct from 0; it is not computed from any other
            ' member here.
            ReportPropertyChanging("InvoiceTotal")
            _InvoiceTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InvoiceTotal")
        End Set
    End Property
    Private _InvoiceTotal As Nullable(Of Decimal)

    #End Region

End Class
