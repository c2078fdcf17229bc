' Maps the CAREData PayPeriod entity onto an Entity Framework EntityObject. Each scalar setter
' runs the same sequence: the partial Changing hook, a change-tracker notification, validation and
' storage, a second notification, then the Changed hook. IncomeCalculators reads and attaches
' related rows through the entity's relationship manager instead of holding a field. The class is
' partial, so another part may implement the hooks; if none does, the hook calls do nothing.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Infrastructure
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="PayPeriod"), Serializable(), DataContractAttribute(IsReference:=True)>
Partial Public Class PayPeriod
    Inherits EntityObject

    ''' <summary>
    ''' Sets only the two non-nullable properties and leaves AnnualConversionFactor as Nothing.
    ''' Passing Nothing for name throws from the Name setter's validation rather than building a
    ''' half-valid entity.
    ''' </summary>
    Public Shared Function CreatePayPeriod(id As Integer, name As String) As PayPeriod
        Return New PayPeriod With {.ID = id,
            .Name = name}
    End Function

#Region "Primitive Properties"
    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Makes reassigning the current key a no-op. Setting 7 over 7 raises no notifications
            ' and leaves the entity unmodified. Setting 7 to 8 runs all five steps in order.
            If _ID <> value Then
                OnIDChanging(value)
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
                OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub

    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ' Unlike ID, this setter has no equality check. Assigning the same text again still
            ' raises both notifications and both hooks.
            OnNameChanging(value)
            ReportPropertyChanging("Name")
            ' The False argument marks Name as required. A Nothing value is rejected with an
            ' exception after ReportPropertyChanging has run but before the field changes.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
            OnNameChanged()
        End Set
    End Property
    Private _Name As String
    Partial Private Sub OnNameChanging(value As String)
    End Sub
    Partial Private Sub OnNameChanged()
    End Sub

    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property AnnualConversionFactor As Nullable(Of Integer)
        Get
            Return _AnnualConversionFactor
        End Get
        Set(value As Nullable(Of Integer))
            OnAnnualConversionFactorChanging(value)
            ReportPropertyChanging("AnnualConversionFactor")
            ' The nullable overload accepts Nothing, so clearing the factor is allowed and stores
            ' no value.
            _AnnualConversionFactor = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AnnualConversionFactor")
            OnAnnualConversionFactorChanged()
        End Set
    End Property
    Private _AnnualConversionFactor As Nullable(Of Integer)
    Partial Private Sub OnAnnualConversionFactorChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnAnnualConversionFactorChanged()
    End Sub

#End Region

#Region "Navigation Properties"

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblIncomeCalculator_tlkpPayPeriod", "tblIncomeCalculator")>
    Public Property IncomeCalculators As EntityCollection(Of IncomeCalculator)
        Get
            ' The relationship name, with its CAREData prefix, and the role string must match the
            ' attribute above. The manager looks the collection up by that pair and creates it on
            ' first access.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of IncomeCalculator)("CAREData.FK_tblIncomeCalculator_tlkpPayPeriod", "tblIncomeCalculator")
        End Get
        Set(value As EntityCollection(Of IncomeCalculator))
            ' A Nothing assignment is silently ignored. A non-null collection is handed to the
            ' relationship manager, which is how a data-contract-deserialized collection gets
            ' wired back in.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of IncomeCalculator)("CAREData.FK_tblIncomeCalculator_tlkpPayPeriod", "tblIncomeCalculator", value)
            End If
        End Set
    End Property

#End Region

End Class
