' Defines six Entity Framework complex types that hold rows of provider, child, payment,
' garnishment and date-check values, with no key of their own. Each class keeps private backing
' fields behind public properties. Every setter runs the same sequence: announce the change, pass
' the value through StructuralObject.SetValidValue, store it, then announce completion, so a
' tracking parent sees the old value before the new one. Each class has a shared Create method
' that fills exactly the properties marked non-nullable. The DataContract and Serializable
' attributes let instances go through DataContractSerializer or binary serialization, and
' IsReference keeps an instance that appears twice in a graph as one object.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="Provider_Child")>
<DataContract(IsReference:=True)>
<Serializable()>
Partial Public Class Provider_Child
    Inherits ComplexObject

    ''' <summary>
    ''' Backing fields for Provider_Child. Until a setter or CreateProvider_Child assigns them, the
    ''' Integer ids are 0 and the strings and nullable values are Nothing. Writing a field directly
    ''' skips the change notifications that the setters raise.
    ''' </summary>
    Private _ChildID As Integer
    Private _ChildAge As Nullable(Of Decimal)
    Private _ChildName As String
    Private _ProviderID As Integer
    Private _StopDate As Nullable(Of DateTime)
    ''' <summary>
    ''' The four rate fields are independent nullable Decimals. Nothing here ties one to another or
    ''' checks a range, so a negative or missing rate is stored as given.
    ''' </summary>
    Private _RegFullTimeRate As Nullable(Of Decimal)
    Private _RegPartTimeRate As Nullable(Of Decimal)
    Private _ProgramCode As String
    Private _VacFullTimeRate As Nullable(Of Decimal)
    Private _VacPartTimeRate As Nullable(Of Decimal)
    Private _FamilySpecialistName As String

    ''' <summary>
    ''' Leaves ChildName as Nothing even though it is declared non-nullable. The null check runs
    ''' only when a value is assigned, so an instance built this way can still hold Nothing there.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The object initializer assigns ChildID, ChildName and ProviderID in that order, each through
    ''' its setter. For example, CreateProvider_Child(12, Nothing, 7) sets ChildID to 12 and then
    ''' throws in the ChildName setter, so ProviderID is never reached.
    ''' </summary>
    Public Shared Function CreateProvider_Child(ByVal childID As Integer, ByVal childName As String, ByVal providerID As Integer) As Provider_Child
        Return New Provider_Child With {.ChildID = childID, .ChildName = childName, .ProviderID = providerID}
    End Function

    ''' <summary>
    ''' IsNullable:=False matches the non-nullable Integer type. EntityKeyProperty:=False holds for
    ''' every property in this file, because complex types carry no key.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChildID() As Integer
        Get
            Return _ChildID
        End Get
        Set(ByVal value As Integer)
            ' ReportPropertyChanging must come before the store and ReportPropertyChanged after
            ' it. Change tracking captures the old value at the first call and the new one at the
            ' second, so swapping or dropping either call breaks tracking on a parent object.
            ReportPropertyChanging("ChildID")
            ' For a non-nullable value type, SetValidValue returns the value unchanged. 0 and
            ' negative ids are accepted.
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    ''' <summary>
    ''' Nullable Decimal, so a fractional value such as 3.5 is kept exactly, and Nothing is
    ''' accepted.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ChildAge() As Nullable(Of Decimal)
        Get
            Return _ChildAge
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("ChildAge")
            ' The Nullable overload of SetValidValue passes Nothing through. Only the non-nullable
            ' string properties reject it.
            _ChildAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildAge")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChildName() As String
        Get
            Return _ChildName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ChildName")
            ' The False argument makes SetValidValue throw a ConstraintException when given
            ' Nothing. The assignment then never completes, _ChildName keeps its previous value,
            ' and ReportPropertyChanged is not called.
            _ChildName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ChildName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    ''' <summary>
    ''' Nullable, unlike the StopDate of ProviderGarnishmentItem. Nothing is a legal value here and
    ''' is kept separate from any real date.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StopDate() As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RegFullTimeRate() As Nullable(Of Decimal)
        Get
            Return _RegFullTimeRate
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("RegFullTimeRate")
            _RegFullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RegFullTimeRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RegPartTimeRate() As Nullable(Of Decimal)
        Get
            Return _RegPartTimeRate
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("RegPartTimeRate")
            _RegPartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RegPartTimeRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProgramCode() As String
        Get
            Return _ProgramCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProgramCode")
            ' The True argument accepts Nothing, in contrast to ChildName. Strings in this file
            ' that pass True may be left unset; those that pass False may not.
            _ProgramCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProgramCode")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property VacFullTimeRate() As Nullable(Of Decimal)
        Get
            Return _VacFullTimeRate
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' The vacation rates follow the same rules as the regular rates: stored as given, with
            ' no link between the full-time and part-time values.
            ReportPropertyChanging("VacFullTimeRate")
            _VacFullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VacFullTimeRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property VacPartTimeRate() As Nullable(Of Decimal)
        Get
            Return _VacPartTimeRate
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("VacPartTimeRate")
            _VacPartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VacPartTimeRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FamilySpecialistName() As String
        Get
            Return _FamilySpecialistName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FamilySpecialistName")
            ' FamilySpecialistName accepts Nothing, so Provider_Child can be created without it
            ' and filled in later.
            _FamilySpecialistName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilySpecialistName")
        End Set
    End Property
End Class

<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="Projection_CheckStatusItem")>
<DataContract(IsReference:=True)>
<Serializable()>
Partial Public Class Projection_CheckStatusItem
    Inherits ComplexObject

    ''' <summary>
    ''' The two counters are plain Integers that default to 0. ScheduleID and the three dates are
    ''' nullable. Nothing here keeps CurrentRecord at or below TotalRecordCount.
    ''' </summary>
    Private _TotalRecordCount As Integer
    Private _CurrentRecord As Integer
    Private _ScheduleID As Nullable(Of Integer)
    Private _StartDate As Nullable(Of DateTime)
    Private _StopDate As Nullable(Of DateTime)
    Private _CurrentDate As Nullable(Of DateTime)

    ''' <summary>
    ''' Leaves both counters at 0 and the nullable members at Nothing.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' For example, CreateProjection_CheckStatusItem(100, 25) yields TotalRecordCount 100 and
    ''' CurrentRecord 25, with ScheduleID, StartDate, StopDate and CurrentDate still Nothing.
    ''' </summary>
    Public Shared Function CreateProjection_CheckStatusItem(ByVal totalRecordCount As Integer, ByVal currentRecord As Integer) As Projection_CheckStatusItem
        Return New Projection_CheckStatusItem With {.TotalRecordCount = totalRecordCount, .CurrentRecord = currentRecord}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TotalRecordCount() As Integer
        Get
            Return _TotalRecordCount
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("TotalRecordCount")
            ' No range check runs, so a negative count or one below CurrentRecord is stored as
            ' given.
            _TotalRecordCount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalRecordCount")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property CurrentRecord() As Integer
        Get
            Return _CurrentRecord
        End Get
        Set(ByVal value As Integer)
            ' CurrentRecord changes independently of TotalRecordCount. Each setter reports only
            ' its own property name, so a listener sees two separate changes when both are
            ' updated.
            ReportPropertyChanging("CurrentRecord")
            _CurrentRecord = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentRecord")
        End Set
    End Property

    ''' <summary>
    ''' Nullable Integer, so Nothing stays separate from 0. Code that reads this value must test
    ''' HasValue before using Value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ScheduleID() As Nullable(Of Integer)
        Get
            Return _ScheduleID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StartDate() As Nullable(Of DateTime)
        Get
            Return _StartDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("StartDate")
            ' The three dates are each stored on their own. No check orders StartDate, CurrentDate
            ' and StopDate, so a stop date before the start date is accepted.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StopDate() As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CurrentDate() As Nullable(Of DateTime)
        Get
            Return _CurrentDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ' CurrentDate is assigned only through this setter or the initializer. The class
            ' itself never fills it in.
            ReportPropertyChanging("CurrentDate")
            _CurrentDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentDate")
        End Set
    End Property
End Class

<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ProviderDirectDepositNotificationItem")>
<DataContract(IsReference:=True)>
<Serializable()>
Partial Public Class ProviderDirectDepositNotificationItem
    Inherits ComplexObject

    ''' <summary>
    ''' Only ProviderID is required. The notification number, check date and total may all stay
    ''' Nothing.
    ''' </summary>
    Private _ProviderID As Integer
    Private _EFTNotificationNo As String
    Private _CheckDate As Nullable(Of DateTime)
    Private _Total As Nullable(Of Decimal)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets only ProviderID. For example, CreateProviderDirectDepositNotificationItem(42) returns
    ''' an item whose EFTNotificationNo, CheckDate and Total are all Nothing.
    ''' </summary>
    Public Shared Function CreateProviderDirectDepositNotificationItem(ByVal providerID As Integer) As ProviderDirectDepositNotificationItem
        Return New ProviderDirectDepositNotificationItem With {.ProviderID = providerID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EFTNotificationNo() As String
        Get
            Return _EFTNotificationNo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("EFTNotificationNo")
            ' Held as a String, so its characters are kept exactly as given. The True argument
            ' lets Nothing through.
            _EFTNotificationNo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("EFTNotificationNo")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CheckDate() As Nullable(Of DateTime)
        Get
            Return _CheckDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("CheckDate")
            _CheckDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CheckDate")
        End Set
    End Property

    ''' <summary>
    ''' Total is stored, not computed. No code here sums or checks it against any other value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Total() As Nullable(Of Decimal)
        Get
            Return _Total
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("Total")
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
End Class

<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ProviderCaseNumberHistoryItem")>
<DataContract(IsReference:=True)>
<Serializable()>
Partial Public Class ProviderCaseNumberHistoryItem
    Inherits ComplexObject

    ''' <summary>
    ''' FamilyID and Child are non-nullable Integers that default to 0. All five name and
    ''' case-number strings accept Nothing.
    ''' </summary>
    Private _FamilyID As Integer
    Private _PrimaryFirstName As String
    Private _PrimaryLastName As String
    Private _CaseNumber As String
    Private _FirstName As String
    Private _LastName As String
    Private _Child As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets the two Integer members. All five strings stay Nothing until assigned.
    ''' </summary>
    Public Shared Function CreateProviderCaseNumberHistoryItem(ByVal familyID As Integer, ByVal child As Integer) As ProviderCaseNumberHistoryItem
        Return New ProviderCaseNumberHistoryItem With {.FamilyID = familyID, .Child = child}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryFirstName() As String
        Get
            Return _PrimaryFirstName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryFirstName")
            ' The primary-name and own-name pairs are stored separately. No code here compares
            ' them or builds one from the other.
            _PrimaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryFirstName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryLastName() As String
        Get
            Return _PrimaryLastName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryLastName")
            _PrimaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryLastName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CaseNumber() As String
        Get
            Return _CaseNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CaseNumber")
            ' Accepts Nothing through the True argument, so an item can exist without CaseNumber.
            _CaseNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CaseNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FirstName() As String
        Get
            Return _FirstName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FirstName")
            _FirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FirstName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property LastName() As String
        Get
            Return _LastName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("LastName")
            _LastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LastName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Child() As Integer
        Get
            Return _Child
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("Child")
            ' Child is an Integer with no null state. An unassigned value reads as 0.
            _Child = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Child")
        End Set
    End Property
End Class

<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ProviderGarnishmentItem")>
<DataContract(IsReference:=True)>
<Serializable()>
Partial Public Class ProviderGarnishmentItem
    Inherits ComplexObject

    ''' <summary>
    ''' Every field of this class is non-nullable, the dates included. Unassigned DateTime fields
    ''' read as DateTime.MinValue, and unassigned strings read as Nothing.
    ''' </summary>
    Private _ProviderGarnishmentID As Integer
    Private _ProviderID As Integer
    ''' <summary>
    ''' Byte limits the type code to 0 through 255. A larger value must be converted by the caller,
    ''' and CByte(300) throws an OverflowException before this setter runs.
    ''' </summary>
    Private _GarnishmentType As Byte
    Private _PayTo As Integer
    Private _GarnishmentRate As Decimal
    Private _GarnishmentTotal As Decimal
    Private _TotalDeducted As Decimal
    Private _StartDate As DateTime
    Private _StopDate As DateTime
    ''' <summary>
    ''' The three display strings are stored next to the raw values. Nothing here derives them from
    ''' GarnishmentRate, GarnishmentType or PayTo, so they can disagree if only one side is updated.
    ''' </summary>
    Private _GarnishmentRateDisplay As String
    Private _GarnishmentTypeDisplay As String
    Private _PayToName As String

    ''' <summary>
    ''' Leaves the display strings Nothing and both dates at DateTime.MinValue, even though all are
    ''' declared non-nullable.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Takes all twelve values, because every property is required. The initializer assigns them in
    ''' the listed order, so passing Nothing for payToName throws only after the first eleven
    ''' setters have run.
    ''' </summary>
    Public Shared Function CreateProviderGarnishmentItem(ByVal providerGarnishmentID As Integer, ByVal providerID As Integer, ByVal garnishmentType As Byte, ByVal payTo As Integer, ByVal garnishmentRate As Decimal, ByVal garnishmentTotal As Decimal, ByVal totalDeducted As Decimal, ByVal startDate As DateTime, ByVal stopDate As DateTime, ByVal garnishmentRateDisplay As String, ByVal garnishmentTypeDisplay As String, ByVal payToName As String) As ProviderGarnishmentItem
        Return New ProviderGarnishmentItem With {.ProviderGarnishmentID = providerGarnishmentID, .ProviderID = providerID, .GarnishmentType = garnishmentType, .PayTo = payTo, .GarnishmentRate = garnishmentRate, .GarnishmentTotal = garnishmentTotal, .TotalDeducted = totalDeducted, .StartDate = startDate, .StopDate = stopDate, .GarnishmentRateDisplay = garnishmentRateDisplay, .GarnishmentTypeDisplay = garnishmentTypeDisplay, .PayToName = payToName}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ProviderGarnishmentID() As Integer
        Get
            Return _ProviderGarnishmentID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ProviderGarnishmentID")
            _ProviderGarnishmentID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderGarnishmentID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property GarnishmentType() As Byte
        Get
            Return _GarnishmentType
        End Get
        Set(ByVal value As Byte)
            ReportPropertyChanging("GarnishmentType")
            ' SetValidValue returns the Byte unchanged. Any value from 0 to 255 is accepted.
            _GarnishmentType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GarnishmentType")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property PayTo() As Integer
        Get
            Return _PayTo
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("PayTo")
            _PayTo = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PayTo")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property GarnishmentRate() As Decimal
        Get
            Return _GarnishmentRate
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("GarnishmentRate")
            ' Decimal keeps the rate exactly. No code here applies it or checks it against
            ' GarnishmentTotal.
            _GarnishmentRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GarnishmentRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property GarnishmentTotal() As Decimal
        Get
            Return _GarnishmentTotal
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("GarnishmentTotal")
            _GarnishmentTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GarnishmentTotal")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TotalDeducted() As Decimal
        Get
            Return _TotalDeducted
        End Get
        Set(ByVal value As Decimal)
            ReportPropertyChanging("TotalDeducted")
            ' TotalDeducted is not compared with GarnishmentTotal. For example, a total of 500
            ' with 600 deducted is stored as given.
            _TotalDeducted = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalDeducted")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property StartDate() As DateTime
        Get
            Return _StartDate
        End Get
        Set(ByVal value As DateTime)
            ReportPropertyChanging("StartDate")
            ' StartDate and StopDate are non-nullable DateTime values, so there is no "no date"
            ' state. A date that is never assigned stays DateTime.MinValue, and no check orders
            ' the two.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property StopDate() As DateTime
        Get
            Return _StopDate
        End Get
        Set(ByVal value As DateTime)
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property GarnishmentRateDisplay() As String
        Get
            Return _GarnishmentRateDisplay
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("GarnishmentRateDisplay")
            ' The False argument makes the setter reject Nothing with a ConstraintException,
            ' leaving the previous display text in place.
            _GarnishmentRateDisplay = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("GarnishmentRateDisplay")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property GarnishmentTypeDisplay() As String
        Get
            Return _GarnishmentTypeDisplay
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("GarnishmentTypeDisplay")
            _GarnishmentTypeDisplay = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("GarnishmentTypeDisplay")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property PayToName() As String
        Get
            Return _PayToName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PayToName")
            ' PayToName is required just as PayTo is. Nothing keeps the name in line with the
            ' PayTo number.
            _PayToName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("PayToName")
        End Set
    End Property
End Class

<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ProviderPaymentEntry_DatesValidation_Item")>
<DataContract(IsReference:=True)>
<Serializable()>
Partial Public Class ProviderPaymentEntry_DatesValidation_Item
    Inherits ComplexObject

    ''' <summary>
    ''' The two label strings are required. The start and stop dates are nullable.
    ''' </summary>
    Private _DateField As String
    Private _DateCategory As String
    Private _StartDate As Nullable(Of DateTime)
    Private _StopDate As Nullable(Of DateTime)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' For example, CreateProviderPaymentEntry_DatesValidation_Item("A", "B") returns an item with
    ''' both dates Nothing. Passing Nothing for dateField throws before DateCategory is assigned.
    ''' </summary>
    Public Shared Function CreateProviderPaymentEntry_DatesValidation_Item(ByVal dateField As String, ByVal dateCategory As String) As ProviderPaymentEntry_DatesValidation_Item
        Return New ProviderPaymentEntry_DatesValidation_Item With {.DateField = dateField, .DateCategory = dateCategory}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DateField() As String
        Get
            Return _DateField
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DateField")
            ' The False argument rejects Nothing. Any non-null string, whatever its content, is
            ' stored unchanged.
            _DateField = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DateField")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DateCategory() As String
        Get
            Return _DateCategory
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DateCategory")
            _DateCategory = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("DateCategory")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StartDate() As Nullable(Of DateTime)
        Get
            Return _StartDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("StartDate")
            ' StartDate and StopDate are independent. No check keeps StartDate at or before
            ' StopDate, and either may be Nothing while the other is set.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StopDate() As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("StopDate")
            ' Stored as given, with the same notify, validate, store, notify sequence as every
            ' other setter in this file.
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
End Class
