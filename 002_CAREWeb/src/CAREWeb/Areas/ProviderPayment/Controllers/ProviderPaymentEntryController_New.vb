' Small helper classes nested in ProviderPaymentEntryController, most holding one or two key
' values that the caller sets and exposing a method that tests one item against them. Each test
' method takes a single item and returns Boolean, which fits the shape of Predicate(Of T), so an
' instance can be filled once and its method passed by AddressOf to a list search. The other
' classes only group values together and have no logic. Fields are public and read on every call,
' so changing them between calls changes what matches.
Option Explicit On

Imports System.Web
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities
Imports System.Data.SqlClient
Imports System.IO.Packaging

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Export.Word
Imports GrapeCity.ActiveReports.Export.Word.Section

Namespace CAREWeb.Areas.ProviderPayment.Controllers

    Partial Public Class ProviderPaymentEntryController
        Inherits SecureController

        Partial Friend NotInheritable Class IDMatch
            ''' <summary>
            ''' Kept as text and converted with CDbl on every call, so a non-numeric value makes
            ''' each predicate below throw InvalidCastException.
            ''' </summary>
            Public ID As String

            ''' <summary>
            ''' IDs are compared as Double, so "12" and "12.0" both match ID 12.
            ''' </summary>
            Friend Function IsSchedule(ByVal p As Schedule) As Boolean
                Return (p.ID = CDbl(ID))
            End Function

            ''' <summary>
            ''' Same Double comparison as IsSchedule for another item type; with these five
            ''' predicates, one IDMatch whose ID is set once can search lists of any of these types.
            ''' </summary>
            Friend Function IsScheduleDetail(ByVal p As ScheduleDetail) As Boolean
                Return (p.ID = CDbl(ID))
            End Function

            Friend Function IsPaymentType(ByVal p As PaymentType) As Boolean
                Return (p.ID = CDbl(ID))
            End Function

            Friend Function IsRateType(ByVal p As RateType) As Boolean
                Return (p.ID = CDbl(ID))
            End Function

            Friend Function IsCareTime(ByVal p As CareTime) As Boolean
                Return (p.ID = CDbl(ID))
            End Function
        End Class
        ''' <summary>
        ''' Only groups a user name with a User object; it has no logic of its own.
        ''' </summary>
        Friend NotInheritable Class UserCheck
            Public UserName As String
            Public ValidatedUser As User
        End Class
        ''' <summary>
        ''' All three fields are nullable, so a period can be held without a child, a start date or
        ''' a stop date.
        ''' </summary>
        Friend NotInheritable Class ChildPeriod
            Public ChildID As Integer?
            Public StartDate As Date?
            Public StopDate As Date?
        End Class

        ''' <summary>
        ''' Uses non-nullable keys; AttendanceAndDetailMatch below runs the same two-key test with
        ''' nullable keys.
        ''' </summary>
        Friend NotInheritable Class DetailAndAttendanceMatch
            Public DetailID As Integer
            Public AttendanceID As Integer
            ''' <summary>
            ''' And, not AndAlso, so both comparisons always run; True only when the detail ID
            ''' equals DetailID and the attendance ID equals AttendanceID.
            ''' </summary>
            Friend Function IsItem(ByVal e As TimeSheetEntry_subAttendance_Item) As Boolean
                Return CBool(e.AttendanceHistoryDetailID = DetailID And e.AttendanceID = AttendanceID)
            End Function
        End Class
        ''' <summary>
        ''' Plain pair of Integers with no logic; the meaning of First and Second comes from the
        ''' code that fills them.
        ''' </summary>
        Friend NotInheritable Class IntegerPair
            Public First As Integer
            Public Second As Integer
        End Class


        Friend NotInheritable Class DisplayAttendanceMatch
            Public AttendanceID As Integer
            ''' <summary>
            ''' e.TimeSheetEntryAttendance must not be Nothing or this throws
            ''' NullReferenceException; the same holds for NullableDisplayAttendanceMatch.IsDisplay below.
            ''' </summary>
            Friend Function IsDisplay(ByVal e As AttendanceHistoryDisplay) As Boolean
                Return CBool(e.TimeSheetEntryAttendance.AttendanceID = AttendanceID)
            End Function
        End Class

        ''' <summary>
        ''' Visual Basic gives Nothing, not True, when it compares a Nothing nullable with a value,
        ''' so a Nothing AttendanceID or DetailID can never make IsItem return True.
        ''' </summary>
        Friend NotInheritable Class AttendanceAndDetailMatch
            Public AttendanceID As Integer?
            Public DetailID As Integer?
            Friend Function IsItem(ByVal e As TimeSheetEntry_subAttendance_Item) As Boolean
                ' Both comparisons run because And is used. For example, AttendanceID 5 and
                ' DetailID 9 match only an item with AttendanceID 5 and AttendanceHistoryDetailID
                ' 9.
                Return CBool(e.AttendanceID = AttendanceID And e.AttendanceHistoryDetailID = DetailID)
            End Function
        End Class

        Friend NotInheritable Class AttendanceMatch
            Public AttendanceID As Integer
            Friend Function IsItem(ByVal e As TimeSheetEntry_subAttendance_Item) As Boolean
                ' Matches on attendance alone, so any detail row of that attendance satisfies it.
                Return CBool(e.AttendanceID = AttendanceID)
            End Function
        End Class
        ''' <summary>
        ''' Nullable form of DisplayAttendanceMatch; a Nothing AttendanceID compares as Nothing, so
        ''' IsDisplay can never return True.
        ''' </summary>
        Friend NotInheritable Class NullableDisplayAttendanceMatch
            Public AttendanceID As Integer?
            Friend Function IsDisplay(ByVal e As AttendanceHistoryDisplay) As Boolean
                Return (e.TimeSheetEntryAttendance.AttendanceID = AttendanceID)
            End Function
        End Class
        ''' <summary>
        ''' Declaring only this constructor removes the parameterless one, so every New call must
        ''' pass a WeekMatch or Nothing.
        ''' </summary>
        Friend NotInheritable Class WeekMatch
            ''' <summary>
            ''' Copies WeekNumber from source; when source is Nothing, WeekNumber stays Nothing.
            ''' </summary>
            Public Sub New(ByVal source As WeekMatch)
                If source IsNot Nothing Then
                    WeekNumber = source.WeekNumber
                End If
            End Sub
            Public WeekNumber As Integer?
            Friend Function IsWeek(ByVal e As TimeSheetEntry_subAttendance_TotalEveningWeekend_Item) As Boolean
                ' When WeekNumber is Nothing the comparison yields Nothing, not True, so no item
                ' is reported as that week.
                Return (e.WeekNum = WeekNumber)
            End Function
        End Class
        ''' <summary>
        ''' Because this is a class, one instance can be shared, and a change to Value made through
        ''' one reference is seen through every other.
        ''' </summary>
        Friend NotInheritable Class IntegerHolder
            Public Value As Integer
        End Class
    End Class

End Namespace
