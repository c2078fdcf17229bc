' Lays out a section-based report with GrapeCity ActiveReports, declaring its drawn lines, boxes,
' labels, text boxes and group sections, and filling five header fields from report parameters.
' DataInitialize creates the unbound fields first. FetchData then copies the matching
' underscore-prefixed parameters into them. The page-header and page-one-footer Format handlers
' switch which captions and footer show by the current page number, so page 1 and page 2 carry
' different section titles and later pages carry neither set of labels.
Imports GrapeCity.ActiveReports

Partial Public Class FENVARIO9516DReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls are declared WithEvents so handlers can attach to their events through
    ''' Handles clauses, as the Format handlers below do for the report's sections.
    ''' </summary>
    Private WithEvents Line1169 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1170 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1171 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1173 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The prior and current days-of-operation text boxes sit among the ruling lines and boxes that
    ''' frame them on the page.
    ''' </summary>
    Private WithEvents txtPriorDaysOfOperation As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box1194 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box1195 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box1212 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box1265 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtCurrentDaysOfOperation As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1154 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1155 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1156 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1157 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1158 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1159 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1160 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1161 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1219 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1221 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1222 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1280 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1281 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1308 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1152 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1120 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtSubtitle As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' This group header and footer pair brackets the days-of-enrollment area, whose four text
    ''' boxes below hold prior, prior adjusted, current and current adjusted values.
    ''' </summary>
    Private WithEvents DaysOfEnrollmentHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DaysOfEnrollmentFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1129 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDaysOfEnrollmentPrior As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDaysOfEnrollmentPriorAdjusted As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDaysOfEnrollmentCurrent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDaysOfEnrollmentCurrentAdjusted As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box1193 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box1264 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line1131 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1132 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1133 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1134 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1135 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1136 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1216 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Runs each time the page header is formatted, so the visibility set here is decided anew for
    ''' every page from PageNumber rather than once for the whole report.
    ''' </summary>
    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        Select Case PageNumber
            Case 1
                lblPage1_1.Visible = True
                lblPage1_2.Visible = True
                lblPage1_3.Visible = True
                lblPage1_4.Visible = True
                lblPage1_5.Visible = True
                lblPage2_1.Visible = False
                txtGroupHeader.Value = "SECTION I - CERTIFIED CHILDREN"
            ' Page 2 reverses page 1: the five page-one labels are hidden, the single page-two
            ' label is shown, and the group header switches to the section II title.
            Case 2
                lblPage1_1.Visible = False
                lblPage1_2.Visible = False
                lblPage1_3.Visible = False
                lblPage1_4.Visible = False
                lblPage1_5.Visible = False
                lblPage2_1.Visible = True
                txtGroupHeader.Value = "SECTION II - NONCERTIFIED CHILDREN"
            ' Pages after the second hide every page-specific label but never assign
            ' txtGroupHeader, so it keeps the last value set; for example page 3 still reads the
            ' section II title.
            Case Else
                lblPage1_1.Visible = False
                lblPage1_2.Visible = False
                lblPage1_3.Visible = False
                lblPage1_4.Visible = False
                lblPage1_5.Visible = False
                lblPage2_1.Visible = False
        End Select
    End Sub

    Private Sub Page1Footer_Format(sender As Object, e As EventArgs) Handles Page1Footer.Format
        ' Shows the footer only when the page being formatted is page 1; on page 2 and every later
        ' page the comparison gives False and the footer is hidden.
        Page1Footer.Visible = (PageNumber = 1)
    End Sub

    ''' <summary>
    ''' Registers the five unbound fields before any data is fetched; FetchData below assigns to
    ''' them by these exact names, so a name changed here must also change there.
    ''' </summary>
    Private Sub FENVARIO9516DReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("AgencyName")
        Fields.Add("County")
        Fields.Add("VendorCode")
        Fields.Add("FENVARIOAnalyst")
        Fields.Add("ContractNumber")
    End Sub

    ''' <summary>
    ''' Copies each parameter, named as its field with a leading underscore, into that field on
    ''' every fetch, so the five values come only from the report's Parameters collection and stay
    ''' the same for every record.
    ''' </summary>
    Private Sub FENVARIO9516DReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("AgencyName").Value = Parameters("_AgencyName").Value
        Fields("County").Value = Parameters("_County").Value
        Fields("VendorCode").Value = Parameters("_VendorCode").Value
        Fields("FENVARIOAnalyst").Value = Parameters("_FENVARIOAnalyst").Value
        Fields("ContractNumber").Value = Parameters("_ContractNumber").Value
    End Sub

End Class
