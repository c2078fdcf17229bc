' Extends a GrapeCity ActiveReports section report with the controls its sections show and with
' handlers for report and section events. During DataInitialize, before any record is read, the
' report registers five named fields so that later code can fill them by name. Each time the
' Detail section formats, it wraps the report parameter @criNOAID in a SqlClient parameter. Just
' before the AppealDetailFooter section prints, it gives the agency phone extension box the same
' height as the agency phone box. The footer's height handling depends on txtAgencyPhone and
' txtAgencyPhoneExt, while the field names must line up with the DataField values of the bound
' controls.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class FamilyNOAReport_ZALDEMEX_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control is declared WithEvents, which is what lets a Handles clause in this class
    ''' attach a method to that control's events.
    ''' </summary>
    Private WithEvents TextBox37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox42 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox43 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txtAgencyPhone sets the height that the footer's BeforePrint handler copies onto
    ''' txtAgencyPhoneExt, so resizing this box in the layout also resizes the extension box at
    ''' print time.
    ''' </summary>
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyPhoneExt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label334 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents HearingAgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAppealsContact As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox45 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox46 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' ActiveReports raises Format for the Detail section once per detail record, so this handler
    ''' and its parameter lookup repeat for every record rather than once per report.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim sqlParameters = New List(Of System.Data.SqlClient.SqlParameter)

        ' The report parameter is looked up by the name "@criNOAID" with its at sign, and that
        ' same string becomes the SqlParameter name, so renaming the report parameter means
        ' changing both uses here.
        sqlParameters.Add(New System.Data.SqlClient.SqlParameter("@criNOAID", Me.Parameters("@criNOAID").Value))

    End Sub

    ''' <summary>
    ''' In ActiveReports, BeforePrint follows Format for a section, so the height read from
    ''' txtAgencyPhone here is the one it has after formatting. Copying that height keeps the two
    ''' boxes the same height, for example 0.25 and 0.25 rather than 0.25 beside a grown 0.5.
    ''' </summary>
    Private Sub AppealDetailFooter_BeforePrint(sender As Object, e As EventArgs) Handles AppealDetailFooter.BeforePrint
        txtAgencyPhoneExt.Height = txtAgencyPhone.Height
    End Sub

    Private Sub AppealDetailFooter_Format(sender As Object, e As EventArgs) Handles AppealDetailFooter.Format
    End Sub

    ''' <summary>
    ''' DataInitialize fires once, before the report fetches data, which is the point where
    ''' Fields.Add can register fields that no data source column supplies. Adding them later would
    ''' leave their controls without a matching field.
    ''' </summary>
    Private Sub FamilyNOAReport_ZALDEMEX_Default_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Field names must match the DataField of the bound controls exactly, including case and
        ' the _ZALDEMEX suffix. A control whose name has no matching field prints without that value.
        Me.Fields.Add("HearingAgencyCityStateZip")
        Me.Fields.Add("FormattedAppealsContact")

        ' The _ZALDEMEX fields are separate entries from the plain-named ones above. A value set on
        ' one is not copied to the other.
        Me.Fields.Add("HearingAgencyCityStateZip_ZALDEMEX")
        Me.Fields.Add("FormattedAppealsContact_ZALDEMEX")
        ' Signature is added under one name only, with no _ZALDEMEX twin, so a single entry
        ' supplies any control bound to it.
        Me.Fields.Add("Signature")
    End Sub
End Class
