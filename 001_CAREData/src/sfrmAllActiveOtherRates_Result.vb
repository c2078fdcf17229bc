' Holds one rate row as an Entity Framework complex type: a numeric code, three texts for rate
' type, care time and payment type, an optional description, a decimal rate, and the three integer
' IDs that go with those texts. Callers build it with the shared factory, which fills every
' non-nullable property, or by setting properties one at a time. A data contract serializer also
' goes through the same setters when it reads an instance back. Each setter reports to the change
' tracker just before and just after it stores the value, so an entity that owns this object can
' record the edit.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Serializable and DataContract allow both binary and data contract serialization.
''' IsReference:=True makes the data contract serializer write a shared instance once and point
''' later uses at it, instead of copying it. EdmComplexType binds the class to the CAREData model
''' type of the same name, so the model and these property names must stay in step.
''' </summary>
<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="sfrmAllActiveOtherRates_Result")>
<DataContract(IsReference:=True)>
Public Class sfrmAllActiveOtherRates_Result
    Inherits ComplexObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmAllActiveOtherRates_Result object.
    ''' </summary>
    ''' <param name="code">Initial value of the Code property.</param>
    ''' <param name="rateType">Initial value of the RateType property.</param>
    ''' <param name="careTime">Initial value of the CareTime property.</param>
    ''' <param name="paymentType">Initial value of the PaymentType property.</param>
    ''' <param name="rate">Initial value of the Rate property.</param>
    ''' <param name="rateTypeID">Initial value of the RateTypeID property.</param>
    ''' <param name="careTimeID">Initial value of the CareTimeID property.</param>
    ''' <param name="paymentTypeID">Initial value of the PaymentTypeID property.</param>
    Public Shared Function CreatesfrmAllActiveOtherRates_Result(code As Integer, rateType As String, careTime As String, paymentType As String, rate As Decimal, rateTypeID As Integer, careTimeID As Integer, paymentTypeID As Integer) As sfrmAllActiveOtherRates_Result
        ' The factory sets the eight properties marked IsNullable:=False in the order given and
        ' leaves description as Nothing. If rateType, careTime or paymentType is Nothing, that
        ' string's setter throws partway through. For example, a Nothing rateType fails at the
        ' RateType assignment after Code is already set, and no object is returned.
        Dim sfrmAllActiveOtherRates_Result As New sfrmAllActiveOtherRates_Result()
        sfrmAllActiveOtherRates_Result.Code = code
        sfrmAllActiveOtherRates_Result.RateType = rateType
        sfrmAllActiveOtherRates_Result.CareTime = careTime
        sfrmAllActiveOtherRates_Result.PaymentType = paymentType
        sfrmAllActiveOtherRates_Result.Rate = rate
        sfrmAllActiveOtherRates_Result.RateTypeID = rateTypeID
        sfrmAllActiveOtherRates_Result.CareTimeID = careTimeID
        sfrmAllActiveOtherRates_Result.PaymentTypeID = paymentTypeID
        Return sfrmAllActiveOtherRates_Result
    End Function

#End Region

#Region "Simple Properties"

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Code As Integer
        Get
            Return _Code
        End Get
        Set(value As Integer)
            ' Changing is reported before the field is overwritten so the tracker can still read
            ' the old value. Changed follows the store. The string must match the property name
            ' exactly, or the tracker is told about a property that does not exist.
            ReportPropertyChanging("Code")
            _Code = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Code")
        End Set
    End Property
    ''' <summary>
    ''' A backing field is written only through the setter. An instance made with New and never set
    ''' holds 0 here, not a value from the model.
    ''' </summary>
    Private _Code As Integer

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RateType As String
        Get
            Return _RateType
        End Get
        Set(value As String)
            ReportPropertyChanging("RateType")
            ' Passing False as the second argument makes SetValidValue reject Nothing by throwing
            ' instead of storing it. An empty string passes, because only Nothing is checked.
            ' CareTime and PaymentType follow the same rule.
            _RateType = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("RateType")
        End Set
    End Property
    Private _RateType As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CareTime As String
        Get
            Return _CareTime
        End Get
        Set(value As String)
            ReportPropertyChanging("CareTime")
            _CareTime = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("CareTime")
        End Set
    End Property
    Private _CareTime As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property PaymentType As String
        Get
            Return _PaymentType
        End Get
        Set(value As String)
            ReportPropertyChanging("PaymentType")
            _PaymentType = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("PaymentType")
        End Set
    End Property
    Private _PaymentType As String

    ''' <summary>
    ''' Unlike its neighbours, description is nullable and lower-case. Its setter passes True, so
    ''' Nothing is stored as is. The lower-case name string must stay exactly as the property is
    ''' spelled.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property description As String
        Get
            Return _description
        End Get
        Set(value As String)
            ReportPropertyChanging("description")
            _description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("description")
        End Set
    End Property
    Private _description As String

    ''' <summary>
    ''' The setter performs no range check on Rate, so zero and negative amounts are stored as
    ''' given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Rate As Decimal
        Get
            Return _Rate
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Rate")
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property
    Private _Rate As Decimal

    ''' <summary>
    ''' RateTypeID, CareTimeID and PaymentTypeID are stored apart from the matching text properties.
    ''' Nothing in this class keeps an ID and its text in agreement, so whoever fills the object
    ''' supplies both.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RateTypeID As Integer
        Get
            Return _RateTypeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    Private _RateTypeID As Integer

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CareTimeID As Integer
        Get
            Return _CareTimeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("CareTimeID")
            _CareTimeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CareTimeID")
        End Set
    End Property
    Private _CareTimeID As Integer

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property PaymentTypeID As Integer
        Get
            Return _PaymentTypeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("PaymentTypeID")
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Integer

#End Region

End Class
