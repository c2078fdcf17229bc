' Holds one payment plan summary row as an Entity Framework complex type. No property is marked as
' a key, including the one named ID. The shared factory sets only FamilyID and ID, and the dates,
' amounts, counts and text stay Nothing until assigned. Each setter validates the value through
' StructuralObject.SetValidValue and brackets the field write with change notifications, so a
' tracker sees every assignment, including those the factory makes. The class stores values as
' given and computes nothing from them.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="FamilyPaymentPlanItem")>
<DataContract(IsReference:=True)>
Public Class FamilyPaymentPlanItem
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyPaymentPlanItem object.
    ''' </summary>
    ''' <param name="familyID">Initial value of the FamilyID property.</param>
    ''' <param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateFamilyPaymentPlanItem(familyID As Int32, id As Int32) As FamilyPaymentPlanItem
        ' Only the two non-nullable integers are filled here. A caller that needs TotalAmount,
        ' Balance or dates must set them afterwards, which raises further change notifications.
        Dim planItem As New FamilyPaymentPlanItem()
        planItem.FamilyID = familyID
        planItem.ID = id
        Return planItem
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Non-nullable, so FamilyID defaults to 0 when an instance is created with New instead of
    ''' through the factory.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property FamilyID As Int32
        Get
            Return _FamilyID
        End Get
        Set
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Int32

    ''' <summary>
    ''' CreationDate and EffectiveDate are independent nullable values, and no order between them is
    ''' enforced.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CreationDate As Date?
        Get
            Return _CreationDate
        End Get
        Set
            ReportPropertyChanging("CreationDate")
            _CreationDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CreationDate")
        End Set
    End Property
    Private _CreationDate As Date?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EffectiveDate As Date?
        Get
            Return _EffectiveDate
        End Get
        Set
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Description As String
        Get
            Return _Description
        End Get
        Set
            ReportPropertyChanging("Description")
            _Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    ''' <summary>
    ''' TotalAmount and Balance are stored independently. For example, TotalAmount 300 and Balance
    ''' 120 are kept exactly as assigned, and nothing here checks that Balance does not exceed
    ''' TotalAmount.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TotalAmount As Decimal?
        Get
            Return _TotalAmount
        End Get
        Set
            ReportPropertyChanging("TotalAmount")
            _TotalAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalAmount")
        End Set
    End Property
    Private _TotalAmount As Decimal?

    ''' <summary>
    ''' Several invoice references are carried as a single string. This class neither splits nor
    ''' validates it, and Nothing is allowed.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property InvoiceIDs As String
        Get
            Return _InvoiceIDs
        End Get
        Set
            ReportPropertyChanging("InvoiceIDs")
            _InvoiceIDs = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("InvoiceIDs")
        End Set
    End Property
    Private _InvoiceIDs As String

    ''' <summary>
    ''' Despite its name, ID is declared with EntityKeyProperty False, so it does not identify the
    ''' instance to Entity Framework.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ID As Int32
        Get
            Return _ID
        End Get
        Set
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property
    Private _ID As Int32

    ''' <summary>
    ''' Nullable, and nothing divides TotalAmount by it. A value of 0 or Nothing is stored without
    ''' error.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NumberOfPayments As Int32?
        Get
            Return _NumberOfPayments
        End Get
        Set
            ReportPropertyChanging("NumberOfPayments")
            _NumberOfPayments = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NumberOfPayments")
        End Set
    End Property
    Private _NumberOfPayments As Int32?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Balance As Decimal?
        Get
            Return _Balance
        End Get
        Set
            ReportPropertyChanging("Balance")
            _Balance = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Balance")
        End Set
    End Property
    Private _Balance As Decimal?

#End Region

End Class
