' Stores one income amount as an Entity Framework ObjectContext entity that links to a
' FamilyIncomeFeeHistory and a PayPeriod. Each link has two properties: one reads or replaces the
' related entity, and the other exposes the EntityReference that holds the link, for loading or
' serialization. Both go through the relationship manager, using the association name and target
' role name. These strings must match the model exactly, or the lookup fails at runtime.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True lets a calculator and its related history or pay period round-trip through the
''' data contract serializer without duplicating shared objects.
''' </summary>
<EdmEntityType(NamespaceName:="CAREData", Name:="IncomeCalculator"), DataContract(IsReference:=True), Serializable()>
Public Class IncomeCalculator
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new IncomeCalculator object.
    ''' </summary>
    Public Shared Function CreateIncomeCalculator(id As Global.System.Int32, incomeAmount As Global.System.Decimal) As IncomeCalculator
        Dim incomeCalculator As New IncomeCalculator()
        incomeCalculator.ID = id
        ' Only the key and the amount are set. Both related entities start unset until assigned or
        ' loaded.
        incomeCalculator.IncomeAmount = incomeAmount
        Return incomeCalculator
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
            If _ID <> value Then
                ReportPropertyChanging("ID")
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
    Public Property IncomeAmount() As Global.System.Decimal
        Get
            Return _IncomeAmount
        End Get
        Set(value As Global.System.Decimal)
            ReportPropertyChanging("IncomeAmount")
            ' The decimal is stored as given, with no rounding or range check, so zero and
            ' negative amounts pass through.
            _IncomeAmount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomeAmount")
        End Set
    End Property
    Private _IncomeAmount As Global.System.Decimal

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore(), SoapIgnore(), DataMember(), EdmRelationshipNavigationProperty("CAREData", "FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory", "tblFamilyIncomeFeeHistory")>
    Public Property FamilyIncomeFeeHistory() As FamilyIncomeFeeHistory
        Get
            ' Returns the Value of the EntityReference. It is Nothing when no history is related
            ' or when the related entity has not been loaded into the context.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncomeFeeHistory)("CAREData.FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory", "tblFamilyIncomeFeeHistory").Value
        End Get
        Set(value As FamilyIncomeFeeHistory)
            ' Assigning through Value changes the relationship, so the relationship manager
            ' records the new or removed link for the context.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncomeFeeHistory)("CAREData.FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory", "tblFamilyIncomeFeeHistory").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the raw reference from designers. DataMember keeps it in data
    ''' contract serialization so the link survives a round trip.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property FamilyIncomeFeeHistoryReference() As EntityReference(Of FamilyIncomeFeeHistory)
        Get
            ' Returns the same EntityReference the FamilyIncomeFeeHistory property reads from.
            ' Callers can check IsLoaded or call Load on it.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyIncomeFeeHistory)("CAREData.FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory", "tblFamilyIncomeFeeHistory")
        End Get
        Set(value As EntityReference(Of FamilyIncomeFeeHistory))
            ' Nothing is ignored, so the existing reference cannot be detached through this
            ' setter. A non-Nothing reference, as supplied during deserialization, is bound to
            ' this entity through InitializeRelatedReference.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyIncomeFeeHistory)("CAREData.FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory", "tblFamilyIncomeFeeHistory", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore(), SoapIgnore(), DataMember(), EdmRelationshipNavigationProperty("CAREData", "FK_tblIncomeCalculator_tlkpPayPeriod", "tlkpPayPeriod")>
    Public Property PayPeriod() As PayPeriod
        Get
            ' Same lookup as FamilyIncomeFeeHistory but on the pay period association. It gives
            ' Nothing when no pay period is related or loaded.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PayPeriod)("CAREData.FK_tblIncomeCalculator_tlkpPayPeriod", "tlkpPayPeriod").Value
        End Get
        Set(value As PayPeriod)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PayPeriod)("CAREData.FK_tblIncomeCalculator_tlkpPayPeriod", "tlkpPayPeriod").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property PayPeriodReference() As EntityReference(Of PayPeriod)
        Get
            ' Exposes the pay period EntityReference itself, for explicit loading or for
            ' serialization.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PayPeriod)("CAREData.FK_tblIncomeCalculator_tlkpPayPeriod", "tlkpPayPeriod")
        End Get
        Set(value As EntityReference(Of PayPeriod))
            ' The same Nothing guard as FamilyIncomeFeeHistoryReference: only a supplied reference
            ' is initialized into the relationship manager.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PayPeriod)("CAREData.FK_tblIncomeCalculator_tlkpPayPeriod", "tlkpPayPeriod", value)
            End If
        End Set
    End Property

#End Region

End Class
