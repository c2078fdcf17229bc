' Builds the data fields behind a Spanish-language section report, and holds the report's label,
' text box, line and check box controls. The DataInitialize handler registers extra unbound fields
' first, so FetchData can write to them. FetchData then runs for each record. It reformats the zip
' codes in place, combines raw fields such as CaseNumber, PID, StartDate, StopDate, city and state
' into the registered fields, and formats the agency phone. It also decides whether the
' other-change description box is shown.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Aggregates
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label489 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label491 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text494 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line496 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNOAText2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents NoaPageFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label436 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label425 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label407 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label409 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label410 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line411 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line412 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label415 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label417 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label419 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label421 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label427 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label431 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNOAText3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text438 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The only control this code changes at run time: FetchData sets its Visible property for each
    ''' record.
    ''' </summary>
    Private WithEvents txtTypeOfChangeOtherDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line440 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line474 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label523 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line524 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label526 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label527 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line529 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label549 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' Adds only the computed fields. The raw fields read in FetchData (PID, CaseNumber, StartDate,
    ''' ProviderCity and so on) are not added here and must already come from the data source, or
    ''' FetchData's lookups of them fail.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST106_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ProviderZipCode")
        Me.Fields.Add("AgencyZipCode")
        Me.Fields.Add("CaseNumberPID")
        Me.Fields.Add("StartStopDates")
        Me.Fields.Add("ProviderCityState")
        Me.Fields.Add("AgencyCityState")
        Me.Fields.Add("FormattedAgencyPhone")
    End Sub

    ''' <summary>
    ''' Writes each computed field on every record, so no value carries over from the previous row.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST106_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Overwrites the raw zip fields with their formatted form, unlike the phone, which goes
        ' into a separate field.
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")
        Me.Fields("AgencyZipCode").Value = Utilities.FormatField(Me.Fields("AgencyZipCode").Value, "ZipCode")

        ' A null PID leaves just the case number. Otherwise string values "123" and "4" give
        ' "123-4".
        If Not Me.Fields("PID").Value Is System.DBNull.Value Then
            Me.Fields("CaseNumberPID").Value = Me.Fields("CaseNumber").Value + "-" + Me.Fields("PID").Value
        Else
            Me.Fields("CaseNumberPID").Value = Me.Fields("CaseNumber").Value
        End If

        ' The operator And evaluates every operand, but "".Equals on a DBNull value simply returns
        ' False, so no check throws. For example, StartDate "A" with StopDate "B" gives "A-B".
        If Not Me.Fields("StartDate").Value Is System.DBNull.Value And Not Me.Fields("StopDate").Value Is System.DBNull.Value And Not "".Equals(Me.Fields("StartDate").Value) And Not "".Equals(Me.Fields("StopDate").Value) Then
            Me.Fields("StartStopDates").Value = Me.Fields("StartDate").Value + "-" + Me.Fields("StopDate").Value
        ElseIf Not Me.Fields("StartDate").Value Is System.DBNull.Value And (Me.Fields("StopDate").Value Is System.DBNull.Value Or "".Equals(Me.Fields("StopDate").Value)) Then
            Me.Fields("StartStopDates").Value = Me.Fields("StartDate").Value
        Else
            Me.Fields("StartStopDates").Value = ""
        End If

        ' Convert.ToString turns a DBNull state into "", so the comma is added only when a state
        ' is present. City "X" with state "Y" gives "X, Y". A missing city with state "Y" gives ",
        ' Y".
        Me.Fields("ProviderCityState").Value = Utilities.Nz(Me.Fields("ProviderCity").Value, "") & If(Convert.ToString(Me.Fields("ProviderState").Value) = "", "", ", " & Me.Fields("ProviderState").Value)
        Me.Fields("AgencyCityState").Value = Utilities.Nz(Me.Fields("AgencyCity").Value, "") & If(Convert.ToString(Me.Fields("AgencyState").Value) = "", "", ", " & Me.Fields("AgencyState").Value)

        ' Stores the formatted phone in its own field and leaves AgencyPhone unchanged.
        Me.Fields("FormattedAgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

        'If ChangeOther is 1, show the TypeOfChangeOtherDescription textbox, otherwise hide it
        If Me.Fields("ChangeOther").Value <> 1 Then
            Me.txtTypeOfChangeOtherDescription.Visible = False
        Else
            ' Visible is set back to True explicitly because the control keeps its state across
            ' records, so a box hidden on one row would otherwise stay hidden on later rows.
            Me.txtTypeOfChangeOtherDescription.Visible = True
        End If
    End Sub

End Class
