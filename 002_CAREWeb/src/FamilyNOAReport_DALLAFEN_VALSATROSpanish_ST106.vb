' Builds a Spanish-language family notice report on the ActiveReports section-report engine, with
' its labels, lines, checkboxes and text boxes declared as fields. DataInitialize registers seven
' calculated field names before any record is read. FetchData then fills those fields from each
' record's raw columns, so the layout can bind to the calculated names. For each record, FetchData
' reformats the zip codes and agency phone, joins case number with PID, start date with stop date,
' and city with state, and shows or hides the other-change description.
Partial Public Class FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls are declared WithEvents so handlers can be attached to them by name; the
    ''' code here touches only txtTypeOfChangeOtherDescription directly.
    ''' </summary>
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
    ''' Its Visible flag is the only control state set per record, driven by ChangeOther in
    ''' FetchData.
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
    ''' Runs before records are fetched, so each name added here exists as an unbound field when
    ''' FetchData assigns it.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST106_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ProviderZipCode")
        Me.Fields.Add("AgencyZipCode")
        Me.Fields.Add("CaseNumberPID")
        Me.Fields.Add("StartStopDates")
        Me.Fields.Add("ProviderCityState")
        Me.Fields.Add("AgencyCityState")
        Me.Fields.Add("FormattedAgencyPhone")
    End Sub

    ''' <summary>
    ''' Runs once per record. The raw columns it reads (PID, CaseNumber, StartDate, StopDate, city,
    ''' state, AgencyPhone, ChangeOther) are not added in DataInitialize, so they must already be in
    ''' Fields from the bound data.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST106_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) _
     Handles Me.FetchData
        ' Zip codes are overwritten in place with the FormatField result instead of going into a
        ' separate field.
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")
        Me.Fields("AgencyZipCode").Value = Utilities.FormatField(Me.Fields("AgencyZipCode").Value, "ZipCode")

        ' A DBNull PID leaves the bare case number; otherwise case number 123 with PID 4 gives
        ' 123-4.
        If (Me.Fields("PID").Value IsNot DBNull.Value) Then
            Me.Fields("CaseNumberPID").Value = Me.Fields("CaseNumber").Value + "-" + Me.Fields("PID").Value
        Else
            Me.Fields("CaseNumberPID").Value = Me.Fields("CaseNumber").Value
        End If

        ' Operands are joined with And, not AndAlso, so every test runs. Two present, non-empty
        ' dates A and B give A-B. A start with a DBNull stop gives the start alone. Anything else
        ' gives an empty string, including a DBNull start or a stop that is an empty string rather
        ' than DBNull.
        If (Me.Fields("StartDate").Value IsNot DBNull.Value) And (Me.Fields("StopDate").Value IsNot DBNull.Value) And (Not "".Equals(Me.Fields("StartDate").Value)) And (Not "".Equals(Me.Fields("StopDate").Value)) Then
            Me.Fields("StartStopDates").Value = Me.Fields("StartDate").Value + "-" + Me.Fields("StopDate").Value
        ElseIf (Me.Fields("StartDate").Value IsNot DBNull.Value) And (Me.Fields("StopDate").Value Is DBNull.Value) Then
            Me.Fields("StartStopDates").Value = Me.Fields("StartDate").Value
        Else
            Me.Fields("StartStopDates").Value = ""
        End If

        ' The comma is added only when Nz of the state is not an empty string: Springfield with IL
        ' gives Springfield, IL, while an empty state leaves Springfield.
        Me.Fields("ProviderCityState").Value = Utilities.Nz(Me.Fields("ProviderCity").Value, "") & If(Utilities.Nz(Me.Fields("ProviderState").Value, "") = "", "", ", " & Me.Fields("ProviderState").Value)
        Me.Fields("AgencyCityState").Value = Utilities.Nz(Me.Fields("AgencyCity").Value, "") & If(Utilities.Nz(Me.Fields("AgencyState").Value, "") = "", "", ", " & Me.Fields("AgencyState").Value)
        Me.Fields("FormattedAgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

        'Display Description
        If (Me.Fields("ChangeOther").Value <> 1) Then
            ' Any ChangeOther other than 1 hides the description. The Else branch is needed
            ' because the same control serves every record; without it, one hidden record would
            ' keep the description hidden for all later records.
            txtTypeOfChangeOtherDescription.Visible = False
        Else
            txtTypeOfChangeOtherDescription.Visible = True
        End If

    End Sub

End Class
