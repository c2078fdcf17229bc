' Fills the header of a section-based ActiveReports report with values passed in as report
' parameters. The class is partial and inherits SectionReport, so the engine raises ReportStart,
' FetchData and section Format events on it, and the Handles clauses below route those events to
' this code. Each time a record is fetched, the version, county name, year, month and submission
' date parameters are copied into header fields. The label, line, shape and text box fields hold
' layout controls, and none of the code shown reads or changes them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export
Imports GrapeCity.ActiveReports.Document
Partial Public Class CCB18Report
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These controls are declared WithEvents so that a handler can be attached to any of them with
    ''' a Handles clause. Because the fields are private, only code inside this class can reach
    ''' them. The numbered names carry no meaning about what each control shows.
    ''' </summary>
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line183 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Unlike labels, text boxes can be bound to a data field or an expression, but nothing in this
    ''' code binds or sets these two.
    ''' </summary>
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape33 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape34 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape35 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' The engine raises FetchData once for every row the data source supplies, so these
    ''' assignments run again on each record. The parameters do not change during a run, so every
    ''' pass writes the same values and later rows leave the header unchanged.
    ''' </summary>
    Private Sub CCB18Report_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Each value is looked up by its parameter key and assigned as passed, with no formatting
        ' or conversion. The _Month parameter goes into the quarter field, so whatever the caller
        ' supplies under that key is what the report shows as the quarter.
        lblVersion.Value = Me.Parameters("_Version").Value
        lblCounty.Value = Me.Parameters("_CountyName").Value
        lblYear.Value = Me.Parameters("_Year").Value
        lblQuarter.Value = Me.Parameters("_Month").Value
        lblDate.Value = Me.Parameters("_DateSubmitted").Value

    End Sub

    ''' <summary>
    ''' This handler runs each time the group header is laid out. Its body is empty, so the header
    ''' shows whatever FetchData last assigned.
    ''' </summary>
    Private Sub GroupHeader1_Format(sender As Object, e As System.EventArgs) Handles GroupHeader1.Format

    End Sub

    ''' <summary>
    ''' This handler runs once when report processing begins, before the first FetchData. Its body
    ''' is empty, so no setup happens at start.
    ''' </summary>
    Private Sub CCB18Report_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart

    End Sub

End Class
