' Defines a Spanish-language section report whose page layout is made of lines, labels, text boxes
' and check boxes, and which builds some of its text from the bound data. DataInitialize registers
' three calculated fields before any data is read. FetchData then fills those fields for each
' record from the raw city, state and zip columns, and reformats the agency phone number in place.
' ReportStart reads the "_FirstPageOnly" parameter once, before processing begins, and can hide
' the group footer for the whole run.
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Export.Excel
Imports GrapeCity.ActiveReports.Export.Word
Imports log4net

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST114
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls placed on the report. WithEvents lets this class handle their events with Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents Line95 As Line
    Private WithEvents Line96 As Line
    Private WithEvents Line97 As Line
    Private WithEvents Line98 As Line
    Private WithEvents Label102 As Label
    Private WithEvents Label104 As Label
    Private WithEvents Label105 As Label
    Private WithEvents Line106 As Line
    Private WithEvents Line107 As Line
    Private WithEvents Label110 As Label
    Private WithEvents Line111 As Line
    Private WithEvents Line112 As Line
    Private WithEvents Line113 As Line
    Private WithEvents Line114 As Line
    Private WithEvents Line115 As Line
    Private WithEvents Line116 As Line
    Private WithEvents Line117 As Line
    Private WithEvents Line118 As Line
    Private WithEvents Line119 As Line
    Private WithEvents Label120 As Label
    Private WithEvents Label121 As Label
    Private WithEvents Label122 As Label
    Private WithEvents Label123 As Label
    Private WithEvents Label124 As Label
    Private WithEvents Label125 As Label
    Private WithEvents Label126 As Label
    Private WithEvents Label127 As Label
    Private WithEvents Label128 As Label
    Private WithEvents Label131 As Label
    Private WithEvents Label132 As Label
    Private WithEvents Line133 As Line
    Private WithEvents Line134 As Line
    Private WithEvents Line135 As Line
    Private WithEvents Line136 As Line
    Private WithEvents Label137 As Label
    Private WithEvents Label138 As Label
    Private WithEvents Label139 As Label
    Private WithEvents Label140 As Label
    Private WithEvents Label141 As Label
    Private WithEvents Line142 As Line
    Private WithEvents txtHearingAddress1 As TextBox
    Private WithEvents txtHearingAddress2 As TextBox
    Private WithEvents txtHearingCityStateZipCode As TextBox
    Private WithEvents txtLocalLegalAidAddress1 As TextBox
    Private WithEvents txtLocalLegalAidAddress As TextBox
    Private WithEvents txtLocalLegalAidCityStateZipCode As TextBox
    Private WithEvents Label314 As Label
    Private WithEvents Label28 As Label
    Private WithEvents Label39 As Label
    Private WithEvents Label40 As Label
    Private WithEvents CheckBox1 As CheckBox
    Private WithEvents CheckBox2 As CheckBox
    Private WithEvents CheckBox3 As CheckBox
    Private WithEvents CheckBox4 As CheckBox
    Private WithEvents CheckBox5 As CheckBox
    Private WithEvents CheckBox6 As CheckBox
    Private WithEvents CheckBox7 As CheckBox
    Private WithEvents CheckBox8 As CheckBox
    Private WithEvents CheckBox9 As CheckBox
    Private WithEvents CheckBox10 As CheckBox



    ''' <summary>
    ''' Calculated fields must be added here, before data is fetched, so that FetchData can assign
    ''' them on every record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST114_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("CityStateZipCode")
        Fields.Add("HearingCityStateZipCode")
        Fields.Add("LocalLegalAidCityStateZipCode")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST114_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' An empty CityState becomes "", so the value then starts with a single space followed by
        ' the formatted zip.
        Fields("CityStateZipCode").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")

        ' Hearing and legal aid addresses are combined by the same helper with the same False
        ' flag, so both come out in one consistent format.
        Fields("HearingCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("HearingCity").Value, Fields("HearingState").Value, Fields("HearingZipCode").Value, False)
        Fields("LocalLegalAidCityStateZipCode").Value = Utilities.FixCityStateZip(Fields("LocalLegalAidCity").Value, Fields("LocalLegalAidState").Value, Fields("LocalLegalAidZipCode").Value, False)

        ' The formatted phone overwrites the bound AgencyPhone field, so any control showing that
        ' field prints the formatted value.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
    End Sub


    Private Sub FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST114_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Suppress drawing of boxes and lines if "_FirstPageOnly" parameter is True
        If Parameters("_FirstPageOnly").Value Then
            ' The parameter value is used directly as the If condition, so it must convert to
            ' Boolean. Hiding GroupFooter1 here applies to every group in the run, not just the
            ' first page.
            CType(Me.GroupFooter1, GroupFooter).Visible = False
        End If
    End Sub

End Class
