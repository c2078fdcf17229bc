' Declares a partial section report: the constructor calls InitializeComponent, and Dispose passes
' straight to the base report.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports

Partial Public Class MELRATIA9600Report
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    Dim params As List(Of SqlParameter) = New List(Of SqlParameter)()
    Dim addParams As List(Of SqlParameter) = New List(Of SqlParameter)()
    ''' <summary>
    ''' Typed Object and holding a boxed Integer 0, so Option Strict On requires an explicit
    ''' conversion before any arithmetic on it.
    ''' </summary>
    Dim ScheduleGroupHeight As Object = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
