' Defines Entity Framework entity classes for the CAREData model; each derives from EntityObject
' so that an ObjectContext can track, query and save it. Every scalar setter takes the same three
' steps: it reports that the change is starting, passes the value through
' StructuralObject.SetValidValue, and then reports the change as done, which lets the state
' manager record original and current values. Each class has a shared Create function that sets
' only the non-nullable properties. Navigation properties reach related entities through the
' RelationshipManager by relationship name and role name. Key setters skip all of this when the
' value is unchanged, while every other setter reports even an identical value. Option Strict Off
' permits implicit narrowing conversions throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


''' <summary>
''' Maps the SpecialistWorkerNumber entity type, with ID as its key. SpecialistID and WorkerNumber
''' are required, and both dates may be null. IsReference on the data contract makes
''' DataContractSerializer keep shared instances and cycles as references instead of copying them.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SpecialistWorkerNumber"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class SpecialistWorkerNumber
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new SpecialistWorkerNumber object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="specialistID">Initial value of the SpecialistID property.</param>
    '''<param name="workerNumber">Initial value of the WorkerNumber property.</param>
    Public Shared Function CreateSpecialistWorkerNumber(ByVal id As Integer, ByVal specialistID As Integer, ByVal workerNumber As String) As SpecialistWorkerNumber
        ' Builds a detached instance, so the change reports raised by the setters below only fire
        ' events and no tracker records state yet. Passing Nothing for workerNumber throws inside
        ' the WorkerNumber setter, because that property is not nullable.
        Dim specialistWorkerNumber As SpecialistWorkerNumber = New SpecialistWorkerNumber()
        specialistWorkerNumber.ID = id
        specialistWorkerNumber.SpecialistID = specialistID
        specialistWorkerNumber.WorkerNumber = workerNumber
        Return specialistWorkerNumber
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Key setters report only a real change, because an attached entity's tracker rejects
            ' edits to key properties. Reassigning the same ID, for example 5 to 5, therefore
            ' passes silently, while 5 to 6 still goes through the reports and fails if the entity
            ' is attached.
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                ' For a non-nullable Integer, SetValidValue returns the value as given; the call
                ' keeps every setter in the same shape.
                Me._ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    ''' <summary>
    ''' There are no comments for Property SpecialistID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SpecialistID() As Integer
        Get
            Return Me._SpecialistID
        End Get
        Set
            ' Non-key setters have no equality guard, so assigning the current value still reports
            ' a change to the tracker. On an attached entity this can mark SpecialistID as
            ' modified and include it in the next save.
            Me.ReportPropertyChanging("SpecialistID")
            Me._SpecialistID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As Integer
    
    ''' <summary>
    ''' There are no comments for Property WorkerNumber in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property WorkerNumber() As String
        Get
            Return Me._WorkerNumber
        End Get
        Set
            Me.ReportPropertyChanging("WorkerNumber")
            ' The false argument makes SetValidValue throw a ConstraintException on Nothing,
            ' matching IsNullable:=false; an empty string is still accepted.
            Me._WorkerNumber = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("WorkerNumber")
        End Set
    End Property
    Private _WorkerNumber As String
    
    ''' <summary>
    ''' There are no comments for Property StartDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            ' StartDate accepts Nothing. Nothing in this class relates it to StopDate, so any
            ' ordering between the two dates must be enforced by callers or by the database.
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' There are no comments for Property StopDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            ' StopDate may be Nothing independently of StartDate, for example when a start is
            ' known but no stop has been recorded.
            Me._StopDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Global.System.Nullable(Of Date)
    
    #End Region
    
End Class

''' <summary>
''' Maps the SpecialNeed entity type. ID is the key; Name and LimitByMaxAge are required; Code,
''' NOACode and AdjustmentFactor are optional. It also exposes the ChildSpecialNeed rows that refer
''' to this need.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SpecialNeed"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class SpecialNeed
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new SpecialNeed object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="limitByMaxAge">Initial value of the LimitByMaxAge property.</param>
    Public Shared Function CreateSpecialNeed(ByVal id As Integer, ByVal name As String, ByVal limitByMaxAge As Boolean) As SpecialNeed
        ' Sets the three non-nullable members only, so Code, NOACode and AdjustmentFactor stay
        ' Nothing until assigned.
        Dim specialNeed As SpecialNeed = New SpecialNeed()
        specialNeed.ID = id
        specialNeed.Name = name
        specialNeed.LimitByMaxAge = limitByMaxAge
        Return specialNeed
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' On a new object, _ID starts at 0, so CreateSpecialNeed(0, ...) skips the reports
            ' entirely, while CreateSpecialNeed(7, ...) raises them.
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    ''' <summary>
    ''' There are no comments for Property Name in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' Name rejects Nothing through the false flag, in line with IsNullable:=false in the
            ' attribute above.
            Me._Name = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    ''' <summary>
    ''' There are no comments for Property Code in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            ' The true flag lets Code be Nothing, which SetValidValue passes straight through.
            Me._Code = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    ''' <summary>
    ''' There are no comments for Property NOACode in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NOACode() As String
        Get
            Return Me._NOACode
        End Get
        Set
            Me.ReportPropertyChanging("NOACode")
            ' NOACode follows the same nullable-string rule as Code; the two are stored separately
            ' and never compared here.
            Me._NOACode = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("NOACode")
        End Set
    End Property
    Private _NOACode As String
    
    ''' <summary>
    ''' There are no comments for Property LimitByMaxAge in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property LimitByMaxAge() As Boolean
        Get
            Return Me._LimitByMaxAge
        End Get
        Set
            Me.ReportPropertyChanging("LimitByMaxAge")
            ' A Boolean cannot hold Nothing, so a new object defaults to False unless the factory
            ' or a caller sets LimitByMaxAge.
            Me._LimitByMaxAge = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("LimitByMaxAge")
        End Set
    End Property
    Private _LimitByMaxAge As Boolean
    
    ''' <summary>
    ''' There are no comments for Property AdjustmentFactor in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AdjustmentFactor() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._AdjustmentFactor
        End Get
        Set
            Me.ReportPropertyChanging("AdjustmentFactor")
            ' Nothing means that no factor is stored; this class only holds the value and applies
            ' it to no calculation.
            Me._AdjustmentFactor = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("AdjustmentFactor")
        End Set
    End Property
    Private _AdjustmentFactor As Global.System.Nullable(Of Decimal)
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from walking the relationship
    ''' graph. DataMember lets DataContractSerializer include the collection, relying on IsReference
    ''' to handle the back references.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSpecialNeed_tlkpSpecialNeed", "ChildSpecialNeed")>  _
    Public Property ChildSpecialNeeds() As EntityCollection(Of ChildSpecialNeed)
        Get
            ' Returns the collection that the RelationshipManager keeps for this relationship and
            ' target role. The qualified name must match the relationship in the model metadata
            ' and in the attribute above, or the lookup fails at run time. The collection stays
            ' empty until its rows are loaded or added.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildSpecialNeed)("CAREData.FK_tlnkChildSpecialNeed_tlkpSpecialNeed", "ChildSpecialNeed")
        End Get
        Set
            ' Assigning Nothing is ignored, so the collection cannot be cleared this way. A
            ' non-null collection is handed to InitializeRelatedCollection, which is how
            ' deserialization reattaches a collection to this entity.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildSpecialNeed)("CAREData.FK_tlnkChildSpecialNeed_tlkpSpecialNeed", "ChildSpecialNeed", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class

''' <summary>
''' Maps SubsidizedProviderReportHeader. DivisionID is the whole key, so a context can track at most
''' one header per division. VendorNumber is the only other column and may be null.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SubsidizedProviderReportHeader"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class SubsidizedProviderReportHeader
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new SubsidizedProviderReportHeader object.
    '''</summary>
    '''<param name="divisionID">Initial value of the DivisionID property.</param>
    Public Shared Function CreateSubsidizedProviderReportHeader(ByVal divisionID As Integer) As SubsidizedProviderReportHeader
        ' Only the key is required, so the factory takes DivisionID alone and leaves VendorNumber
        ' as Nothing.
        Dim subsidizedProviderReportHeader As SubsidizedProviderReportHeader = New SubsidizedProviderReportHeader()
        subsidizedProviderReportHeader.DivisionID = divisionID
        Return subsidizedProviderReportHeader
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property DivisionID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DivisionID() As Integer
        Get
            Return Me._DivisionID
        End Get
        Set
            ' A header built with division 3 and then assigned 3 again raises no report, because
            ' the values are equal.
            If (Me._DivisionID <> Value) Then
                Me.ReportPropertyChanging("DivisionID")
                Me._DivisionID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    Private _DivisionID As Integer
    
    ''' <summary>
    ''' There are no comments for Property VendorNumber in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VendorNumber() As String
        Get
            Return Me._VendorNumber
        End Get
        Set
            Me.ReportPropertyChanging("VendorNumber")
            ' VendorNumber is a nullable string, so the true flag lets Nothing through unchanged.
            Me._VendorNumber = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("VendorNumber")
        End Set
    End Property
    Private _VendorNumber As String
    
    #End Region
    
End Class

''' <summary>
''' Maps SystemOption, a named string value keyed by an integer ID. Name is required and Value is
''' optional. Nothing in this class parses or validates the contents of Value.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SystemOption"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class SystemOption
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new SystemOption object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateSystemOption(ByVal id As Integer, ByVal name As String) As SystemOption
        ' Sets the key and the required Name, leaving Value as Nothing.
        Dim systemOption As SystemOption = New SystemOption()
        systemOption.ID = id
        systemOption.Name = name
        Return systemOption
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    ''' <summary>
    ''' There are no comments for Property Name in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' Name must not be Nothing, so CreateSystemOption(1, Nothing) throws from this line.
            Me._Name = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    ''' <summary>
    ''' There are no comments for Property Value in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Value() As String
        Get
            Return Me._Value
        End Get
        Set
            Me.ReportPropertyChanging("Value")
            ' Inside this setter, Value names the implicit setter parameter, which shadows the
            ' property of the same name. The incoming string is therefore stored, not read back
            ' from the property.
            Me._Value = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("Value")
        End Set
    End Property
    Private _Value As String
    
    #End Region
    
End Class

''' <summary>
''' Maps SystemSetup, keyed by the string Field rather than by a number. Both Field and Value are
''' required, unlike the optional SystemOption.Value.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SystemSetup"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class SystemSetup
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new SystemSetup object.
    '''</summary>
    '''<param name="field">Initial value of the Field property.</param>
    '''<param name="value">Initial value of the Value property.</param>
    Public Shared Function CreateSystemSetup(ByVal field As String, ByVal value As String) As SystemSetup
        Dim systemSetup As SystemSetup = New SystemSetup()
        ' Both arguments must be non-Nothing, or the matching setter throws before the object is
        ' returned.
        systemSetup.Field = field
        systemSetup.Value = value
        Return systemSetup
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property Field in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Field() As String
        Get
            Return Me._Field
        End Get
        Set
            ' Visual Basic's <> treats Nothing and "" as equal, and is case-sensitive unless
            ' Option Compare Text is set for the project. On a new object whose _Field is Nothing,
            ' assigning "" skips this block, so Field stays Nothing instead of becoming an empty
            ' string.
            If (Me._Field <> Value) Then
                Me.ReportPropertyChanging("Field")
                ' The key string goes through the non-nullable check, so any Nothing that reaches
                ' this line throws.
                Me._Field = StructuralObject.SetValidValue(Value, false)
                Me.ReportPropertyChanged("Field")
            End If
        End Set
    End Property
    Private _Field As String
    
    ''' <summary>
    ''' There are no comments for Property Value in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Value() As String
        Get
            Return Me._Value
        End Get
        Set
            Me.ReportPropertyChanging("Value")
            ' Here Value is the setter parameter, as in SystemOption, but the false flag makes it
            ' required.
            Me._Value = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("Value")
        End Set
    End Property
    Private _Value As String
    
    #End Region
    
End Class

''' <summary>
''' Maps TeacherSchedule: one row per teacher and Day, with optional start and stop times and an
''' optional hours figure. TeacherID is a plain integer with no navigation property in this class.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="TeacherSchedule"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class TeacherSchedule
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new TeacherSchedule object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="teacherID">Initial value of the TeacherID property.</param>
    '''<param name="day">Initial value of the Day property.</param>
    Public Shared Function CreateTeacherSchedule(ByVal id As Integer, ByVal teacherID As Integer, ByVal day As Byte) As TeacherSchedule
        Dim teacherSchedule As TeacherSchedule = New TeacherSchedule()
        teacherSchedule.ID = id
        teacherSchedule.TeacherID = teacherID
        ' day is a Byte, so a value outside 0 to 255 fails while the caller converts it, before
        ' this method runs.
        teacherSchedule.Day = day
        Return teacherSchedule
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    ''' <summary>
    ''' There are no comments for Property TeacherID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TeacherID() As Integer
        Get
            Return Me._TeacherID
        End Get
        Set
            Me.ReportPropertyChanging("TeacherID")
            Me._TeacherID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("TeacherID")
        End Set
    End Property
    Private _TeacherID As Integer
    
    ''' <summary>
    ''' There are no comments for Property Day in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Day() As Byte
        Get
            Return Me._Day
        End Get
        Set
            Me.ReportPropertyChanging("Day")
            ' Like the other non-key setters, Day reports a change even when the same byte is
            ' assigned again.
            Me._Day = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("Day")
        End Set
    End Property
    Private _Day As Byte
    
    ''' <summary>
    ''' There are no comments for Property StartTime in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartTime() As Global.System.Nullable(Of Date)
        Get
            Return Me._StartTime
        End Get
        Set
            Me.ReportPropertyChanging("StartTime")
            ' Times are held as full Date values. This class neither removes the date part nor
            ' checks that StartTime comes before StopTime.
            Me._StartTime = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("StartTime")
        End Set
    End Property
    Private _StartTime As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' There are no comments for Property StopTime in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopTime() As Global.System.Nullable(Of Date)
        Get
            Return Me._StopTime
        End Get
        Set
            Me.ReportPropertyChanging("StopTime")
            ' StopTime may be Nothing while StartTime is set, and no check here requires both or
            ' neither.
            Me._StopTime = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("StopTime")
        End Set
    End Property
    Private _StopTime As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' There are no comments for Property Hours in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Hours() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Hours
        End Get
        Set
            Me.ReportPropertyChanging("Hours")
            ' Hours is stored on its own and is not computed from the two times. A row running
            ' 08:00 to 12:00 with Hours set to 3 is accepted as given.
            Me._Hours = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As Global.System.Nullable(Of Decimal)
    
    #End Region
    
End Class

''' <summary>
''' Maps TerminationReason, a lookup keyed by ID with an optional Name and Code. Families and
''' Children expose the Family and Child rows whose relationships point at a reason.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="TerminationReason"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class TerminationReason
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new TerminationReason object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateTerminationReason(ByVal id As Integer) As TerminationReason
        ' Name and Code are both nullable, so the factory needs only the ID.
        Dim terminationReason As TerminationReason = New TerminationReason()
        terminationReason.ID = id
        Return terminationReason
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    ''' <summary>
    ''' There are no comments for Property Name in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' Unlike SpecialNeed.Name, this Name is nullable, so the true flag accepts Nothing.
            Me._Name = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    ''' <summary>
    ''' There are no comments for Property Code in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpTerminationReason", "tblFamily")>  _
    Public Property Families() As EntityCollection(Of Family)
        Get
            ' The RelationshipManager matches on the role name tblFamily, not the class name
            ' Family, so that string has to stay in step with the model metadata.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpTerminationReason", "tblFamily")
        End Get
        Set
            ' As with the other collections, a Nothing assignment is ignored, and only a non-null
            ' collection is passed on to be initialized.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpTerminationReason", "tblFamily", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tlkpTerminationReason", "tblChild")>  _
    Public Property Children() As EntityCollection(Of Child)
        Get
            ' Children uses a separate relationship and role (tblChild) from Families, so the two
            ' collections are loaded and tracked independently.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Child)("CAREData.FK_tblChild_tlkpTerminationReason", "tblChild")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Child)("CAREData.FK_tblChild_tlkpTerminationReason", "tblChild", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="tlnkFamilyNOAChildProvider"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class tlnkFamilyNOAChildProvider
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new tlnkFamilyNOAChildProvider object.
    '''</summary>
    '''<param name="familyNOAChildProviderID">Initial value of the FamilyNOAChildProviderID property.</param>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="childID">Initial value of the ChildID property.</param>
    '''<param name="providerID">Initial value of the ProviderID property.</param>
    Public Shared Function CreatetlnkFamilyNOAChildProvider(ByVal familyNOAChildProviderID As Integer, ByVal familyNOAID As Integer, ByVal childID As Integer, ByVal providerID As Integer) As tlnkFamilyNOAChildProvider
        ' Each row links one FamilyNOA, one Child and one Provider, both through integer IDs and
        ' through the entity references below. The factory sets the key and the three ID integers
        ' but never touches the references, so their Value is Nothing until a context resolves
        ' them.
        Dim _tlnkFamilyNOAChildProvider As tlnkFamilyNOAChildProvider = New tlnkFamilyNOAChildProvider()
        _tlnkFamilyNOAChildProvider.FamilyNOAChildProviderID = familyNOAChildProviderID
        _tlnkFamilyNOAChildProvider.FamilyNOAID = familyNOAID
        _tlnkFamilyNOAChildProvider.ChildID = childID
        _tlnkFamilyNOAChildProvider.ProviderID = providerID
        Return _tlnkFamilyNOAChildProvider
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAChildProviderID() As Integer
        Get
            Return Me._FamilyNOAChildProviderID
        End Get
        Set
            ' The key uses the usual guard, so reassigning the same FamilyNOAChildProviderID
            ' raises no report.
            If (Me._FamilyNOAChildProviderID <> Value) Then
                Me.ReportPropertyChanging("FamilyNOAChildProviderID")
                Me._FamilyNOAChildProviderID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("FamilyNOAChildProviderID")
            End If
        End Set
    End Property
    Private _FamilyNOAChildProviderID As Integer
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAID() As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyNOAID")
            ' FamilyNOAID and the tlnkFamilyNOA reference describe the same link from two sides,
            ' so callers should not set them to disagree.
            Me._FamilyNOAID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property
    Private _FamilyNOAID As Integer
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ChildID() As Integer
        Get
            Return Me._ChildID
        End Get
        Set
            Me.ReportPropertyChanging("ChildID")
            ' ChildID is required and is an Integer, so a new object holds 0 here until the
            ' factory or a caller sets it.
            Me._ChildID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderID")
            ' ProviderID pairs with tblProvider in the same way that ChildID pairs with tblChild.
            Me._ProviderID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer
    
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAChildProvider_tblChild", "Child")>  _
    Public Property tblChild() As Child
        Get
            ' Reads the related Child through its EntityReference. Value is Nothing whenever that
            ' Child has not been loaded or attached, even when ChildID is set.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkFamilyNOAChildProvider_tblChild", "Child").Value
        End Get
        Set
            ' Assigning a Child replaces the related entity in the tracker, and assigning Nothing
            ' removes the relationship.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkFamilyNOAChildProvider_tblChild", "Child").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property tblChildReference() As EntityReference(Of Child)
        Get
            ' Returns the EntityReference itself, so callers can call Load or read its EntityKey
            ' without fetching the Child. Browsable(false) hides it from property grids.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkFamilyNOAChildProvider_tblChild", "Child")
        End Get
        Set
            ' A Nothing assignment is ignored. A non-null reference is attached through
            ' InitializeRelatedReference, which deserialization relies on.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tlnkFamilyNOAChildProvider_tblChild", "Child", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAChildProvider_tblProvider", "Provider")>  _
    Public Property tblProvider() As Provider
        Get
            ' Uses its own relationship and role, so the Provider reference loads separately from
            ' the Child reference and is Nothing until resolved.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkFamilyNOAChildProvider_tblProvider", "Provider").Value
        End Get
        Set
            ' The setter has no null check, unlike tblProviderReference below, so assigning
            ' Nothing reaches the reference and removes the relationship.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkFamilyNOAChildProvider_tblProvider", "Provider").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property tblProviderReference() As EntityReference(Of Provider)
        Get
            ' The same EntityReference instance backs tblProvider, so loading it here also fills
            ' tblProvider.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkFamilyNOAChildProvider_tblProvider", "Provider")
        End Get
        Set
            ' Ignores Nothing, as the other Reference setters do, so only a real reference is
            ' initialized.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlnkFamilyNOAChildProvider_tblProvider", "Provider", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAChildProvider_tlnkFamilyNOA", "tlnkFamilyNOA")>  _
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            ' The role name is tlnkFamilyNOA while the type is FamilyNOA; the lookup uses the role
            ' string given here.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAChildProvider_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set
            ' Assigning through Value changes which FamilyNOA this link belongs to, for the change
            ' tracker to save.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAChildProvider_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property tlnkFamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            ' Exposes the raw reference so a caller can check its EntityKey before loading the
            ' related FamilyNOA.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAChildProvider_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set
            ' The null guard matches the other Reference setters, so deserializing an object
            ' without this reference leaves the existing reference in place.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAChildProvider_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
