' Drives an ActiveReports section report for an attendance sheet through its events.
' DataInitialize registers calculated fields, and FetchData fills those fields and reformats raw
' ones for each record. ReportStart sets header visibility from a parameter, and the Format
' handlers change appearance as each section is laid out. The handlers share the report's Fields
' and Parameters collections and read the values of the control fields.
Option Explicit On
Option Infer Off

Imports System.Linq
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class AttendanceSheetReport_GARNEVIA
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Report controls declared WithEvents, so event handlers can attach to them with Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents Label583 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label585 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label586 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label587 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label588 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label591 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label594 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label595 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label596 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text598 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text599 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text689 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text592 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label719 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text495 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkVariable As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents lblFullTimeFeeRateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text600 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label542 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label718 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label531 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Runs before any record is fetched. It adds the calculated fields that FetchData writes for
    ''' each record, since these names are not assumed to come from the data source.
    ''' </summary>
    Private Sub AttendanceSheetReport_GARNEVIA_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("ReceivedBy")
        Me.Fields.Add("provCityStateZipCode")
    End Sub

    ''' <summary>
    ''' Runs once per record, before bound controls render. Each derived value is written into a
    ''' field so that controls bound to it show the composed or formatted text.
    ''' </summary>
    Private Sub AttendanceSheetReport_GARNEVIA_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Me.Fields("provCityStateZipCode").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)

        ' Overwrites the raw phone fields in place, so controls bound to them receive the
        ' "PhoneNumber" formatting from Utilities.FormatField and not the stored value.
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("SpecialistPhone").Value = Utilities.FormatField(Me.Fields("SpecialistPhone").Value, "PhoneNumber")
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")

        ' Each display name is built from its own first and last name fields with the same option
        ' value, 2, so family, child and specialist names share one style.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 2)

        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)

        ' Stays empty unless the _DueDate parameter holds a value. In that case the value is
        ' turned into a string, parsed with Convert.ToDateTime, and reduced to the current
        ' culture's short date format.
        Dim dDueDate As String = ""
        If Not Me.Parameters("_DueDate").Value Is Nothing And Not Me.Parameters("_DueDate").Value Is "" Then
            dDueDate = Convert.ToDateTime(Me.Parameters("_DueDate").Value.ToString()).ToShortDateString()
        End If
        ' Without a due date, the label ends right after "Must Be Received by: " with nothing
        ' following it.
        Me.Fields("ReceivedBy").Value = "Must Be Received by: " + dDueDate

    End Sub

    Private Sub AttendanceSheetReport_GARNEVIA_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value is assigned directly to Visible, so the provider header appears only
        ' when _PrintSlipSheet converts to True.
        ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value

        Me.Document.Printer.PrinterName = ""


    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        '*****************************************
        'Shade Empty Service Rows
        '*****************************************
        If txtHasService.Value = 0 Then
            Detail.BackColor = System.Drawing.Color.LightGray
        Else
            Detail.BackColor = System.Drawing.Color.White
        End If


    End Sub

    ''' <summary>
    ''' Shows or hides the family fee labels and text boxes each time the header is formatted. Every
    ''' branch sets all seven controls, so no visibility carries over from the previous group.
    ''' </summary>
    Private Sub AttendanceSheetIDHeader_Format(sender As Object, e As EventArgs) Handles AttendanceSheetIDHeader.Format

        ' Both fees are present. All fee controls show only if both are greater than zero. For
        ' example, full-time 50 with part-time 0 hides all seven controls.
        If Utilities.DefaultIfEmpty(txtFullTimeFee.Value, "").ToString <> "" And Utilities.DefaultIfEmpty(txtPartTimeFee.Value, "").ToString <> "" Then
            If txtFullTimeFee.Value > 0 And txtPartTimeFee.Value > 0 Then
                lblFamilyFee.Visible = True
                txtFullTimeFee.Visible = True
                lblFullTimeFeeRateType.Visible = True
                lblFT.Visible = True
                txtPartTimeFee.Visible = True
                lblPartTimeFeeRateType.Visible = True
                lblPT.Visible = True
            Else
                lblFamilyFee.Visible = False
                txtFullTimeFee.Visible = False
                lblFullTimeFeeRateType.Visible = False
                lblFT.Visible = False
                txtPartTimeFee.Visible = False
                lblPartTimeFeeRateType.Visible = False
                lblPT.Visible = False
            End If
        ElseIf Utilities.DefaultIfEmpty(txtFullTimeFee.Value, "").ToString <> "" Then
            If txtFullTimeFee.Value > 0 Then
                lblFamilyFee.Visible = True
                txtFullTimeFee.Visible = True
                lblFullTimeFeeRateType.Visible = True
                lblFT.Visible = True
                txtPartTimeFee.Visible = False
                lblPartTimeFeeRateType.Visible = False
                lblPT.Visible = False
            Else
                lblFamilyFee.Visible = False
                txtFullTimeFee.Visible = False
                lblFullTimeFeeRateType.Visible = False
                lblFT.Visible = False
                txtPartTimeFee.Visible = False
                lblPartTimeFeeRateType.Visible = False
                lblPT.Visible = False
            End If
        ElseIf Utilities.DefaultIfEmpty(txtPartTimeFee.Value, "").ToString <> "" Then
            If txtPartTimeFee.Value > 0 Then
                lblFamilyFee.Visible = True
                txtPartTimeFee.Visible = True
                lblPartTimeFeeRateType.Visible = True
                lblPT.Visible = True
                txtFullTimeFee.Visible = False
                lblFullTimeFeeRateType.Visible = False
                lblFT.Visible = False
            Else
                lblFamilyFee.Visible = False
                txtPartTimeFee.Visible = False
                lblPartTimeFeeRateType.Visible = False
                lblPT.Visible = False
                txtFullTimeFee.Visible = False
                lblFullTimeFeeRateType.Visible = False
                lblFT.Visible = False
            End If
        Else
            lblFamilyFee.Visible = False
            txtPartTimeFee.Visible = False
            lblPartTimeFeeRateType.Visible = False
            lblPT.Visible = False
            txtFullTimeFee.Visible = False
            lblFullTimeFeeRateType.Visible = False
            lblFT.Visible = False
        End If

    End Sub

End Class
