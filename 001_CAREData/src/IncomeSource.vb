' Represents a named income entry as an Entity Framework ObjectContext entity, with an optional
' code and two required Boolean flags. It is the one side of an association with FamilyIncome, and
' its FamilyIncomes collection is resolved through the relationship manager by association and
' role name. Setters report every change to tracking, and the required Name rejects Nothing.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityType(NamespaceName:="CAREData", Name:="IncomeSource"), DataContract(IsReference:=True), Serializable()>
Public Class IncomeSource
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new IncomeSource object.
    ''' </summary>
    Public Shared Function CreateIncomeSource(id As Global.System.Int32, name As Global.System.String, applyToSubsidy As Global.System.Boolean, applyToFoodProgram As Global.System.Boolean) As IncomeSource
        ' The factory requires the key, the name and both flags. Code is nullable and stays
        ' Nothing unless assigned afterwards.
        Dim incomeSource As New IncomeSource()
        incomeSource.ID = id
        incomeSource.Name = name
        incomeSource.ApplyToSubsidy = applyToSubsidy
        incomeSource.ApplyToFoodProgram = applyToFoodProgram
        Return incomeSource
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
            ' Only a different key value raises change events, so setting the same ID on a tracked
            ' instance has no effect.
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
    Public Property Name() As Global.System.String
        Get
            Return _Name
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Name")
            ' Name is non-nullable, so SetValidValue throws on Nothing.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property Code() As Global.System.String
        Get
            Return _Code
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Code")
            ' True allows Nothing, so an entry may have no code.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property ApplyToSubsidy() As Global.System.Boolean
        Get
            Return _ApplyToSubsidy
        End Get
        Set(value As Global.System.Boolean)
            ReportPropertyChanging("ApplyToSubsidy")
            ' Both flags are plain Booleans with no defaulting through Nothing. The factory
            ' supplies explicit values for them.
            _ApplyToSubsidy = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ApplyToSubsidy")
        End Set
    End Property
    Private _ApplyToSubsidy As Global.System.Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property ApplyToFoodProgram() As Global.System.Boolean
        Get
            Return _ApplyToFoodProgram
        End Get
        Set(value As Global.System.Boolean)
            ReportPropertyChanging("ApplyToFoodProgram")
            ' Set independently of ApplyToSubsidy. No rule in this class ties the two flags
            ' together.
            _ApplyToFoodProgram = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ApplyToFoodProgram")
        End Set
    End Property
    Private _ApplyToFoodProgram As Global.System.Boolean

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnore(), SoapIgnore(), DataMember(), EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyIncome_tlkpIncomeSource", "tlnkFamilyIncome")>
    Public Property FamilyIncomes() As EntityCollection(Of FamilyIncome)
        Get
            ' Returns the live EntityCollection of FamilyIncome rows for this entry. It is empty
            ' until related rows are added or loaded, and adding to it creates the link in the
            ' relationship manager.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyIncome)("CAREData.FK_tlnkFamilyIncome_tlkpIncomeSource", "tlnkFamilyIncome")
        End Get
        Set(value As EntityCollection(Of FamilyIncome))
            ' A Nothing collection is ignored. A supplied one, such as from deserialization, is
            ' bound to this entity with InitializeRelatedCollection under the same association and
            ' role names as the getter.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyIncome)("CAREData.FK_tlnkFamilyIncome_tlkpIncomeSource", "tlnkFamilyIncome", value)
            End If
        End Set
    End Property

#End Region

End Class
