' Configures an ActiveReports section report that groups attendance and enrollment rows at several
' nested levels. DataInitialize registers six calculated fields. FetchData fills those fields for
' each record from bound columns and report parameters, so that headers and footers can show a
' date range, the applied adjustment factors and "Total:" captions. ReportStart runs before any
' data is read and uses report parameters to show or hide the adjusted-day totals, parts of the
' child header, the detail band and the program grouping. FetchData can only assign fields that
' DataInitialize has already added.
#Region "Namespaces"

Imports System.Drawing

#End Region

Partial Public Class AttendanceEnrollmentReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These are layout sections and line and label controls. WithEvents lets this class attach
    ''' handlers to their events through Handles clauses.
    ''' </summary>
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ProgramNameGroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramNameGroupFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassroomHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label

#Region "Private methods"

    ''' <summary>
    ''' The calculated fields are registered once, before any record is fetched. FetchData assigns
    ''' to these exact names, so the two lists must stay in step.
    ''' </summary>
    Private Sub AttendanceEnrollmentReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("DateRangeLabel")
        Fields.Add("AdjustmentFactorLabel")
        Fields.Add("ChildNameTotalLabel")
        Fields.Add("GroupDesignationTotalLabel")
        Fields.Add("ClassroomTotalLabel")
        Fields.Add("ProviderNameTotalLabel")
    End Sub

    ''' <summary>
    ''' Runs once per fetched record, so each caption is rebuilt from the values of the current row.
    ''' </summary>
    Private Sub AttendanceEnrollmentReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Both dates are converted and written in the current culture's short date format, joined
        ' by " to ".
        Me.Fields("DateRangeLabel").Value = $"{Convert.ToDateTime(Me.Fields("StartDate").Value).ToShortDateString()} to {Convert.ToDateTime(Me.Fields("StopDate").Value).ToShortDateString()}"
        ' The adjustment factor text comes from a report parameter rather than from a column, so
        ' it is the same on every record.
        Me.Fields("AdjustmentFactorLabel").Value = $"Applied Adjustment Factors: {Me.Parameters("_AdjustmentFactorText").Value}"
        Me.Fields("ChildNameTotalLabel").Value = $"{Me.Fields("ChildName").Value} Total:"
        Me.Fields("GroupDesignationTotalLabel").Value = $"{Me.Fields("GroupDesignation").Value} Total:"
        ' For example, a Classroom value of Room A yields the caption "Room A Total:"; the other
        ' three captions follow the same pattern.
        Me.Fields("ClassroomTotalLabel").Value = $"{Me.Fields("Classroom").Value} Total:"
        Me.Fields("ProviderNameTotalLabel").Value = $"{Me.Fields("ProviderName").Value} Total:"
    End Sub


    ''' <summary>
    ''' Visibility is set once before data is read, so each choice holds for every instance of these
    ''' sections throughout the run.
    ''' </summary>
    Private Sub AttendanceEnrollmentReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' A nonzero value such as 1 shows all thirty adjusted-day and adjustment factor controls
        ' across the child, group designation, classroom, provider and program totals; 0 hides
        ' every one of them.
        Dim displayAdjFactors As Boolean = Me.Parameters("@criDisplayAdjFactors").Value <> 0
        Me.lblChildTotalAdjustedDays.Visible = displayAdjFactors
        Me.txtChildFullTimePlusAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtChildFullTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtChildThreeQuarterTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtChildHalfTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.lblAdjustmentFactor.Visible = displayAdjFactors
        Me.txtFullTimePlusAdjustmentFactor.Visible = displayAdjFactors
        Me.txtFullTimeAdjustmentFactor.Visible = displayAdjFactors
        Me.txtThreeQuarterTimeAdjustmentFactor.Visible = displayAdjFactors
        Me.txtHalfTimeAdjustmentFactor.Visible = displayAdjFactors
        Me.lblGroupDesignationTotalAdjustedDays.Visible = displayAdjFactors
        Me.txtGroupDesignationFullTimePlusAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtGroupDesignationFullTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtGroupDeThreeQuartersAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtGroupDesignationHalfTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.lblClassroomTotalAdjustedDays.Visible = displayAdjFactors
        Me.txtClassroomFullTimePlusAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtClassroomFullTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtClassroomThreeQuarterTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtClassroomHalfTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.lblProviderTotalAdjustedDays.Visible = displayAdjFactors
        Me.txtProviderFullTimePlusAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtProviderFullTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtProviderThreeQuarterTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtProviderHalfTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.lblProgramTotalAdjustedDays.Visible = displayAdjFactors
        Me.txtProgramFullTimePlusAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtProgramFullTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtProgramThreeQuarterTimeAdjustedDaysTotal.Visible = displayAdjFactors
        Me.txtProgramHalfTimeAdjustedDaysTotal.Visible = displayAdjFactors

        ' The parameter value is converted to Boolean implicitly, so it must hold something
        ' convertible, such as True, False or a number.
        Dim isSummary As Boolean = Me.Parameters("_Summary").Value
        ' In summary mode the child header stays visible, but Label23, Label25 and Label26 are
        ' hidden and Label24 is moved to x 0, y 0.167 within its section.
        If isSummary Then
            Me.ChildIDHeader.Visible = True
            Me.Label23.Visible = False
            Me.Label25.Visible = False
            Me.Label26.Visible = False
            Me.Label24.Location = New PointF(0, 0.167)
        Else
            Me.ChildIDHeader.Visible = Not isSummary
        End If
        ' Hiding Detail in summary mode stops per-record rows from printing, leaving only the
        ' group headers and footers.
        Me.Detail.Visible = Not isSummary

        ' The program header and footer follow the same flag, so the program level is either shown
        ' in full or left out entirely.
        Dim isItemsGroupedByPrograms As Boolean = Me.Parameters("_GroupByProgram").Value
        Me.ProgramIDHeader.Visible = isItemsGroupedByPrograms
        ProgramIDFooter.Visible = isItemsGroupedByPrograms
    End Sub

#End Region

End Class
