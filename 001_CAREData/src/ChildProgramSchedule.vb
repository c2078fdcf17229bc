' Defines an Entity Framework complex type with a required integer ScheduleID and a required
' provider name. It has ten optional values: a display identifier, a provider display name, start
' and stop dates with their formatted text, weekly hours, payment type, and a program identifier
' and name. The shared factory fills only the two required values, and the rest stay Nothing until
' set. Each setter reports the change, validates the value with SetValidValue and reports
' completion, so edits reach the owning entity's change tracking.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
''' <summary>
''' The attribute maps this class to the ChildProgramSchedule complex type in the CAREData model.
''' IsReference makes the data contract serializer keep one copy of an instance that is referenced
''' more than once.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ChildProgramSchedule"), DataContractAttribute(IsReference:=True)>
<Serializable()>
Public Class ChildProgramSchedule
    Inherits ComplexObject
    #Region "Factory Method"

    ''' <summary>
    ''' Passing Nothing for providerName throws from the ProviderName setter, because that property
    ''' is required. Every property not set here keeps its default of Nothing.
    ''' </summary>
    Public Shared Function CreateChildProgramSchedule(scheduleID As Integer, providerName As String) As ChildProgramSchedule
        Return New ChildProgramSchedule() With {.ScheduleID = scheduleID, .ProviderName = providerName}
    End Function
#End Region
    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property ScheduleID As Integer
        Get
            Return _ScheduleID
        End Get
        Set(value As Integer)
            ReportPropertyChanging(NameOf(ScheduleID))
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(ScheduleID))
        End Set
    End Property
    Private _ScheduleID As Integer

    ''' <summary>
    ''' Nullable(Of Integer) lets the column hold no value. SetValidValue passes Nothing through, so
    ''' HasValue stays False until a number is assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property DisplayID As Nullable(Of Integer)
        Get
            Return _DisplayID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging(NameOf(DisplayID))
            _DisplayID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(DisplayID))
        End Set
    End Property
    Private _DisplayID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property ProviderName As String
        Get
            Return _ProviderName
        End Get
        Set(value As String)
            ReportPropertyChanging(NameOf(ProviderName))
            ' False marks ProviderName as required. Nothing throws after ReportPropertyChanging
            ' has run, but before the field changes or ReportPropertyChanged is raised.
            _ProviderName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged(NameOf(ProviderName))
        End Set
    End Property
    Private _ProviderName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ProviderNameDisplay As String
        Get
            Return _ProviderNameDisplay
        End Get
        Set(value As String)
            ReportPropertyChanging(NameOf(ProviderNameDisplay))
            ' True accepts Nothing, so the display name can be cleared, unlike ProviderName above.
            _ProviderNameDisplay = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged(NameOf(ProviderNameDisplay))
        End Set
    End Property
    Private _ProviderNameDisplay As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property StartDate As Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging(NameOf(StartDate))
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(StartDate))
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property StopDate As Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging(NameOf(StopDate))
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(StopDate))
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property StartDateFormatted As String
        Get
            Return _StartDateFormatted
        End Get
        Set(value As String)
            ReportPropertyChanging(NameOf(StartDateFormatted))
            ' The formatted text is stored as given. No date parsing or format check happens in
            ' this setter, and Nothing is allowed.
            _StartDateFormatted = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged(NameOf(StartDateFormatted))
        End Set
    End Property
    Private _StartDateFormatted As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property StopDateFormatted As String
        Get
            Return _StopDateFormatted
        End Get
        Set(value As String)
            ReportPropertyChanging(NameOf(StopDateFormatted))
            _StopDateFormatted = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged(NameOf(StopDateFormatted))
        End Set
    End Property
    Private _StopDateFormatted As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property WeeklyHours As String
        Get
            Return _WeeklyHours
        End Get
        Set(value As String)
            ReportPropertyChanging(NameOf(WeeklyHours))
            _WeeklyHours = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged(NameOf(WeeklyHours))
        End Set
    End Property
    Private _WeeklyHours As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property PaymentType As String
        Get
            Return _PaymentType
        End Get
        Set(value As String)
            ReportPropertyChanging(NameOf(PaymentType))
            _PaymentType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged(NameOf(PaymentType))
        End Set
    End Property
    Private _PaymentType As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ProgramID As Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging(NameOf(ProgramID))
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged(NameOf(ProgramID))
        End Set
    End Property
    Private _ProgramID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ProgramName As String
        Get
            Return _ProgramName
        End Get
        Set(value As String)
            ReportPropertyChanging(NameOf(ProgramName))
            ' True allows Nothing, in line with ProgramID being optional on this type.
            _ProgramName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged(NameOf(ProgramName))
        End Set
    End Property
    Private _ProgramName As String
#End Region
End Class
