' Defines serializable Entity Framework complex types for the CAREData conceptual model, one class
' per named result shape: dashboard, contact, holiday, eligibility date, permission, timesheet
' program and provider, notice template, income and absence count. Each class keeps private
' backing fields behind public properties. Each setter calls ReportPropertyChanging, passes the
' value through StructuralObject.SetValidValue, stores it, then calls ReportPropertyChanged, so
' change tracking reached through the ComplexObject base sees the old value before the new one.
' Every class with a non-nullable member also has a shared Create function that sets exactly those
' members through the same setters. Classes share no state; each instance holds only its own
' fields.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="FamilySchool_FamilyDashboardItem")>
<DataContract(IsReference:=True)>
Partial Public Class FamilySchool_FamilyDashboardItem
    Inherits ComplexObject

    ''' <summary>
    ''' Every member of this shape is nullable, so an instance built with New starts with all
    ''' properties Nothing and needs no factory; a source row can leave any subset of these columns
    ''' empty.
    ''' </summary>
    Private _FamilySchoolID As Nullable(Of Integer)
    Private _ParentName As String
    Private _SchoolName As String
    Private _StartDate As Nullable(Of DateTime)
    Private _StopDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Backs the property literally named variable; the same lower-case spelling is used in the
    ''' change reports, so the field, property and reported name must change together.
    ''' </summary>
    Private _variable As Nullable(Of Boolean)
    Private _StartTime As Nullable(Of DateTime)
    Private _StopTime As Nullable(Of DateTime)
    Private _Hours As Nullable(Of Decimal)
    Private _WeeklyHours As Nullable(Of Decimal)
    Private _DayString As String
    Private _ScheduleDetailID As Nullable(Of Integer)
    Private _ParentTypeID As Nullable(Of Integer)
    Private _EffectiveDate As Nullable(Of DateTime)
    Private _ScheduleID As Nullable(Of Integer)

    ''' <summary>
    ''' A public parameterless constructor lets Entity Framework materialization and object
    ''' initializers create instances before any property is assigned.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' EntityKeyProperty is False because complex types carry no key; IsNullable True agrees with
    ''' the Nullable(Of Integer) type, so the model and the CLR type accept the same values.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property FamilySchoolID As Nullable(Of Integer)
        Get
            Return _FamilySchoolID
        End Get
        Set(value As Nullable(Of Integer))
            ' Reporting before the assignment lets tracking read the old value while it is still
            ' in the field; swapping this with the next line would record the new value as the
            ' original.
            ReportPropertyChanging("FamilySchoolID")
            ' For a nullable value type SetValidValue has no null check to make, so Nothing is
            ' stored as is.
            _FamilySchoolID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilySchoolID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property ParentName As String
        Get
            Return _ParentName
        End Get
        Set(value As String)
            ReportPropertyChanging("ParentName")
            ' Passing True marks the string as nullable, so SetValidValue stores Nothing without
            ' raising an error.
            _ParentName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ParentName")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property SchoolName As String
        Get
            Return _SchoolName
        End Get
        Set(value As String)
            ReportPropertyChanging("SchoolName")
            _SchoolName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SchoolName")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property StartDate As Nullable(Of DateTime)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property StopDate As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property variable As Nullable(Of Boolean)
        Get
            Return _variable
        End Get
        Set(value As Nullable(Of Boolean))
            ' The reported name must match the declared property name exactly, including its
            ' lower-case first letter, or tracking would refer to a member that does not exist.
            ReportPropertyChanging("variable")
            _variable = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("variable")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property StartTime As Nullable(Of DateTime)
        Get
            Return _StartTime
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StartTime")
            _StartTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartTime")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property StopTime As Nullable(Of DateTime)
        Get
            Return _StopTime
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StopTime")
            _StopTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopTime")
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds fractional hours exactly; 7.5 plus 0.25 gives 7.75 with no binary rounding,
    ''' which keeps totals such as WeeklyHours additive.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property Hours As Nullable(Of Decimal)
        Get
            Return _Hours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Hours")
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property WeeklyHours As Nullable(Of Decimal)
        Get
            Return _WeeklyHours
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("WeeklyHours")
            _WeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHours")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property DayString As String
        Get
            Return _DayString
        End Get
        Set(value As String)
            ReportPropertyChanging("DayString")
            ' DayString is nullable, so Nothing is stored unchanged; an empty string is stored as
            ' well, since only null is checked.
            _DayString = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DayString")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property ScheduleDetailID As Nullable(Of Integer)
        Get
            Return _ScheduleDetailID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleDetailID")
            _ScheduleDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleDetailID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property ParentTypeID As Nullable(Of Integer)
        Get
            Return _ParentTypeID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ParentTypeID")
            _ParentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ParentTypeID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property EffectiveDate As Nullable(Of DateTime)
        Get
            Return _EffectiveDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property ScheduleID As Nullable(Of Integer)
        Get
            Return _ScheduleID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property
End Class

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="FamilyServiceNeed_Contacts_Item")>
<DataContract(IsReference:=True)>
Partial Public Class FamilyServiceNeed_Contacts_Item
    Inherits ComplexObject

    ''' <summary>
    ''' ID is a plain Integer, so an instance made with New holds 0 until it is assigned;
    ''' PhoneNumber, CommType and Description hold Nothing until set, even though their setters
    ''' reject Nothing.
    ''' </summary>
    Private _ID As Integer
    Private _ContactName As String
    Private _PhoneNumber As String
    Private _Extension As String
    Private _CommType As String
    Private _Description As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets the four members declared non-nullable, in order ID, PhoneNumber, CommType,
    ''' Description, and leaves ContactName and Extension Nothing. Each assignment goes through its
    ''' setter, so a Nothing for phoneNumber, commType or description throws there; for example,
    ''' passing Nothing only as description fails on the last assignment, and the half-built object
    ''' is never returned.
    ''' </summary>
    Public Shared Function CreateFamilyServiceNeed_Contacts_Item(id As Integer, phoneNumber As String, commType As String, description As String) As FamilyServiceNeed_Contacts_Item
        Return New FamilyServiceNeed_Contacts_Item() With {.ID = id, .PhoneNumber = phoneNumber, .CommType = commType, .Description = description}
    End Function

    ''' <summary>
    ''' IsNullable False agrees with the non-nullable Integer; SetValidValue on an Integer has
    ''' nothing to reject.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property ContactName As String
        Get
            Return _ContactName
        End Get
        Set(value As String)
            ReportPropertyChanging("ContactName")
            ' ContactName is optional; True lets Nothing through.
            _ContactName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContactName")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property PhoneNumber As String
        Get
            Return _PhoneNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("PhoneNumber")
            ' False makes SetValidValue throw a ConstraintException for Nothing; an empty string
            ' still passes because only null is rejected.
            _PhoneNumber = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("PhoneNumber")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property Extension As String
        Get
            Return _Extension
        End Get
        Set(value As String)
            ReportPropertyChanging("Extension")
            ' Extension is optional alongside the required PhoneNumber, so True lets a contact
            ' have no extension.
            _Extension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Extension")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property CommType As String
        Get
            Return _CommType
        End Get
        Set(value As String)
            ReportPropertyChanging("CommType")
            ' Same non-null rule as PhoneNumber: Nothing is rejected here and the field keeps its
            ' previous value.
            _CommType = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("CommType")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property Description As String
        Get
            Return _Description
        End Get
        Set(value As String)
            ReportPropertyChanging("Description")
            ' Description is required; the changing notice has already been raised when
            ' SetValidValue throws on Nothing, but no changed notice follows.
            _Description = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Description")
        End Set
    End Property
End Class

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="FederalHolidays")>
<DataContract(IsReference:=True)>
Partial Public Class FederalHolidays
    Inherits ComplexObject

    ''' <summary>
    ''' Both members are nullable, so there is no factory; a holiday row with no name or no date
    ''' still loads.
    ''' </summary>
    Private _Name As String
    Private _Date As Nullable(Of DateTime)

    Public Sub New()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property

    ''' <summary>
    ''' Brackets escape Date because it is a Visual Basic keyword; callers still use the member as
    ''' .Date.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property [Date] As Nullable(Of DateTime)
        Get
            Return _Date
        End Get
        Set(value As Nullable(Of DateTime))
            ' The reported name is the plain text Date without brackets, matching the model member
            ' name.
            ReportPropertyChanging("Date")
            _Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Date")
        End Set
    End Property
End Class

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="FoodProgramEligibilityEffectiveDate_Item")>
<DataContract(IsReference:=True)>
Partial Public Class FoodProgramEligibilityEffectiveDate_Item
    Inherits ComplexObject

    ''' <summary>
    ''' A non-nullable DateTime; built through New without the factory it holds DateTime.MinValue,
    ''' which cannot be told apart from a real minimum date.
    ''' </summary>
    Private _EffectiveDate As DateTime

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets the single required member through its setter, so the change notices fire even during
    ''' creation.
    ''' </summary>
    Public Shared Function CreateFoodProgramEligibilityEffectiveDate_Item(effectiveDate As DateTime) As FoodProgramEligibilityEffectiveDate_Item
        Return New FoodProgramEligibilityEffectiveDate_Item() With {.EffectiveDate = effectiveDate}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property EffectiveDate As DateTime
        Get
            Return _EffectiveDate
        End Get
        Set(value As DateTime)
            ' SetValidValue on a DateTime returns the value for storage; no null case exists for
            ' this type.
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
End Class

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="GroupPermissions_Result")>
<DataContract(IsReference:=True)>
Partial Public Class GroupPermissions_Result
    Inherits ComplexObject

    ''' <summary>
    ''' SecurityID and GroupID are required Integers that default to 0; ObjectDescription is the
    ''' only optional member.
    ''' </summary>
    Private _SecurityID As Integer
    Private _GroupID As Integer
    Private _ObjectDescription As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Fills only the two required identifiers; ObjectDescription stays Nothing until assigned.
    ''' </summary>
    Public Shared Function CreateGroupPermissions_Result(securityID As Integer, groupID As Integer) As GroupPermissions_Result
        Return New GroupPermissions_Result() With {.SecurityID = securityID, .GroupID = groupID}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property SecurityID As Integer
        Get
            Return _SecurityID
        End Get
        Set(value As Integer)
            ' As in every setter here, the name string must equal the property name for tracking
            ' to find the member.
            ReportPropertyChanging("SecurityID")
            _SecurityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecurityID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property GroupID As Integer
        Get
            Return _GroupID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("GroupID")
            _GroupID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GroupID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property ObjectDescription As String
        Get
            Return _ObjectDescription
        End Get
        Set(value As String)
            ReportPropertyChanging("ObjectDescription")
            ' True lets a permission row carry no description.
            _ObjectDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ObjectDescription")
        End Set
    End Property
End Class

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="NewTimeSheet_Program_Item")>
<DataContract(IsReference:=True)>
Partial Public Class NewTimeSheet_Program_Item
    Inherits ComplexObject

    ''' <summary>
    ''' ProgramID is required and ProgramName optional, mirroring the provider shape below.
    ''' </summary>
    Private _ProgramID As Integer
    Private _ProgramName As String

    Public Sub New()
    End Sub

    Public Shared Function CreateNewTimeSheet_Program_Item(programID As Integer) As NewTimeSheet_Program_Item
        ' Only the identifier is required; ProgramName stays Nothing.
        Return New NewTimeSheet_Program_Item() With {.ProgramID = programID}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property ProgramID As Integer
        Get
            Return _ProgramID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property ProgramName As String
        Get
            Return _ProgramName
        End Get
        Set(value As String)
            ReportPropertyChanging("ProgramName")
            ' Nullable string, so Nothing passes through SetValidValue.
            _ProgramName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProgramName")
        End Set
    End Property
End Class

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="NewTimeSheet_Provider_Item")>
<DataContract(IsReference:=True)>
Partial Public Class NewTimeSheet_Provider_Item
    Inherits ComplexObject

    ''' <summary>
    ''' Same layout as the program item: a required Integer identifier and an optional name.
    ''' </summary>
    Private _ProviderID As Integer
    Private _ProviderName As String

    Public Sub New()
    End Sub

    Public Shared Function CreateNewTimeSheet_Provider_Item(providerID As Integer) As NewTimeSheet_Provider_Item
        ' ProviderName stays Nothing after creation.
        Return New NewTimeSheet_Provider_Item() With {.ProviderID = providerID}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property ProviderID As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property ProviderName As String
        Get
            Return _ProviderName
        End Get
        Set(value As String)
            ReportPropertyChanging("ProviderName")
            ' Nothing is accepted for ProviderName.
            _ProviderName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderName")
        End Set
    End Property
End Class

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="NOATemplateItem")>
<DataContract(IsReference:=True)>
Partial Public Class NOATemplateItem
    Inherits ComplexObject

    ''' <summary>
    ''' The identifier is a Short, range -32768 to 32767; converting a larger Integer such as 40000
    ''' to Short throws an OverflowException before the setter runs.
    ''' </summary>
    Private _NOATemplateID As Short
    Private _NOACategoryCode As String
    Private _NOACategory As String
    Private _TemplateType As String
    Private _NOAText As String
    Private _ActionJustification As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The parameter keeps the casing nOATemplateID; it is assigned through the setter, so change
    ''' notices fire during creation.
    ''' </summary>
    Public Shared Function CreateNOATemplateItem(nOATemplateID As Short) As NOATemplateItem
        Return New NOATemplateItem() With {.NOATemplateID = nOATemplateID}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property NOATemplateID As Short
        Get
            Return _NOATemplateID
        End Get
        Set(value As Short)
            ' A Short has no null case, so SetValidValue only returns the value for storage.
            ReportPropertyChanging("NOATemplateID")
            _NOATemplateID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NOATemplateID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property NOACategoryCode As String
        Get
            Return _NOACategoryCode
        End Get
        Set(value As String)
            ReportPropertyChanging("NOACategoryCode")
            ' Every text member of the template is nullable, so a row may carry only its
            ' identifier.
            _NOACategoryCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NOACategoryCode")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property NOACategory As String
        Get
            Return _NOACategory
        End Get
        Set(value As String)
            ReportPropertyChanging("NOACategory")
            _NOACategory = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NOACategory")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property TemplateType As String
        Get
            Return _TemplateType
        End Get
        Set(value As String)
            ReportPropertyChanging("TemplateType")
            _TemplateType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TemplateType")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property NOAText As String
        Get
            Return _NOAText
        End Get
        Set(value As String)
            ReportPropertyChanging("NOAText")
            ' NOAText accepts Nothing and any length here; no size limit is checked in this class.
            _NOAText = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NOAText")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property ActionJustification As String
        Get
            Return _ActionJustification
        End Get
        Set(value As String)
            ReportPropertyChanging("ActionJustification")
            ' ActionJustification follows the same nullable rule as the other template strings.
            _ActionJustification = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ActionJustification")
        End Set
    End Property
End Class

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="OnAidCalWorksIncomeItem")>
<DataContract(IsReference:=True)>
Partial Public Class OnAidCalWorksIncomeItem
    Inherits ComplexObject

    ''' <summary>
    ''' Both members are required value types; New alone leaves FamilyID at 0 and EffectiveDate at
    ''' DateTime.MinValue.
    ''' </summary>
    Private _FamilyID As Integer
    Private _EffectiveDate As DateTime

    Public Sub New()
    End Sub

    Public Shared Function CreateOnAidCalWorksIncomeItem(familyID As Integer, effectiveDate As DateTime) As OnAidCalWorksIncomeItem
        ' Sets FamilyID and then EffectiveDate, each through its setter, so two pairs of change
        ' notices are raised.
        Return New OnAidCalWorksIncomeItem() With {.FamilyID = familyID, .EffectiveDate = effectiveDate}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property FamilyID As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property EffectiveDate As DateTime
        Get
            Return _EffectiveDate
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("EffectiveDate")
            ' The reported name EffectiveDate recurs in several classes; each report applies only
            ' to this instance's own member.
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
End Class

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="PPEntry_AbsenceCount")>
<DataContract(IsReference:=True)>
Partial Public Class PPEntry_AbsenceCount
    Inherits ComplexObject

    ''' <summary>
    ''' Nullable, so Nothing (no value returned) is distinct from a count of 0.
    ''' </summary>
    Private _Total As Nullable(Of Integer)

    Public Sub New()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property Total As Nullable(Of Integer)
        Get
            Return _Total
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("Total")
            ' Nothing is stored as is; no range is enforced on the count.
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property
End Class

<Serializable>
<EdmComplexType(NamespaceName:="CAREData", Name:="PriorIncomeItem")>
<DataContract(IsReference:=True)>
Partial Public Class PriorIncomeItem
    Inherits ComplexObject

    ''' <summary>
    ''' EffectiveDate and FamilyFeeType are required; IncomeTotal and Size are optional.
    ''' </summary>
    Private _EffectiveDate As DateTime
    Private _IncomeTotal As Nullable(Of Decimal)
    Private _Size As Nullable(Of Byte)
    Private _FamilyFeeType As Byte

    Public Sub New()
    End Sub

    Public Shared Function CreatePriorIncomeItem(effectiveDate As DateTime, familyFeeType As Byte) As PriorIncomeItem
        ' Sets EffectiveDate, then FamilyFeeType; IncomeTotal and Size stay Nothing.
        Return New PriorIncomeItem() With {.EffectiveDate = effectiveDate, .FamilyFeeType = familyFeeType}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property EffectiveDate As DateTime
        Get
            Return _EffectiveDate
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property IncomeTotal As Nullable(Of Decimal)
        Get
            Return _IncomeTotal
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("IncomeTotal")
            ' A nullable Decimal, so a missing income total stays Nothing rather than becoming 0.
            _IncomeTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncomeTotal")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember>
    Public Property Size As Nullable(Of Byte)
        Get
            Return _Size
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("Size")
            ' Size is a nullable Byte, limited to 0 through 255; converting 256 to Byte throws an
            ' OverflowException before the setter runs.
            _Size = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Size")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property FamilyFeeType As Byte
        Get
            Return _FamilyFeeType
        End Get
        Set(value As Byte)
            ReportPropertyChanging("FamilyFeeType")
            ' FamilyFeeType is a non-nullable Byte that defaults to 0 when the instance is built
            ' through New instead of the factory.
            _FamilyFeeType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeType")
        End Set
    End Property
End Class
