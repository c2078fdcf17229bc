' Builds each record of a GrapeCity ActiveReports section report by deriving display fields from
' raw data columns and sizing the detail row to fit long fee text. DataInitialize registers
' calculated fields, and FetchData then fills them for every record from columns such as
' CaseNumber, PID, StartDate, StopDate, city, state, zip and phone values. FetchData also shows
' the other-change description box only when ChangeOther equals 1. Detail1_Format runs afterward
' for each detail row, stretching six row text boxes when FeesString passes 100 characters and
' restoring their first-seen heights otherwise.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Of these controls, txtTypeOfChangeOtherDescription has its visibility switched in FetchData,
    ''' and txtNewHeight holds the computed row height in Detail1_Format.
    ''' </summary>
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
    ''' The calculated fields must be added here, before any record is fetched, so that FetchData
    ''' can assign their values.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST106_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        Fields.Add("ProviderZipCode")
        Fields.Add("AgencyZipCode")
        Fields.Add("CaseNumberPID")
        Fields.Add("StartStopDates")
        Fields.Add("ProviderCityState")
        Fields.Add("AgencyCityState")
        Fields.Add("FormattedAgencyPhone")

    End Sub

    ''' <summary>
    ''' Runs once per record, so every value set here, including the visibility of the description
    ''' box, is recomputed rather than carried over from the previous record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVAN_ST106_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        Fields("ProviderZipCode").Value = Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
        Fields("AgencyZipCode").Value = Utilities.FormatField(Fields("AgencyZipCode").Value, "ZipCode")

        ' Appends PID only when present, e.g. CaseNumber "1234" and PID "02" give "1234-02"; a
        ' DBNull PID leaves the bare case number.
        If Fields("PID").Value IsNot System.DBNull.Value Then
            Fields("CaseNumberPID").Value = Fields("CaseNumber").Value + "-" + Fields("PID").Value
        Else
            Fields("CaseNumberPID").Value = Fields("CaseNumber").Value
        End If

        ' With both dates present the result is "start-stop"; with a start and a null stop, only
        ' the start date is used. Any other combination leaves StartStopDates empty.
        If Fields("StartDate").Value IsNot System.DBNull.Value And
           Fields("StopDate").Value IsNot System.DBNull.Value And
           Fields("StartDate").Value IsNot "" And
           Fields("StopDate").Value IsNot "" Then

            Fields("StartStopDates").Value = Fields("StartDate").Value + "-" + Fields("StopDate").Value
        ElseIf Fields("StartDate").Value IsNot System.DBNull.Value And
               Fields("StopDate").Value Is System.DBNull.Value Then

            Fields("StartStopDates").Value = Fields("StartDate").Value
        Else
            Fields("StartStopDates").Value = ""
        End If

        ' A missing or empty state drops the comma, e.g. "Austin" plus "TX" gives "Austin, TX"
        ' while "Austin" alone stays "Austin"; a missing city with state "TX" gives ", TX".
        Fields("ProviderCityState").Value = Utilities.Nz(Fields("ProviderCity").Value, "") & If(Utilities.Nz(Fields("ProviderState").Value, "") = "", "", ", " & Fields("ProviderState").Value)
        Fields("AgencyCityState").Value = Utilities.Nz(Fields("AgencyCity").Value, "") & If(Utilities.Nz(Fields("AgencyState").Value, "") = "", "", ", " & Fields("AgencyState").Value)

        Fields("FormattedAgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")

        ' Only a value of exactly 1 shows the box; any other value hides it.
        If Fields("ChangeOther").Value <> 1 Then
            txtTypeOfChangeOtherDescription.Visible = False
        Else
            txtTypeOfChangeOtherDescription.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Holds the six row boxes' heights as first seen, in the same order as rowBoxes, so a row
    ''' stretched for one record can be shrunk back for later ones.
    ''' </summary>
    Private rowHeights As Single()

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail1.Format
        Dim rowBoxes As GrapeCity.ActiveReports.SectionReportModel.ARControl() = {Me.txtChildName, Me.txtBirthDate, Me.txtStartStopDates, Me.txtDayString, Me.txtHoursPaymentType, Me.txtApprovedPaymentRates}
        ' The heights are captured only on the first format and before any resizing below, so they
        ' record the layout heights rather than stretched ones.
        If rowHeights Is Nothing Then rowHeights = Array.ConvertAll(rowBoxes, Function(c As GrapeCity.ActiveReports.SectionReportModel.ARControl) c.Height)
        If Fields("FeesString").Value IsNot DBNull.Value AndAlso Fields("FeesString").Value.length > 100 Then
            ' Scales txtFeesString's height by length over 100 and rounds to two places, e.g.
            ' height 0.2 with 250 characters gives 0.2 * 2.5 = 0.5; txtFeesString itself is not
            ' resized here.
            Me.txtNewHeight.Value = Math.Round(txtFeesString.Height * (Fields("FeesString").Value.length / 100), 2)
            Me.txtChildName.Height = Me.txtNewHeight.Value
            Me.txtBirthDate.Height = Me.txtNewHeight.Value
            Me.txtStartStopDates.Height = Me.txtNewHeight.Value
            Me.txtDayString.Height = Me.txtNewHeight.Value
            Me.txtHoursPaymentType.Height = Me.txtNewHeight.Value
            Me.txtApprovedPaymentRates.Height = Me.txtNewHeight.Value
        Else
            ' Restores the captured heights because control heights persist between records, so a
            ' short or DBNull FeesString would otherwise inherit the previous record's stretched
            ' height.
            For i As Integer = 0 To rowBoxes.Length - 1
                rowBoxes(i).Height = rowHeights(i)
            Next
        End If
    End Sub
End Class
