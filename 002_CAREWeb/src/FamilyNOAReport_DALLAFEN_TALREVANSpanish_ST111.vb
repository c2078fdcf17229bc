' Defines a section report (Spanish-language variant, per its name) whose layout is made of
' labels, lines, text boxes, check boxes, a subreport and a group header and footer. It also
' derives display fields from the bound data for each record. DataInitialize runs first and
' registers three calculated fields. FetchData then fills those fields and reformats some existing
' ones for every record the data source returns. Because FetchData writes to the calculated
' fields, it depends on DataInitialize having added them; controls bound to those field names show
' the combined values.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls are declared WithEvents so that event handlers in this class can attach to them
    ''' through Handles clauses.
    ''' </summary>
    Private WithEvents Line136 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line142 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' These address text boxes correspond to fields that FetchData fills, the
    ''' HearingCityStateZipCode and LocalLegalAidCityStateZipCode fields among them.
    ''' </summary>
    Private WithEvents txtHearingAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label314 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label315 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label316 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Group header and footer sections wrap the detail rows of each group.
    ''' </summary>
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Check boxes one through twenty are declared but are not referenced by the event code shown
    ''' here.
    ''' </summary>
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
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Subreport control that embeds a second report inside this one.
    ''' </summary>
    Private WithEvents SubReport1 As GrapeCity.ActiveReports.SectionReportModel.SubReport

    ''' <summary>
    ''' Adds calculated fields that do not come from the data source, so FetchData can assign to
    ''' them by name. Adding a name the source already supplies would create a duplicate entry.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("CityStateZip")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")

    End Sub

    ''' <summary>
    ''' Runs once for each record fetched, after the bound field values are loaded and before the
    ''' record is rendered. Every assignment here is recomputed from that record's values.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Joins the raw CityState value, one space and the zip formatted under the "ZipCode" key.
        ' For example, CityState "Austin, TX" yields "Austin, TX " followed by the formatted zip.
        ' The space is inserted even when the zip is empty, and a Nothing operand becomes an empty
        ' string under the & operator.
        Fields("CityStateZip").Value = Fields("CityState").Value & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")

        ' Overwrites AgencyPhone in place with its "PhoneNumber"-formatted form, so controls bound
        ' to this field show the formatted value and the raw one is no longer held in the field
        ' for this record.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

        ' Builds the hearing location line from separate city, state and zip fields through the
        ' shared helper, using the same False flag as the other two address lines.
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)

        ' Same combination as the hearing line, applied to the local legal aid city, state and
        ' zip.
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        ' AgencyCityStateZip is not added in DataInitialize, so this assignment relies on the
        ' bound data already supplying a field with that name.
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
    End Sub

End Class
