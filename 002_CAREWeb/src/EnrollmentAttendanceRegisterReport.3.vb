' Declares the layout controls of a GrapeCity ActiveReports section report and gives its data one
' calculated field. When data is initialized, the report registers an unbound field named
' ReferralCount. Then, on every FetchData event, it sets that field to 1 for the current record.
' ActiveReports raises DataInitialize before any FetchData, so the field exists before values are
' written, and any aggregate over it sees exactly one unit per fetched record. The controls are
' private fields declared WithEvents, so any part of this partial class can use them and attach
' handlers with Handles clauses.
Imports System.Security
Imports CAREWeb.Reports
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Drawing
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Document


Partial Public Class EnrollmentAttendanceRegisterReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each of these controls is declared WithEvents, so a method anywhere in this partial class
    ''' can handle its events with a Handles clause. Because the fields are Private, code outside
    ''' the class cannot reach them. The numeric suffixes on the txtDay boxes do not run in order,
    ''' so refer to each box by its exact name rather than assuming a sequence.
    ''' </summary>
    Private WithEvents txtDay11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label170 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line172 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDay38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDay40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' ReportInfo controls print values the engine supplies while rendering, such as page numbers
    ''' or the run date, formatted by their format string rather than taken from a data field.
    ''' </summary>
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The report header prints once at the start of a run and the report footer once at the end,
    ''' unlike page or group sections, which can repeat.
    ''' </summary>
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This group header and footer pair wraps each group of records; the engine prints the header
    ''' before a group's detail rows and the footer after them.
    ''' </summary>
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtVoucherDateStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtServStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Runs once, before the first record is fetched, so this is the point where fields that have
    ''' no column in the data source must be registered.
    ''' </summary>
    Private Sub EnrollmentAttendanceRegisterReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Adds an unbound field; its value comes only from the FetchData handler below, never from
        ' the data source.
        Me.Fields.Add("ReferralCount")
    End Sub

    ''' <summary>
    ''' Runs once per record as the engine reads data, after DataInitialize has added ReferralCount.
    ''' This handler therefore depends on that earlier registration.
    ''' </summary>
    Private Sub EnrollmentAttendanceRegisterReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Giving every record a constant 1 turns a sum of this field into a record count. For
        ' example, with three fetched records, the values are 1, 1 and 1, so a Sum summary over
        ' ReferralCount yields 3; with no records fetched, this line never runs.
        Me.Fields("ReferralCount").Value = 1
    End Sub

End Class
