' Holds one rank row as an Entity Framework entity made of an effective date, a family size and
' income, an integer rank value and a percentile. All of these are non-nullable. CreateRank sets
' all six columns, so a rank built by the factory has no unset field. Each setter brackets its
' write with change notifications for the object context. No navigation properties are declared.
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Json
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient

<Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Rank"), _
 DataContractAttribute(IsReference:=True)> _
Public Class Rank
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new Rank object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    ''' <param name="familySize">Initial value of the FamilySize property.</param>
    ''' <param name="familyIncome">Initial value of the FamilyIncome property.</param>
    ''' <param name="value">Initial value of the Value property.</param>
    ''' <param name="percentile">Initial value of the Percentile property.</param>
    Public Shared Function CreateRank(id As Integer, effectiveDate As Date, familySize As Integer, familyIncome As Decimal, value As Integer, percentile As Decimal) As Rank
        ' Values go through the property setters rather than the fields, so the same notifications
        ' fire here as on any later edit.
        Dim _rank As New Rank()
        _rank.ID = id
        _rank.EffectiveDate = effectiveDate
        _rank.FamilySize = familySize
        _rank.FamilyIncome = familyIncome
        ' The parameter value and the Value property differ only in case, which VB treats as one
        ' identifier. The _rank qualifier is what makes this line target the property.
        _rank.Value = value
        _rank.Percentile = percentile
        Return _rank
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Only the key setter suppresses the notification for an unchanged value.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property EffectiveDate() As Date
        Get
            Return _EffectiveDate
        End Get
        Set(value As Date)
            ' Date is a value type: an instance made with New Rank() rather than CreateRank holds
            ' Date's default value, not Nothing.
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property FamilySize() As Integer
        Get
            Return _FamilySize
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilySize")
            _FamilySize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilySize")
        End Set
    End Property
    Private _FamilySize As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property FamilyIncome() As Decimal
        Get
            Return _FamilyIncome
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("FamilyIncome")
            ' The Decimal is stored as given, with no scale or range check applied by this setter.
            _FamilyIncome = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyIncome")
        End Set
    End Property
    Private _FamilyIncome As Decimal

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property Value() As Integer
        Get
            Return _Value
        End Get
        Set(value As Integer)
            ' Inside this setter, value is the parameter and not the Value property, so the line
            ' stores the argument rather than calling itself.
            ReportPropertyChanging("Value")
            _Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Value")
        End Set
    End Property
    Private _Value As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property Percentile() As Decimal
        Get
            Return _Percentile
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Percentile")
            ' The percentile is stored as given, and nothing here ties it to Value or bounds it to
            ' a range.
            _Percentile = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Percentile")
        End Set
    End Property
    Private _Percentile As Decimal

#End Region

End Class
