' Holds one row of schedule data as an Entity Framework complex type with no key property. The
' shared factory fills the five non-nullable values, and the remaining fields are assigned
' afterwards through their setters. Every setter validates the value with
' StructuralObject.SetValidValue and reports the change before and after the field write, so
' change tracking and any parent object see a consistent old-to-new transition. Type is the only
' string that may not be Nothing, so it is the one value whose assignment can throw. DataContract
' with IsReference preserves shared references when instances are serialized.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="FamilyNOAChildSchedule_ScheduleListing_Item")>
<DataContract(IsReference:=True)>
Public Class FamilyNOAChildSchedule_ScheduleListing_Item
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyNOAChildSchedule_ScheduleListing_Item object.
    ''' </summary>
    ''' <param name="familyNOAChildScheduleID">Initial value of the FamilyNOAChildScheduleID property.</param>
    ''' <param name="scheduleID">Initial value of the ScheduleID property.</param>
    ''' <param name="includeOnNOA">Initial value of the IncludeOnNOA property.</param>
    ''' <param name="type">Initial value of the Type property.</param>
    ''' <param name="activeSchedule">Initial value of the ActiveSchedule property.</param>
    Public Shared Function CreateFamilyNOAChildSchedule_ScheduleListing_Item(familyNOAChildScheduleID As Int32, scheduleID As Int32, includeOnNOA As Boolean, [type] As String, activeSchedule As Boolean) As FamilyNOAChildSchedule_ScheduleListing_Item
        ' The values are assigned in parameter order through the property setters. If the Type
        ' assignment throws, the method returns nothing and the caller never receives a
        ' half-filled item.
        Dim listingItem As New FamilyNOAChildSchedule_ScheduleListing_Item()
        listingItem.FamilyNOAChildScheduleID = familyNOAChildScheduleID
        listingItem.ScheduleID = scheduleID
        listingItem.IncludeOnNOA = includeOnNOA
        ' Passing Nothing for type makes the setter throw a ConstraintException. An empty string
        ' is accepted, because only null is rejected.
        listingItem.Type = [type]
        listingItem.ActiveSchedule = activeSchedule
        Return listingItem
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Non-nullable Int32, so a value that was never assigned reads 0 rather than Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property FamilyNOAChildScheduleID As Int32
        Get
            Return _FamilyNOAChildScheduleID
        End Get
        Set
            ReportPropertyChanging("FamilyNOAChildScheduleID")
            _FamilyNOAChildScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAChildScheduleID")
        End Set
    End Property
    Private _FamilyNOAChildScheduleID As Int32

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ScheduleID As Int32
        Get
            Return _ScheduleID
        End Get
        Set
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
    Private _ScheduleID As Int32

    ''' <summary>
    ''' The child and provider appear here only as text, with no IDs attached. Two rows with the
    ''' same names are not linked by anything in this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChildName As String
        Get
            Return _ChildName
        End Get
        Set
            ReportPropertyChanging("ChildName")
            _ChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName")
        End Set
    End Property
    Private _ChildName As String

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

    ''' <summary>
    ''' No rule ties StartDate to StopDate. Either one may be Nothing, and a StopDate earlier than
    ''' StartDate is stored without any error.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StartDate As Date?
        Get
            Return _StartDate
        End Get
        Set
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Date?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StopDate As Date?
        Get
            Return _StopDate
        End Get
        Set
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Date?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IncludeOnNOA As Boolean
        Get
            Return _IncludeOnNOA
        End Get
        Set
            ' The same notify-assign-notify order as the other setters. Skipping
            ' ReportPropertyChanging would leave the tracker without the previous value.
            ReportPropertyChanging("IncludeOnNOA")
            _IncludeOnNOA = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncludeOnNOA")
        End Set
    End Property
    Private _IncludeOnNOA As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property [Type] As String
        Get
            Return _Type
        End Get
        Set
            ReportPropertyChanging("Type")
            ' False marks the value as non-nullable, so SetValidValue throws a ConstraintException
            ' on Nothing. Because of this, a failed assignment leaves _Type and the change
            ' notifications untouched.
            _Type = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Type")
        End Set
    End Property
    Private _Type As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ActiveSchedule As Boolean
        Get
            Return _ActiveSchedule
        End Get
        Set
            ReportPropertyChanging("ActiveSchedule")
            _ActiveSchedule = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ActiveSchedule")
        End Set
    End Property
    Private _ActiveSchedule As Boolean

#End Region

End Class
