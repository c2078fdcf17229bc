' Produces a Spanish-language family notice-of-action section report, reshaping each fetched
' record and choosing which controls and sections appear based on record fields and report
' parameters. ReportStart runs first and, when _FirstPageOnly is set, removes the page break at
' Header5_5 and hides Header6 and Header6_5. PageStart fills the children's schedule subreport,
' and the fee projection subreport when it is wanted, from stored procedures keyed by the
' @criNOAID parameter. DataInitialize adds the computed CityStateZip field, which FetchData then
' fills for each record along with the formatted ZIP and phone values.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_TALREVANSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label281 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label283 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line284 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label285 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label287 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label289 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line293 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label294 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label295 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label297 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box298 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label305 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label306 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label307 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label308 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label309 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgency As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text403 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text320 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label321 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label323 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label324 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label325 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label328 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text332 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label334 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line310 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line311 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line312 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line313 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line314 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label380 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label382 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label386 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label387 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Given a new children's schedule report and its data set in PageStart.
    ''' </summary>
    Private WithEvents SubReport1 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    ''' <summary>
    ''' Filled and shown only when _ShowFamilyFeeProjection is 1; otherwise hidden in PageStart.
    ''' </summary>
    Private WithEvents rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.SubReport


    Private Sub FamilyNOAReport_ZENROVEX_TALREVANSpanish_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Registers CityStateZip as an extra field before any record is fetched, so FetchData has
        ' a field to assign the joined city, state and ZIP into.
        Fields.Add("CityStateZip")
    End Sub
    ''' <summary>
    ''' Fields are not reset between records, so txtPScDay, txtPVacDay and the fee labels are set
    ''' back to visible for each record before the rules below decide which of them to hide.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_TALREVANSpanish_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' The ZIP is formatted before CityStateZip is built, so the combined text carries the
        ' formatted ZIP; for example CityState "Springfield, IL" and ZipCode "62704" give
        ' "Springfield, IL 62704".
        Fields("ZipCode").Value = Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Fields("CityStateZip").Value = Fields("CityState").Value & " " & Fields("ZipCode").Value
        ' A line break is put in front of the notice text so it starts on its own line in the
        ' report.
        Fields("NOAText").Value = vbCrLf & Fields("NOAText").Value
        ' Convert.ToString turns Nothing or DBNull into an empty string, so a missing HoursText
        ' hides Header4_25 as well as an empty one.
        If Convert.ToString(Fields("HoursText").Value) = "" Then
            Me.Header4_25.Visible = False
        End If
        ' Unlike the fee controls, the description's visibility is set on both branches, so it is
        ' correct for every record.
        If (Fields("OtherDistribution").Value = False) Then
            txtOtherDistributionDesc.Visible = False
        Else
            txtOtherDistributionDesc.Visible = True
        End If

        ' The notice date shows when the record is marked as mailed, sent certified or given; VB's
        ' Or evaluates all three fields before deciding.
        If Fields("Mailed").Value = True Or Fields("CertifiedMail").Value Or Fields("Given").Value = True Then
            txtNOADate.Visible = True
        Else
            txtNOADate.Visible = False
        End If

        txtPScDay.Visible = True
        txtPVacDay.Visible = True
        lblFamilyFee.Visible = True
        lblPTDaily.Visible = True
        lblFTDaily.Visible = True

        ' With _FamilyFeeSchedule equal to 1, txtPScDay and txtPVacDay are hidden for every
        ' record, whatever FamilyFeeType holds below.
        If Parameters("_FamilyFeeSchedule").Value = 1 Then
            txtPScDay.Visible = False
            txtPVacDay.Visible = False
        End If

        ' A FamilyFeeType of 1 hides txtPScDay and 2 hides txtPVacDay, while any other value
        ' leaves both as set above; a missing or DBNull type instead hides the three fee labels.
        ' And evaluates both checks rather than stopping at the first.
        If (Fields("FamilyFeeType").Value IsNot Nothing And Fields("FamilyFeeType").Value IsNot DBNull.Value) Then
            If (Fields("FamilyFeeType").Value = 1) Then
                txtPScDay.Visible = False
            End If
            If (Fields("FamilyFeeType").Value = 2) Then
                txtPVacDay.Visible = False
            End If
        Else
            lblFamilyFee.Visible = False
            lblPTDaily.Visible = False
            lblFTDaily.Visible = False
        End If

    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_TALREVANSpanish_PageStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.PageStart
        ' The list is built once and its array is passed to both stored procedure calls, so both
        ' subreports are filtered by the same NOA ID.
        Dim params As List(Of SqlParameter) = New List(Of SqlParameter)()
        params.Add(New SqlParameter("@criNOAID", Parameters("@criNOAID").Value))

        ' A fresh child report instance is created on each page start, and its data comes from the
        ' srptFamilyNOA_ChildSchedule procedure.
        Me.SubReport1.Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_ChildrenSchedule
        Me.SubReport1.Report.DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", params.ToArray)
        ' DataMember selects the table named "TableName" from the returned data set as the
        ' subreport's rows.
        Me.SubReport1.Report.DataMember = "TableName"

        ' The fee projection is only queried when the parameter asks for it; otherwise the
        ' subreport control is simply hidden.
        If (Parameters("_ShowFamilyFeeProjection").Value = 1) Then
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report = New FamilyNOAReport_FeeProjection
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report.DataSource = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_FamilyFeeProjection", params.ToArray)
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report.DataMember = "TableName"
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = True
        Else
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = False
        End If
    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_TALREVANSpanish_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' The parameter value is used directly as a Boolean, so it must be convertible to True or
        ' False.
        If Parameters("_FirstPageOnly").Value Then
            ' Clearing the forced page break and hiding the later headers keeps the output to the
            ' first page's content.
            Me.Header5_5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            Me.Header6.Visible = False
            Me.Header6_5.Visible = False
        End If
    End Sub

End Class
