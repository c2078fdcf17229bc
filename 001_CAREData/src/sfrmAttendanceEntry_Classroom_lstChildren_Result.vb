' Holds one child row for a classroom attendance list as an Entity Framework complex type. The row
' has an integer ChildID that is required, plus optional name texts, a display ID, a program name,
' an attendance-entered text and a decimal hour total. The shared factory sets only ChildID, and
' everything else is left as Nothing until assigned. Every setter reports the change before and
' after storing, so an owning entity's tracker can follow edits. Values are stored exactly as
' given, and none is derived from another.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' EdmComplexType ties the class to the model type of the same name. IsReference:=True keeps one
''' serialized copy of an instance that is reached more than once.
''' </summary>
<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="sfrmAttendanceEntry_Classroom_lstChildren_Result")>
<DataContract(IsReference:=True)>
Public Class sfrmAttendanceEntry_Classroom_lstChildren_Result
    Inherits ComplexObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmAttendanceEntry_Classroom_lstChildren_Result object.
    ''' </summary>
    ''' <param name="childID">Initial value of the ChildID property.</param>
    Public Shared Function CreatesfrmAttendanceEntry_Classroom_lstChildren_Result(childID As Integer) As sfrmAttendanceEntry_Classroom_lstChildren_Result
        ' ChildID is the only property marked IsNullable:=False, which is why it is the factory's
        ' only argument. A row built here has every string property and every Nullable property
        ' set to Nothing.
        Dim sfrmAttendanceEntry_Classroom_lstChildren_Result As New sfrmAttendanceEntry_Classroom_lstChildren_Result()
        sfrmAttendanceEntry_Classroom_lstChildren_Result.ChildID = childID
        Return sfrmAttendanceEntry_Classroom_lstChildren_Result
    End Function

#End Region

#Region "Simple Properties"

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChildID As Integer
        Get
            Return _ChildID
        End Get
        Set(value As Integer)
            ' The change is announced before the field is replaced, so the tracker can still read
            ' the previous ChildID.
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer

    ''' <summary>
    ''' ChildID_Display is a separate Nullable(Of Integer), not a copy of ChildID. It may be Nothing
    ''' while ChildID holds a number, so readers check HasValue before using Value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChildID_Display As Nullable(Of Integer)
        Get
            Return _ChildID_Display
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ChildID_Display")
            _ChildID_Display = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID_Display")
        End Set
    End Property
    Private _ChildID_Display As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property LastName As String
        Get
            Return _LastName
        End Get
        Set(value As String)
            ReportPropertyChanging("LastName")
            ' Passing True tells SetValidValue that Nothing is allowed. A missing last name is
            ' therefore stored rather than rejected, and the same applies to every string property
            ' here.
            _LastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LastName")
        End Set
    End Property
    Private _LastName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FirstName As String
        Get
            Return _FirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("FirstName")
            _FirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FirstName")
        End Set
    End Property
    Private _FirstName As String

    ''' <summary>
    ''' ChildName_Display, ChildName, FirstName and LastName are four independent fields. Setting
    ''' FirstName or LastName does not rebuild either combined name, so a caller that changes one
    ''' must set the others itself.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChildName_Display As String
        Get
            Return _ChildName_Display
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName_Display")
            _ChildName_Display = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName_Display")
        End Set
    End Property
    Private _ChildName_Display As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProgramName As String
        Get
            Return _ProgramName
        End Get
        Set(value As String)
            ReportPropertyChanging("ProgramName")
            _ProgramName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProgramName")
        End Set
    End Property
    Private _ProgramName As String

    ''' <summary>
    ''' AttendanceEntered is held as text, not as a Boolean, so the class does not interpret
    ''' whatever value is stored.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property AttendanceEntered As String
        Get
            Return _AttendanceEntered
        End Get
        Set(value As String)
            ReportPropertyChanging("AttendanceEntered")
            _AttendanceEntered = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AttendanceEntered")
        End Set
    End Property
    Private _AttendanceEntered As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChildName As String
        Get
            Return _ChildName
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName")
            _ChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName")
        End Set
    End Property
    Private _ChildName As String

    ''' <summary>
    ''' TotalHours can be Nothing, which is a different state from 0D. A sum over rows has to decide
    ''' how to treat Nothing, for example with GetValueOrDefault.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TotalHours As Nullable(Of Decimal)
        Get
            Return _TotalHours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalHours")
            _TotalHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalHours")
        End Set
    End Property
    Private _TotalHours As Nullable(Of Decimal)

#End Region

End Class
