' Holds one row of child and provider values as an Entity Framework complex type. Every property
' is marked EntityKeyProperty False, so the type has no key of its own. Instances come from the
' shared factory, which fills the three non-nullable values, or from setting properties directly.
' Each setter passes the value through StructuralObject.SetValidValue and wraps the field write in
' ReportPropertyChanging and ReportPropertyChanged, so change tracking sees both the old and the
' new value. DataContract with IsReference keeps object identity when the same instance appears
' more than once in a serialized graph.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="FamilyNOAChildProvider_ChildrenListing_Item")>
<DataContract(IsReference:=True)>
Public Class FamilyNOAChildProvider_ChildrenListing_Item
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyNOAChildProvider_ChildrenListing_Item object.
    ''' </summary>
    ''' <param name="familyNOAChildProviderID">Initial value of the FamilyNOAChildProviderID property.</param>
    ''' <param name="childID">Initial value of the ChildID property.</param>
    ''' <param name="includeOnNOA">Initial value of the IncludeOnNOA property.</param>
    Public Shared Function CreateFamilyNOAChildProvider_ChildrenListing_Item(familyNOAChildProviderID As Int32, childID As Int32, includeOnNOA As Boolean) As FamilyNOAChildProvider_ChildrenListing_Item

        ' Assigning through the properties rather than the backing fields means each value is
        ' validated and raises change notifications. ChildName, BirthDate, ProviderID and
        ' ProviderName stay Nothing until they are set separately.
        Dim listingItem As New FamilyNOAChildProvider_ChildrenListing_Item()
        listingItem.FamilyNOAChildProviderID = familyNOAChildProviderID
        listingItem.ChildID = childID
        listingItem.IncludeOnNOA = includeOnNOA

        Return listingItem
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Not nullable in the model, so an instance built with New and never assigned holds 0 here.
    ''' That 0 cannot be told apart from a factory call that passed 0.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property FamilyNOAChildProviderID As Int32
        Get
            Return _FamilyNOAChildProviderID
        End Get
        Set
            ' Changing must be reported before the field is overwritten and Changed after it.
            ' Writing the field directly, or swapping the two calls, would leave the change
            ' tracker without the prior value.
            ReportPropertyChanging("FamilyNOAChildProviderID")
            _FamilyNOAChildProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAChildProviderID")
        End Set
    End Property
    Private _FamilyNOAChildProviderID As Int32

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChildID As Int32
        Get
            Return _ChildID
        End Get
        Set
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Int32

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChildName As String
        Get
            Return _ChildName
        End Get
        Set
            ReportPropertyChanging("ChildName")
            ' The True argument permits Nothing. With False, SetValidValue throws a
            ' ConstraintException for a null string, as happens for the Type property of the
            ' schedule listing item.
            _ChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName")
        End Set
    End Property
    Private _ChildName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property BirthDate As Date?
        Get
            Return _BirthDate
        End Get
        Set
            ReportPropertyChanging("BirthDate")
            _BirthDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BirthDate")
        End Set
    End Property
    Private _BirthDate As Date?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProviderID As Int32?
        Get
            Return _ProviderID
        End Get
        Set
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Int32?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProviderName As String
        Get
            Return _ProviderName
        End Get
        Set
            ReportPropertyChanging("ProviderName")
            _ProviderName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderName")
        End Set
    End Property
    Private _ProviderName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IncludeOnNOA As Boolean
        Get
            Return _IncludeOnNOA
        End Get
        Set
            ReportPropertyChanging("IncludeOnNOA")
            _IncludeOnNOA = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncludeOnNOA")
        End Set
    End Property
    Private _IncludeOnNOA As Boolean

#End Region

End Class
