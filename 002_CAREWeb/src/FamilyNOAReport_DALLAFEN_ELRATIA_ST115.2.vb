' Extends an ActiveReports section report with calculated address fields and display formatting.
' DataInitialize registers four calculated fields, and FetchData then fills them and reformats
' several bound values for each record, so the fields must be registered before FetchData writes
' to them. ReportStart runs before any data is read; it checks the _FirstPageOnly parameter and
' can hide the group footer for the whole run. The WithEvents declarations hold the layout's line,
' text box, label and check box controls for this part of the class.
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declared WithEvents so handlers in the class can attach to these controls with Handles; the
    ''' numbered names are declared out of numeric order, so the order carries no meaning.
    ''' </summary>
    Private WithEvents Line142 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtHearingAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHearingCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLocalLegalAidCityStateZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label314 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox23 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox33 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox32 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox34 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox24 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox25 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox26 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox27 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox35 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox36 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox37 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' Fields.Add registers each name as a calculated field. FetchData assigns all four, so
    ''' removing a name here leaves its assignment with no field to write to.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST115_DataInitialize(sender As System.Object, e As System.EventArgs) Handles Me.DataInitialize
        'ADDED FOR #1082
        Fields.Add("CityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("AgencyCityStateZipFormatted")
        'END ADDED FOR #1082
    End Sub

    ''' <summary>
    ''' Fires once per record before that record is rendered, so the values set here are the ones
    ''' the report shows for it.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST115_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        'ADDED FOR #1082
        Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        ' Combines separate city, state and zip fields into one value. The hearing and agency
        ' versions below use the same FixCityStateZip call with False as the last argument.
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        ' Overwrites the source field in place, so for this record anything that reads
        ' ProviderZipCode1 afterwards gets the formatted text instead of the raw value.
        ' ProviderZipCode2 and AgencyPhone follow the same pattern.
        Fields("ProviderZipCode1").Value = Utilities.FormatField(Fields("ProviderZipCode1").Value, "ZipCode")
        Fields("ProviderZipCode2").Value = Utilities.FormatField(Fields("ProviderZipCode2").Value, "ZipCode")
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        ' The result goes to AgencyCityStateZipFormatted, not back into AgencyCity, so the three
        ' source fields keep their raw values.
        Fields("AgencyCityStateZipFormatted").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, False)
        'END ADDED FOR #1082
    End Sub


    ''' <summary>
    ''' Runs once before data processing begins, so the footer setting applies to all of that
    ''' section's occurrences, not to each record separately.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ST115_ReportStart(sender As System.Object, e As System.EventArgs) Handles Me.ReportStart
        ' The parameter value is an Object, so the If converts it to Boolean implicitly. This code
        ' only ever hides the footer; when the parameter is false, the footer keeps the visibility
        ' it was given in the layout.
        If Parameters("_FirstPageOnly").Value Then
            GroupFooter1.Visible = False
        End If
    End Sub

End Class
