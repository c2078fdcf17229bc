' Fills a notice-of-action section report from its bound records and two subreports. ReportStart
' runs first: it queries stored procedures keyed by the @criNOAID parameter to feed the
' children-schedule subreport and, when requested, the fee-projection subreport, then applies the
' first-page-only layout. DataInitialize registers the calculated CityStateZip field, which
' FetchData fills for each record. FetchData also formats the address and phone values and shows
' or hides controls based on the record's flags and the report parameters.
Imports GrapeCity.ActiveReports
Imports Newtonsoft.Json
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports System.Web
Imports CAREWeb.DataSetBookmarkTableAdapters

Partial Public Class FamilyNOAReport_ZENROVEX_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupFooter9 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkOther As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Holds the fee-projection subreport; ReportStart gives it a report and data only when
    ''' _ShowFamilyFeeProjection is 1, and hides it otherwise.
    ''' </summary>
    Private WithEvents rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.SubReport

    ''' <summary>
    ''' Runs before data is fetched; the field added here has no source column, so FetchData must
    ''' assign its value.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_TALREVAN_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("CityStateZip")

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_TALREVAN_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' ZipCode is overwritten with its formatted text before CityStateZip is built from it, so
        ' the combined field carries the formatted zip.
        Me.Fields("ZipCode").Value = Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")

        Me.Fields("CityStateZip").Value = Me.Fields("CityState").Value & " " & Me.Fields("ZipCode").Value
        ' A leading line break pushes the notice text down one line where it is printed.
        Me.Fields("NOAText").Value = vbCrLf & Me.Fields("NOAText").Value

        ' Both a null and an empty HoursText convert to an empty string, so either one hides
        ' GroupHeader3.
        If Convert.ToString(Me.Fields("HoursText").Value) = "" Then
            Me.GroupHeader3.Visible = False
        End If

        If Me.Fields("OtherDistribution").Value = False Then
            Me.txtOtherDistributionDesc.Visible = False
        Else
            Me.txtOtherDistributionDesc.Visible = True
        End If

        ' The notice date is shown when any of the mailed, certified-mail or given flags is true,
        ' and hidden when all three are false.
        If Me.Fields("Mailed").Value = True Or Me.Fields("CertifiedMail").Value Or Me.Fields("Given").Value = True Then
            Me.txtNOADate.Visible = True
        Else
            Me.txtNOADate.Visible = False
        End If
        ' When _FamilyFeeSchedule is 1, both the school-day and vacation-day boxes are hidden,
        ' whatever FamilyFeeType holds below.
        If Me.Parameters("_FamilyFeeSchedule").Value = 1 Then
            Me.txtPScDay.Visible = False
            Me.txtPVacDay.Visible = False
        End If

        ' A fee type of 1 hides only the school-day box and 2 hides only the vacation-day box; any
        ' other value leaves both alone. A missing or database-null fee type instead hides the
        ' three fee labels.
        If Not Me.Fields("FamilyFeeType").Value Is Nothing And Me.Fields("FamilyFeeType").Value IsNot DBNull.Value Then

            If Me.Fields("FamilyFeeType").Value = 1 Then
                Me.txtPScDay.Visible = False
            End If

            If Me.Fields("FamilyFeeType").Value = 2 Then
                Me.txtPVacDay.Visible = False
            End If
        Else
            Me.lblFamilyFee.Visible = False
            Me.lblPTDaily.Visible = False
            Me.lblFTDaily.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs once before any record is read, so subreport data and page layout are in place before
    ''' the first FetchData.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_TALREVAN_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim sqlParam As New List(Of SqlClient.SqlParameter)

        ' The @criNOAID value from the report parameters is the only argument passed to both
        ' stored procedure calls below.
        sqlParam.Add(New SqlClient.SqlParameter("@criNOAID", Me.Parameters("@criNOAID").Value))

        Me.SubChildrenSchedule.Report = New FamilyNOAReport_ZENROVEX_Default_ChildrenSchedule
        Me.SubChildrenSchedule.Report.DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", 5600, sqlParam.ToArray)
        ' Both subreports bind to the table named "TableName" inside the returned data set.
        Me.SubChildrenSchedule.Report.DataMember = "TableName"

        If Me.Parameters("_ShowFamilyFeeProjection").Value = 1 Then
            Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report = New FamilyNOAReport_FeeProjection
            Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report.DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_FamilyFeeProjection", sqlParam.ToArray)
            Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report.DataMember = "TableName"
            Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = True
        Else
            Me.rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = False
        End If

        ' In first-page-only mode, GroupHeader7 no longer forces a page break, and GroupHeader8
        ' and GroupHeader9 are hidden.
        If CBool(Me.Parameters("_FirstPageOnly").Value) Then
            Me.GroupHeader7.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            Me.GroupHeader8.Visible = False
            Me.GroupHeader9.Visible = False
        End If

    End Sub

End Class
