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

        Partial Friend NotInheritable Class lx
            ''' <summary>
            ''' Kept as text and converted with CDbl on every call, so a non-numeric value makes
            ''' each predicate below throw InvalidCastException.
            ''' </summary>
            Public bdj As String

            ''' <summary>
            ''' IDs are compared as Double, so "12" and "12.0" both match ID 12.
            ''' </summary>
            Friend Function bdl(ByVal p As Schedule) As Boolean
                Return (p.ID = CDbl(bdj))
            End Function

            Friend Function bdm(ByVal p As ScheduleDetail) As Boolean
                Return (p.ID = CDbl(bdj))
            End Function

            Friend Function bdn(ByVal p As PaymentType) As Boolean
                Return (p.ID = CDbl(bdj))
            End Function

            Friend Function bdo(ByVal p As RateType) As Boolean
                Return (p.ID = CDbl(bdj))
            End Function

            Friend Function bdp(ByVal p As CareTime) As Boolean
                Return (p.ID = CDbl(bdj))
            End Function
        End Class
        Friend NotInheritable Class ly
            Public bdq As String
            Public bdr As User
        End Class
        Friend NotInheritable Class lz
            Public bds As Integer?
            Public bdt As Date?
            Public bdu As Date?
        End Class

        Friend NotInheritable Class ma
            Public bdv As Integer
            Public bdw As Integer
            ''' <summary>
            ''' And, not AndAlso, so both comparisons always run; True only when the detail ID
            ''' equals bdv and the attendance ID equals bdw.
            ''' </summary>
            Friend Function bdx(ByVal e As TimeSheetEntry_subAttendance_Item) As Boolean
                Return CBool(e.AttendanceHistoryDetailID = bdv And e.AttendanceID = bdw)
            End Function
        End Class
        Friend NotInheritable Class mb
            Public bdy As Integer
            Public bdz As Integer
        End Class


        Friend NotInheritable Class mc
            Public bea As Integer
            ''' <summary>
            ''' e.TimeSheetEntryAttendance must not be Nothing or this throws
            ''' NullReferenceException; the same holds for bei below.
            ''' </summary>
            Friend Function beb(ByVal e As AttendanceHistoryDisplay) As Boolean
                Return CBool(e.TimeSheetEntryAttendance.AttendanceID = bea)
            End Function
        End Class

        Friend NotInheritable Class md
            Public bec As Integer?
            Public bed As Integer?
            Friend Function bee(ByVal e As TimeSheetEntry_subAttendance_Item) As Boolean
                Return CBool(e.AttendanceID = bec And e.AttendanceHistoryDetailID = bed)
            End Function
        End Class

        ''' <summary>
        ''' Brackets are needed because Me is a reserved word in Visual Basic.
        ''' </summary>
        Friend NotInheritable Class [me]
            Public bef As Integer
            Friend Function beg(ByVal e As TimeSheetEntry_subAttendance_Item) As Boolean
                Return CBool(e.AttendanceID = bef)
            End Function
        End Class
        Friend NotInheritable Class mf
            Public beh As Integer?
            Friend Function bei(ByVal e As AttendanceHistoryDisplay) As Boolean
                Return (e.TimeSheetEntryAttendance.AttendanceID = beh)
            End Function
        End Class
        Friend NotInheritable Class mg
            ''' <summary>
            ''' Copies bej from arg0; when arg0 is Nothing, bej stays Nothing.
            ''' </summary>
            Public Sub New(ByVal arg0 As mg)
                If arg0 IsNot Nothing Then
                    bej = arg0.bej
                End If
            End Sub
            Public bej As Integer?
            Friend Function bek(ByVal e As TimeSheetEntry_subAttendance_TotalEveningWeekend_Item) As Boolean
                Return (e.WeekNum = bej)
            End Function
        End Class
        Friend NotInheritable Class mh
            Public bel As Integer
        End Class
    End Class

End Namespace
