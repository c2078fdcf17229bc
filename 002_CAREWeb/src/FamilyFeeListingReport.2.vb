' Drives a family fee listing section report from its parameters and current record. Once at
' start, ReportStart shows or hides the criteria, child, schedule and detail sections from
' Boolean-style parameters. DataInitialize registers extra unbound fields so that FetchData can
' write into them. FetchData then runs for each record: it copies the show-children and
' show-schedules parameters into those fields, builds the effective-date range text, and decides
' which fee boxes print for that family.
Imports System
Imports GrapeCity.ActiveReports

Partial Public Class FamilyFeeListingReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets handlers in this class attach to these controls' events. Visibility is
    ''' changed at run time only on the fee text boxes and on the sections named in ReportStart.
    ''' </summary>
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Group header and footer that bracket each family's block of records, so the family-level
    ''' boxes print once per family.
    ''' </summary>
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtIncomeTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilySize As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyFeeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBilledStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Fields added here exist before any record is fetched, which lets FetchData assign their
    ''' values by name without a lookup failure.
    ''' </summary>
    Private Sub FamilyFeeListingReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("Cri_ShowChildren")
        Fields.Add("Cri_ShowSchedules")
        Fields.Add("DateRange")
    End Sub
    ''' <summary>
    ''' Runs once per fetched record, so the date text and fee visibility below are recomputed for
    ''' every row rather than fixed for the whole report.
    ''' </summary>
    Private Sub FamilyFeeListingReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Mirrors the parameters into fields, so bound controls or expressions can read the
        ' criteria like any other column of the current row.
        Fields("Cri_ShowChildren").Value = Parameters("_ShowActiveChildren").Value
        Fields("Cri_ShowSchedules").Value = Parameters("_ShowScheduleData").Value
        ' Plain string concatenation, so an empty from or to value leaves an empty slot, for
        ' example "from  to 6/30".
        lblEffectiveDate.Value = "from " & Fields("Cri_EffectiveDateFrom").Value & " to " & Fields("Cri_EffectiveDateTo").Value

        ' Fee type picks which fee boxes print: 0 shows both full-time and part-time, 1 shows
        ' full-time only, and any other value falls to the Else branch.
        If (Fields("FamilyFeeType").Value = 0) Then
            txtFullTimeFee.Visible = True
            txtPartTimeFee.Visible = True
        ElseIf (Fields("FamilyFeeType").Value = 1) Then
            ' Type 1 hides the part-time fee, so a family billed at a single full-time rate shows
            ' one amount.
            txtFullTimeFee.Visible = True
            txtPartTimeFee.Visible = False
        Else
            ' Any type other than 0 or 1 (for example 2) hides the full-time fee and shows
            ' part-time only.
            txtFullTimeFee.Visible = False
            txtPartTimeFee.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Runs once before the report renders, so these section choices hold for the whole run and
    ''' cannot change per family.
    ''' </summary>
    Private Sub FamilyFeeListingReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' CBool converts the parameter value, so "True" or a non-zero number shows the section and
        ' "False" or 0 hides it.
        Me.ChildIDHeader.Visible = CBool(Parameters("_ShowActiveChildren").Value)
        Me.ScheduleIDHeader.Visible = CBool(Parameters("_ShowScheduleData").Value)
        ' Detail visibility follows the schedule flag rather than a flag of its own, so turning
        ' off schedule data also removes every detail row.
        Me.Detail.Visible = CBool(Parameters("_ShowScheduleData").Value)
        Me.CriteriaHeader.Visible = CBool(Parameters("_ShowCriteria").Value)
    End Sub
End Class
