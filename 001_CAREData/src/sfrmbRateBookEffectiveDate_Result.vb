' Holds a rate book entry's effective date, its required integer ratebookdetailID and an optional
' inactive date, as an Entity Framework complex type. The shared factory sets the two non-nullable
' properties, and InactiveDate stays Nothing until assigned. Each setter reports to the change
' tracker before and after storing its value.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="sfrmbRateBookEffectiveDate_Result")>
<DataContract(IsReference:=True)>
Public Class sfrmbRateBookEffectiveDate_Result
    Inherits ComplexObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmbRateBookEffectiveDate_Result object.
    ''' </summary>
    ''' <param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    ''' <param name="ratebookdetailID">Initial value of the ratebookdetailID property.</param>
    Public Shared Function CreatesfrmbRateBookEffectiveDate_Result(effectiveDate As Date, ratebookdetailID As Integer) As sfrmbRateBookEffectiveDate_Result
        ' The factory's two arguments are the properties marked IsNullable:=False. A row built
        ' here therefore has an open InactiveDate of Nothing.
        Dim sfrmbRateBookEffectiveDate_Result As New sfrmbRateBookEffectiveDate_Result()
        sfrmbRateBookEffectiveDate_Result.EffectiveDate = effectiveDate
        sfrmbRateBookEffectiveDate_Result.ratebookdetailID = ratebookdetailID
        Return sfrmbRateBookEffectiveDate_Result
    End Function

#End Region

#Region "Simple Properties"

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property EffectiveDate As Date
        Get
            Return _EffectiveDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    ''' <summary>
    ''' The lower-case spelling of ratebookdetailID is carried into the name strings in its setter,
    ''' and those strings must stay identical to the property name for change reporting to work.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ratebookdetailID As Integer
        Get
            Return _ratebookdetailID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ratebookdetailID")
            _ratebookdetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ratebookdetailID")
        End Set
    End Property
    Private _ratebookdetailID As Integer

    ''' <summary>
    ''' InactiveDate is a Nullable(Of Date). The class sets no ordering between it and
    ''' EffectiveDate, so any comparison of the two is left to callers.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property InactiveDate As Nullable(Of Date)
        Get
            Return _InactiveDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("InactiveDate")
            _InactiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("InactiveDate")
        End Set
    End Property
    Private _InactiveDate As Nullable(Of Date)

#End Region

End Class
