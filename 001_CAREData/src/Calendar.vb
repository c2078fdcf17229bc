' Stores one row per calendar date as an Entity Framework entity, keyed by CalendarDate. Each row
' holds a required DayOfWeek byte and Holiday flag, plus optional week numbers and the start and
' stop dates of its week, month and business week. The class has only scalar properties and no
' navigation properties. Every setter reports its write to the change tracker, and only the key
' setter skips unchanged values. CreateCalendar fills the three non-nullable properties. Nothing
' in the class relates the boundary dates to CalendarDate or to each other, so their consistency
' depends entirely on whoever writes them.
Option Strict On 
Option Explicit On 

Imports System

''' <summary>
''' These attributes map the class to CAREData.Calendar, and IsReference preserves shared references
''' when it is serialized.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Calendar"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class Calendar
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new Calendar object.
    ''' </summary>
    ''' <param name="calendarDate">Initial value of the CalendarDate property.</param>
    ''' <param name="dayOfWeek">Initial value of the DayOfWeek property.</param>
    ''' <param name="holiday">Initial value of the Holiday property.</param>
    Public Shared Function CreateCalendar(calendarDate As Global.System.DateTime, dayOfWeek As Global.System.Byte, holiday As Global.System.Boolean) As Calendar
        ' A new instance starts with CalendarDate at DateTime.MinValue, DayOfWeek at 0, Holiday at
        ' False and every nullable field at Nothing.
        Dim calendarValue As New Calendar()
        ' Passing DateTime.MinValue reports no key change, because the guard in the CalendarDate
        ' setter sees equal values.
        calendarValue.CalendarDate = calendarDate
        ' DayOfWeek is a Byte, so it accepts 0 through 255. Nothing checks it against the weekday
        ' of CalendarDate.
        calendarValue.DayOfWeek = dayOfWeek
        calendarValue.Holiday = holiday
        Return calendarValue
    End Function

    #End Region
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' The key is a full DateTime, so the time of day counts toward it.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CalendarDate() As Global.System.DateTime
        Get
            Return Me._CalendarDate
        End Get
        Set
            ' The comparison is on the whole DateTime. A value at midnight and a value at 08:00 on
            ' the same day differ, so the second one reports a key change.
            If (Me._CalendarDate <> value) Then
                Me.ReportPropertyChanging("CalendarDate")
                ' For a DateTime, SetValidValue returns the value unchanged.
                Me._CalendarDate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CalendarDate")
            End If
        End Set
    End Property
    Private _CalendarDate As Global.System.DateTime
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DayOfWeek() As Global.System.Byte
        Get
            Return Me._DayOfWeek
        End Get
        Set
            Me.ReportPropertyChanging("DayOfWeek")
            ' There is no equality guard here, so assigning the same day number again still
            ' reports a change.
            Me._DayOfWeek = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DayOfWeek")
        End Set
    End Property
    Private _DayOfWeek As Global.System.Byte
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Holiday() As Global.System.Boolean
        Get
            Return Me._Holiday
        End Get
        Set
            Me.ReportPropertyChanging("Holiday")
            ' Holiday is a non-nullable Boolean, so it always holds True or False.
            Me._Holiday = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Holiday")
        End Set
    End Property
    Private _Holiday As Global.System.Boolean
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RelativeWeekStopDay() As Global.System.Nullable(Of Global.System.Byte)
        Get
            Return Me._RelativeWeekStopDay
        End Get
        Set
            Me.ReportPropertyChanging("RelativeWeekStopDay")
            ' RelativeWeekStopDay is Nullable(Of Byte), so Nothing is stored and reported like any
            ' other value.
            Me._RelativeWeekStopDay = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RelativeWeekStopDay")
        End Set
    End Property
    Private _RelativeWeekStopDay As Global.System.Nullable(Of Global.System.Byte)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property WeekNumber() As Global.System.Nullable(Of Global.System.Byte)
        Get
            Return Me._WeekNumber
        End Get
        Set
            Me.ReportPropertyChanging("WeekNumber")
            ' WeekNumber is also an optional byte. Nothing limits it to any particular range of
            ' week numbers.
            Me._WeekNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeekNumber")
        End Set
    End Property
    Private _WeekNumber As Global.System.Nullable(Of Global.System.Byte)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property WeekStart() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._WeekStart
        End Get
        Set
            Me.ReportPropertyChanging("WeekStart")
            ' WeekStart and WeekStop are set separately, and nothing checks that the start comes
            ' on or before the stop, or that CalendarDate falls between them.
            Me._WeekStart = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeekStart")
        End Set
    End Property
    Private _WeekStart As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property WeekStop() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._WeekStop
        End Get
        Set
            Me.ReportPropertyChanging("WeekStop")
            Me._WeekStop = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WeekStop")
        End Set
    End Property
    Private _WeekStop As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MonthStart() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._MonthStart
        End Get
        Set
            Me.ReportPropertyChanging("MonthStart")
            ' MonthStart and MonthStop are just as independent of each other and of CalendarDate.
            Me._MonthStart = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MonthStart")
        End Set
    End Property
    Private _MonthStart As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MonthStop() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._MonthStop
        End Get
        Set
            Me.ReportPropertyChanging("MonthStop")
            Me._MonthStop = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MonthStop")
        End Set
    End Property
    Private _MonthStop As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BusinessWeekStart() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._BusinessWeekStart
        End Get
        Set
            Me.ReportPropertyChanging("BusinessWeekStart")
            ' The business week bounds are optional dates stored as given, and they are not
            ' checked against WeekStart and WeekStop.
            Me._BusinessWeekStart = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BusinessWeekStart")
        End Set
    End Property
    Private _BusinessWeekStart As Global.System.Nullable(Of Global.System.DateTime)
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BusinessWeekStop() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._BusinessWeekStop
        End Get
        Set
            Me.ReportPropertyChanging("BusinessWeekStop")
            Me._BusinessWeekStop = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("BusinessWeekStop")
        End Set
    End Property
    ''' <summary>
    ''' Like every backing field here, this one must only be written through its property, or the
    ''' change tracker never sees the write.
    ''' </summary>
    Private _BusinessWeekStop As Global.System.Nullable(Of Global.System.DateTime)

    #End Region

End Class
