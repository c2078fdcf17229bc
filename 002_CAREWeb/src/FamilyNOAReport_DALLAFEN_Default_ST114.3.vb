' Two ActiveReports section reports are defined here: a family notice report and a subreport that
' lists child names. The notice report's handlers run in a set order. DataInitialize registers
' four calculated address fields, then FetchData fills them for each record with
' Utilities.FixCityStateZip and formats AgencyPhone. ReportStart resets the shared PageNumber
' counter, and each page footer format increments it. BeforePrint then compares the ReportInfo
' page number against the page count to choose between front and back footer text. The child
' subreport binds a single text box to ChildName from an OLE DB query.
Imports System.Math
Imports CAREWeb.Utilities

Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' ReportStart hides this group footer when _FirstPageOnly is True; otherwise it stays visible.
    ''' </summary>
    Private WithEvents Footer1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Its Text is parsed with Convert.ToInt32 in BeforePrint, so it must render as a plain integer
    ''' or a FormatException is thrown.
    ''' </summary>
    Private WithEvents ReportInfoPageCnt As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' BeforePrint compares this value against ReportInfoPageCnt to decide which footer labels
    ''' show.
    ''' </summary>
    Private WithEvents ReportInfoPageNum As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' This label receives the PageNumber counter on each footer format, not the ReportInfo page
    ''' number.
    ''' </summary>
    Private WithEvents lblPageNum As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Shown on every page except the last two; BeforePrint toggles it opposite to the two back
    ''' labels.
    ''' </summary>
    Private WithEvents lblFront As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblBack_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblback_1 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line136 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox24 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line107 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line111 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line113 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line114 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line135 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line133 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line38 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line39 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line

    ' https://www.gcpowertools.com.tw/GcWebDoc/ActiveReports11/HTML/DVe7b7403.htm
    'http://www.gcpowertools.co.jp/products/activereports/account/

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST114_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' These calculated fields must be registered here, before FetchData assigns them.
        ' Otherwise the names are unknown when FetchData runs.
        Fields.Add("AgencyCityStateZip")
        Fields.Add("CityStateZip")
        Fields.Add("LocalAgencyCityStateZip")
        Fields.Add("HearingAgencyCityStateZip")
    End Sub

    ''' <summary>
    ''' This runs once per record, so each row gets its own combined address lines and formatted
    ''' phone.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_Default_ST114_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Each address line combines three source columns, and every call passes False as the last
        ' argument. The target names must match the fields registered in DataInitialize.
        Fields("CityStateZip").Value = Utilities.FixCityStateZip(Fields("FamCity").Value, Fields("FamState").Value, Fields("ZipCode").Value, False)
        Fields("LocalAgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        Fields("HearingAgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)

        ' This overwrites AgencyPhone in place, so controls bound to AgencyPhone print the
        ' formatted value.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
    End Sub

    ''' <summary>
    ''' This handler runs before any record is fetched or footer is formatted, so both settings take
    ''' effect from the first page.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_Default_ST114_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Hiding Footer1 when the _FirstPageOnly parameter is True leaves its contents out of the
        ' output.
        If CBool(Parameters("_FirstPageOnly").Value) Then Me.Footer1.Visible = False

        ' Reset so the footer count starts again at 1 whenever the report is run.
        PageNumber = 0

    End Sub

    Private Sub PageFooter1_Format(sender As Object, e As EventArgs) Handles PageFooter1.Format
        ' The counter goes up by one each time the page footer is formatted, so the label shows a
        ' running page number.
        PageNumber += 1
        ' Example: after ReportStart sets the counter to 0, the first footer format shows 1 and
        ' the second shows 2.
        lblPageNum.Value = PageNumber
    End Sub

    ''' <summary>
    ''' Edge case: with a page count of 1, the only page satisfies 1 &gt;= 0, so it shows back text
    ''' and no front text.
    ''' </summary>
    Private Sub PageFooter1_BeforePrint(sender As Object, e As EventArgs) Handles PageFooter1.BeforePrint
        ' Back-page text shows on the last two pages and front text on the rest. For example, with
        ' a page count of 5, pages 4 and 5 show the back text.
        If (Convert.ToInt32(ReportInfoPageNum.Text) >= Convert.ToInt32(ReportInfoPageCnt.Text) - 1) Then
            lblback_1.Visible = True
            lblBack_2.Visible = True
            lblFront.Visible = False
        Else
            ' Both branches set all three labels, so visibility from an earlier page never carries
            ' over.
            lblback_1.Visible = False
            lblBack_2.Visible = False
            lblFront.Visible = True
        End If

    End Sub

End Class

''' <summary>
''' This is a subreport that prints one ChildName line per child row. Its header and footer have
''' zero height, so only the detail rows show.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class FamilyNOAReport_DALLAFEN_Default_ST114_Children
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' InitializeComponent gives this section zero height, so it adds no space above the rows.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    ''' <summary>
    ''' InitializeComponent builds the sections, controls, data source and styles before the report
    ''' is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_DALLAFEN_Default_ST114_Children))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text293 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lnDetail = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanShrink = True
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text293, Me.lnDetail})
        Me.Detail1.Height = 0.1875!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Text293
        '
        Me.Text293.CanShrink = True
        Me.Text293.DataField = "ChildName"
        Me.Text293.Height = 0.1354167!
        Me.Text293.Left = 0.0!
        Me.Text293.MultiLine = False
        Me.Text293.Name = "Text293"
        Me.Text293.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.Text293.Tag = ""
        Me.Text293.Text = "ChildName"
        Me.Text293.Top = 0.0!
        Me.Text293.Width = 2.354333!
        '
        'lnDetail
        '
        Me.lnDetail.Height = 0.0003333092!
        Me.lnDetail.Left = 0.0!
        Me.lnDetail.LineWeight = 1.0!
        Me.lnDetail.Name = "lnDetail"
        Me.lnDetail.Top = 0.1356667!
        Me.lnDetail.Width = 2.3335!
        Me.lnDetail.X1 = 0.0!
        Me.lnDetail.X2 = 2.3335!
        Me.lnDetail.Y1 = 0.136!
        Me.lnDetail.Y2 = 0.1356667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyNOAReport_DALLAFEN_Default_ST114_Children
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ChildSchedule]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 2.5!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weigh" &
            "t: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: " &
            "italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Declared Friend, unlike the other controls, so code elsewhere in the assembly can reach this
    ''' text box directly.
    ''' </summary>
    Friend WithEvents Text293 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This line is drawn at about 0.136 in, just under the 0.135 in tall name box, so each name is
    ''' underlined within the 0.1875 in detail row.
    ''' </summary>
    Private WithEvents lnDetail As GrapeCity.ActiveReports.SectionReportModel.Line

    Private Sub FamilyNOAReport_DALLAFEN_Default_ST114_Children_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

    End Sub
End Class
