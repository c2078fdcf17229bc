' Maps one named schedule of weekday hours for Entity Framework, keyed by ID and carrying an
' integer SchoolID. For each day from Monday to Friday it holds a required Boolean flag and
' optional From and To Date values. The factory sets the key, the school id and all five flags,
' leaving Name and the ten times as Nothing. Every scalar setter wraps its write in
' ReportPropertyChanging and ReportPropertyChanged so the ObjectContext change tracker records it.
' ChildSchools is resolved through the RelationshipManager, and the attributes keep that
' collection out of XML and SOAP serialization while DataContract serialization includes it.
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SchoolHour")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class SchoolHour
    Inherits EntityObject
    
    ''' <summary>
    ''' Key backing field; write it only through ID so the change tracker is notified.
    ''' </summary>
    Private _ID As Integer
    
    Private _SchoolID As Integer
    
    Private _Name As String
    
    ''' <summary>
    ''' Each weekday uses three fields: this non-null flag and the nullable From and To times below.
    ''' The three are stored independently of one another.
    ''' </summary>
    Private _MondayHours As Boolean
    
    ''' <summary>
    ''' Nullable, so a day can have no start time; Nothing is the default until a value is assigned.
    ''' </summary>
    Private _MondayHoursFrom As Global.System.Nullable(Of Date)
    
    Private _MondayHoursTo As Global.System.Nullable(Of Date)
    
    Private _TuesdayHours As Boolean
    
    Private _TuesdayHoursFrom As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Tuesday's end time, with the same nullable shape as the Monday pair.
    ''' </summary>
    Private _TuesdayHoursTo As Global.System.Nullable(Of Date)
    
    Private _WednesdayHours As Boolean
    
    Private _WednesdayHoursFrom As Global.System.Nullable(Of Date)
    
    Private _WednesdayHoursTo As Global.System.Nullable(Of Date)
    
    Private _ThursdayHours As Boolean
    
    Private _ThursdayHoursFrom As Global.System.Nullable(Of Date)
    
    Private _ThursdayHoursTo As Global.System.Nullable(Of Date)
    
    Private _FridayHours As Boolean
    
    Private _FridayHoursFrom As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Last of the fifteen day fields. There are no weekend fields, so a schedule covers Monday
    ''' through Friday only.
    ''' </summary>
    Private _FridayHoursTo As Global.System.Nullable(Of Date)
    
    '''<summary>
    '''Create a new SchoolHour object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="schoolID">Initial value of the SchoolID property.</param>
    '''<param name="mondayHours">Initial value of the MondayHours property.</param>
    '''<param name="tuesdayHours">Initial value of the TuesdayHours property.</param>
    '''<param name="wednesdayHours">Initial value of the WednesdayHours property.</param>
    '''<param name="thursdayHours">Initial value of the ThursdayHours property.</param>
    '''<param name="fridayHours">Initial value of the FridayHours property.</param>
    Public Shared Function CreateSchoolHour(ByVal id As Integer, ByVal schoolID As Integer, ByVal mondayHours As Boolean, ByVal tuesdayHours As Boolean, ByVal wednesdayHours As Boolean, ByVal thursdayHours As Boolean, ByVal fridayHours As Boolean) As SchoolHour
        ' Each value goes through its property setter, so every one of the seven assignments
        ' raises its change notifications.
        Dim newSchoolHour As SchoolHour = New SchoolHour()
        newSchoolHour.ID = id
        newSchoolHour.SchoolID = schoolID
        newSchoolHour.MondayHours = mondayHours
        newSchoolHour.TuesdayHours = tuesdayHours
        newSchoolHour.WednesdayHours = wednesdayHours
        newSchoolHour.ThursdayHours = thursdayHours
        newSchoolHour.FridayHours = fridayHours
        Return newSchoolHour
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Equality guard: setting ID to 12 when it is already 12 skips both notifications and
            ' the store. The other setters have no such guard.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SchoolID() As Integer
        Get
            Return Me._SchoolID
        End Get
        Set
            ' SchoolID is a plain integer with no navigation property in this class, so this
            ' setter reports only this scalar change.
            Me.ReportPropertyChanging("SchoolID")
            Me._SchoolID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SchoolID")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' True lets Name be Nothing, so SetValidValue passes Nothing through instead of
            ' throwing.
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property MondayHours() As Boolean
        Get
            Return Me._MondayHours
        End Get
        Set
            Me.ReportPropertyChanging("MondayHours")
            ' SetValidValue returns a Boolean as given. The setter reports a change even when the
            ' flag already holds that value.
            Me._MondayHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MondayHours")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MondayHoursFrom() As Global.System.Nullable(Of Date)
        Get
            Return Me._MondayHoursFrom
        End Get
        Set
            Me.ReportPropertyChanging("MondayHoursFrom")
            ' The nullable Date is passed through unchanged, Nothing included. The stored Date
            ' carries a day part as well as a time, and no comparison with MondayHoursTo is made
            ' here.
            Me._MondayHoursFrom = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MondayHoursFrom")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MondayHoursTo() As Global.System.Nullable(Of Date)
        Get
            Return Me._MondayHoursTo
        End Get
        Set
            Me.ReportPropertyChanging("MondayHoursTo")
            ' Set independently of MondayHoursFrom, so a To value earlier than From is stored as
            ' given.
            Me._MondayHoursTo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MondayHoursTo")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TuesdayHours() As Boolean
        Get
            Return Me._TuesdayHours
        End Get
        Set
            Me.ReportPropertyChanging("TuesdayHours")
            ' Tuesday to Friday repeat Monday's pattern with their own property names in the
            ' notifications. Each name string must match its property, because the change tracker
            ' uses it to find the member.
            Me._TuesdayHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TuesdayHours")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TuesdayHoursFrom() As Global.System.Nullable(Of Date)
        Get
            Return Me._TuesdayHoursFrom
        End Get
        Set
            Me.ReportPropertyChanging("TuesdayHoursFrom")
            ' Same pass-through as MondayHoursFrom; Nothing clears Tuesday's start time.
            Me._TuesdayHoursFrom = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TuesdayHoursFrom")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TuesdayHoursTo() As Global.System.Nullable(Of Date)
        Get
            Return Me._TuesdayHoursTo
        End Get
        Set
            Me.ReportPropertyChanging("TuesdayHoursTo")
            ' Stored without comparison to TuesdayHoursFrom.
            Me._TuesdayHoursTo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TuesdayHoursTo")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property WednesdayHours() As Boolean
        Get
            Return Me._WednesdayHours
        End Get
        Set
            Me.ReportPropertyChanging("WednesdayHours")
            ' Wednesday's flag, reported on every assignment like the other day flags.
            Me._WednesdayHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WednesdayHours")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WednesdayHoursFrom() As Global.System.Nullable(Of Date)
        Get
            Return Me._WednesdayHoursFrom
        End Get
        Set
            Me.ReportPropertyChanging("WednesdayHoursFrom")
            ' Wednesday's start time; Nothing is allowed, as IsNullable:=true in the attribute
            ' declares.
            Me._WednesdayHoursFrom = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WednesdayHoursFrom")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property WednesdayHoursTo() As Global.System.Nullable(Of Date)
        Get
            Return Me._WednesdayHoursTo
        End Get
        Set
            Me.ReportPropertyChanging("WednesdayHoursTo")
            ' Wednesday's end time, stored without comparison to WednesdayHoursFrom.
            Me._WednesdayHoursTo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WednesdayHoursTo")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ThursdayHours() As Boolean
        Get
            Return Me._ThursdayHours
        End Get
        Set
            Me.ReportPropertyChanging("ThursdayHours")
            ' Thursday's flag. The factory requires it, so a new SchoolHour has all five flags set
            ' explicitly.
            Me._ThursdayHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ThursdayHours")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ThursdayHoursFrom() As Global.System.Nullable(Of Date)
        Get
            Return Me._ThursdayHoursFrom
        End Get
        Set
            Me.ReportPropertyChanging("ThursdayHoursFrom")
            ' Thursday's start time; Nothing clears it.
            Me._ThursdayHoursFrom = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ThursdayHoursFrom")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ThursdayHoursTo() As Global.System.Nullable(Of Date)
        Get
            Return Me._ThursdayHoursTo
        End Get
        Set
            Me.ReportPropertyChanging("ThursdayHoursTo")
            ' Thursday's end time, independent of ThursdayHoursFrom.
            Me._ThursdayHoursTo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ThursdayHoursTo")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FridayHours() As Boolean
        Get
            Return Me._FridayHours
        End Get
        Set
            Me.ReportPropertyChanging("FridayHours")
            ' Friday's flag completes the set of five required Booleans.
            Me._FridayHours = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FridayHours")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FridayHoursFrom() As Global.System.Nullable(Of Date)
        Get
            Return Me._FridayHoursFrom
        End Get
        Set
            Me.ReportPropertyChanging("FridayHoursFrom")
            ' Friday's start time, stored as given, including Nothing.
            Me._FridayHoursFrom = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FridayHoursFrom")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FridayHoursTo() As Global.System.Nullable(Of Date)
        Get
            Return Me._FridayHoursTo
        End Get
        Set
            Me.ReportPropertyChanging("FridayHoursTo")
            ' Friday's end time. Like the other To values, it is not compared with its From value.
            Me._FridayHoursTo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FridayHoursTo")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSchool_tlkpSchoolHours", "ChildSchool")>  _
    Public Property ChildSchools() As EntityCollection(Of ChildSchool)
        Get
            ' Resolves the ChildSchool records tied to this schedule through
            ' "CAREData.FK_tlnkChildSchool_tlkpSchoolHours" with the role "ChildSchool". The
            ' RelationshipManager returns the collection for that relationship end.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildSchool)("CAREData.FK_tlnkChildSchool_tlkpSchoolHours", "ChildSchool")
        End Get
        Set
            ' Nothing is ignored, so the existing collection is never replaced by Nothing. A
            ' non-null collection is attached through InitializeRelatedCollection, as during
            ' deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildSchool)("CAREData.FK_tlnkChildSchool_tlkpSchoolHours", "ChildSchool", value)
            End If
        End Set
    End Property
    
End Class
