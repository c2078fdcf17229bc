' Builds the per-record display values for a family notice-of-action section report and keeps its
' detail rows at an even height. DataInitialize registers seven calculated fields and records the
' starting heights of six detail-row text boxes. FetchData then fills those calculated fields from
' the raw record fields and shows or hides the change-description box. Detail1_Format first
' restores the recorded heights, then stretches them in proportion to the length of the fee text.
' The snapshot in DataInitialize must exist before any detail section is formatted, because
' Detail1_Format reads it by index.
Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing

Partial Public Class FamilyNOAReport_DALLAFEN_VALSATRO_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label489 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label491 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text494 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line496 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNOAText2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtNewHeight As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label425 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label409 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label410 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line411 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line412 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label415 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label417 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label419 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label421 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label427 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text438 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTypeOfChangeOtherDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line440 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line474 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label523 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line524 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label526 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label527 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line529 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label533 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label534 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label407 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label436 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label431 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNOAText3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label549 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Six heights in a fixed order: child name, birth date, start/stop dates, day string,
    ''' hours/payment type, approved rates. Detail1_Format uses indexes 0 to 5 in that same order.
    ''' </summary>
    Private originalRowHeights As Single()

    ''' <summary>
    ''' The added names are calculated fields with no source column. FetchData sets their values for
    ''' each record. The heights are captured here, before the first detail row is formatted, so
    ''' they are the layout heights.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_VALSATRO_ST106_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("ProviderZipCode")
        Fields.Add("AgencyZipCode")
        Fields.Add("CaseNumberPID")
        Fields.Add("StartStopDates")
        Fields.Add("ProviderCityState")
        Fields.Add("AgencyCityState")
        Fields.Add("FormattedAgencyPhone")
        originalRowHeights = New Single() {Me.txtChildName.Height, Me.txtBirthDate.Height, Me.txtStartStopDates.Height, Me.txtDayString.Height, Me.txtHoursPaymentType.Height, Me.txtApprovedPaymentRates.Height}
    End Sub
    ''' <summary>
    ''' Runs once per record. The two zip code fields are overwritten in place with their formatted
    ''' text rather than copied into new fields.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_VALSATRO_ST106_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'Update values in fields for viewing in report
        Fields("ProviderZipCode").Value = Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
        Fields("AgencyZipCode").Value = Utilities.FormatField(Fields("AgencyZipCode").Value, "ZipCode")

        ' With string values, case "1234" and PID "5" give "1234-5". A null PID leaves the case
        ' number alone.
        If Fields("PID").Value IsNot DBNull.Value Then
            Fields("CaseNumberPID").Value = Fields("CaseNumber").Value + "-" + Fields("PID").Value
        Else
            Fields("CaseNumberPID").Value = Fields("CaseNumber").Value
        End If

        ' The range form needs both dates to be non-null and non-empty. If only StopDate is null,
        ' StartDate is shown alone. Every other case goes through Nz with an empty default on
        ' StartDate. So a start with an empty stop shows just the start text.
        If (Not Fields("StartDate").Value Is DBNull.Value And Not Fields("StopDate").Value Is DBNull.Value) And (Fields("StartDate").Value.ToString() <> "" And Fields("StopDate").Value.ToString() <> "") Then
            Fields("StartStopDates").Value = Fields("StartDate").Value + "-" + Fields("StopDate").Value
        ElseIf (Not Fields("StartDate").Value Is DBNull.Value And Fields("StopDate").Value Is DBNull.Value) Then
            Fields("StartStopDates").Value = Fields("StartDate").Value
        Else
            Fields("StartStopDates").Value = Utilities.Nz(Fields("StartDate").Value, "")
        End If

        ' The comma is added only when the state is non-empty. City "Austin" with state "TX" gives
        ' "Austin, TX"; with no state it gives "Austin".
        Fields("ProviderCityState").Value = Utilities.Nz(Fields("ProviderCity").Value, "") & If(Utilities.Nz(Fields("ProviderState").Value, "") = "", "", ", " & Fields("ProviderState").Value)
        Fields("AgencyCityState").Value = Utilities.Nz(Fields("AgencyCity").Value, "") & If(Utilities.Nz(Fields("AgencyState").Value, "") = "", "", ", " & Fields("AgencyState").Value)
        Fields("FormattedAgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

        'Hide Case 1 Description field if not Change Other
        If Fields("ChangeOther").Value <> 1 Then
            txtTypeOfChangeOtherDescription.Visible = False
        Else
            txtTypeOfChangeOtherDescription.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Control heights persist from one detail row to the next. Without the reset below, one long
    ''' fee row would leave every later row tall.
    ''' </summary>
    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format

        ' A null fee string is skipped before its length is read. Null or short fee text keeps
        ' the row's original heights.
        Me.txtChildName.Height = originalRowHeights(0)
        Me.txtBirthDate.Height = originalRowHeights(1)
        Me.txtStartStopDates.Height = originalRowHeights(2)
        Me.txtDayString.Height = originalRowHeights(3)
        Me.txtHoursPaymentType.Height = originalRowHeights(4)
        Me.txtApprovedPaymentRates.Height = originalRowHeights(5)
        If Not Fields("FeesString").Value Is DBNull.Value Then
            If Fields("FeesString").Value.length > 100 Then
                ' Only text longer than 100 characters scales the height, by length/100 times the
                ' fee box height. For example, a 0.2 box with 250 characters gives 0.2 × 2.5 =
                ' 0.5. The value is stored in txtNewHeight and read back as a Single.
                txtNewHeight.Value = Math.Round(txtFeesString.Height * (Fields("FeesString").Value.length / 100), 2)

                ' All six cells get the same height so the row's columns line up with the
                ' stretched fee text. The fee box itself is not resized here.
                Me.txtChildName.Height = CSng(txtNewHeight.Value)
                Me.txtBirthDate.Height = CSng(txtNewHeight.Value)
                Me.txtStartStopDates.Height = CSng(txtNewHeight.Value)
                Me.txtDayString.Height = CSng(txtNewHeight.Value)
                Me.txtHoursPaymentType.Height = CSng(txtNewHeight.Value)
                Me.txtApprovedPaymentRates.Height = CSng(txtNewHeight.Value)
            End If

        End If

    End Sub
End Class
