' Builds a report that turns raw address, zip and phone fields into printable text and can
' suppress its group footer. The DataInitialize handler registers four calculated fields. The
' FetchData handler then fills them for each record from the raw city, state and zip fields
' through Utilities, and also rewrites the provider zip codes and agency phone in place. The
' ReportStart handler reads the _FirstPageOnly parameter once and hides GroupFooter1 when it is
' set. The calculated fields must be registered before FetchData assigns to them by name, which
' the event order provides.
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' These layout controls are declared WithEvents so that handlers in this class can attach to
    ''' their events through Handles clauses.
    ''' </summary>
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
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
    Private WithEvents Text48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CheckBox33 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox32 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox34 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox35 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox36 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox37 As GrapeCity.ActiveReports.SectionReportModel.CheckBox


    ''' <summary>
    ''' DataInitialize runs before any record is fetched. It creates these unbound fields so
    ''' FetchData has somewhere to store the combined city, state and zip text that bound controls
    ''' display.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("CityStateZipCode")
        Me.Fields.Add("LocalLegalAidCityStateZipCode")
        Me.Fields.Add("HearingCityStateZipCode")
        Me.Fields.Add("AgencyCityStateZipFormatted")
    End Sub

    ''' <summary>
    ''' Runs once per fetched record. The raw source fields are only read here, and the results go
    ''' into the calculated fields, except for the three fields below.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIA_ELRATIASpanish_ST115_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        '(CityState & " ") & ZipCode
        Me.Fields("CityStateZipCode").Value = (Utilities.DefaultIfEmpty(Me.Fields("CityState").Value, "") & " ") & Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")

        'Fix LocalLegalAidCity, LocalLegalAidState, and LocalLegalAidZipCode
        Me.Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("LocalLegalAidCity").Value, Me.Fields("LocalLegalAidState").Value, Me.Fields("LocalLegalAidZipCode").Value, False)

        'Fix HearingCity, HearingState, and HearingZipCode
        Me.Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("HearingCity").Value, Me.Fields("HearingState").Value, Me.Fields("HearingZipCode").Value, False)

        ' Provider zip codes are overwritten in place, so any control bound to these names shows
        ' the formatted value rather than the raw one.
        Me.Fields("ProviderZipCode1").Value = Utilities.FormatField(Me.Fields("ProviderZipCode1").Value, "ZipCode")
        Me.Fields("ProviderZipCode2").Value = Utilities.FormatField(Me.Fields("ProviderZipCode2").Value, "ZipCode")

        ' The agency phone is also formatted in place, using the "PhoneNumber" format name instead
        ' of "ZipCode".
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

        'Fix AgencyCity, AgencyState, and AgencyZipCode
        Me.Fields("AgencyCityStateZipFormatted").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
    End Sub

    ''' <summary>
    ''' Runs once before any section is printed, so a visibility change made here holds for every
    ''' group in the run.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter's Value is used directly as the If condition, so it must convert to
        ' Boolean. When it is true, only GroupFooter1 is hidden and the other sections still
        ' print.
        If Me.Parameters("_FirstPageOnly").Value Then
            GroupFooter1.Visible = False
        End If
    End Sub
End Class
