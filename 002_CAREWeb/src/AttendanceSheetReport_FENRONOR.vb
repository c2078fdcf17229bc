' Drives an ActiveReports section report for attendance sheets. It adds calculated fields before
' data binding and fills them for each fetched record from the bound columns. It also adjusts
' layout as sections render. The engine calls DataInitialize first, then FetchData for each
' record, then the Format and BeforePrint handlers as sections print. This order ensures the added
' fields exist before they are written and displayed. ReportStart runs before any section prints
' and decides whether the provider slip-sheet header appears.
Imports GrapeCity.ActiveReports

Partial Public Class AttendanceSheetReport_FENRONOR
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declared WithEvents so Handles clauses can bind to these controls' and sections' events, as
    ''' the GroupHeader1 and GroupHeader2 handlers below do.
    ''' </summary>
    Private WithEvents Line661 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line662 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line663 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line664 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box665 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label666 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box667 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label669 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBarcode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleMonthHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleMonthFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents TimesheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TimesheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line506 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' FetchData writes these five names on every record and they hold values derived from other
    ''' columns, so they must be registered here before binding starts.
    ''' </summary>
    Private Sub AttendanceSheetReport_FENRONOR_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("DayOfMonth")

        Me.Fields.Add("AgencyCityStateZip")
    End Sub

    ''' <summary>
    ''' Runs once per record after its columns are loaded and before sections format. Values
    ''' rewritten here are what bound controls show. AgencyPhone, ProviderPhone and ProviderZipCode
    ''' are overwritten in place, so the formatted value replaces the raw one.
    ''' </summary>
    Private Sub AttendanceSheetReport_FENRONOR_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) _
        Handles Me.FetchData

        Me.Fields.Item("AgencyPhone").Value = FormatField(Me.Fields.Item("AgencyPhone").Value, "PhoneNumber")
        Me.Fields.Item("ProviderPhone").Value = FormatField(Me.Fields.Item("ProviderPhone").Value, "PhoneNumber")

        ' Family and child names pass 2 and the specialist name passes 0 as FixName's third
        ' argument, so these names are built with different settings.
        Me.Fields.Item("FamilyName").Value = FixName(Me.Fields.Item("FamilyFirstName").Value, Me.Fields.Item("FamilyLastName").Value, 2)
        Me.Fields.Item("ChildName").Value = FixName(Me.Fields.Item("ChildFirstName").Value, Me.Fields.Item("ChildLastName").Value, 2)
        Me.Fields.Item("SpecialistName").Value = FixName(Me.Fields.Item("SpecialistFirstName").Value, Me.Fields.Item("SpecialistLastName").Value, 0)
        ' CDate converts the stored calendar date, and DatePart keeps only its day number, 1 to
        ' 31. A value CDate cannot convert raises an exception here.
        Me.Fields.Item("DayOfMonth").Value = DatePart(DateInterval.Day, CDate(Me.Fields.Item("CalendarDate").Value))

        ' The combined result fills the AgencyCityStateZip field added in DataInitialize, with
        ' False passed as FixCityStateZip's last argument.
        Me.Fields.Item("AgencyCityStateZip").Value = FixCityStateZip(Me.Fields.Item("AgencyCity").Value, Me.Fields.Item("AgencyState").Value, Me.Fields.Item("AgencyZipCode").Value, False)

        Me.Fields.Item("ProviderZipCode").Value = FormatField(Me.Fields.Item("ProviderZipCode").Value, "ZipCode")
    End Sub

    ''' <summary>
    ''' ReportStart fires once before rendering, so this sets the slip-sheet header's visibility for
    ''' the whole run. The parameter value is assigned to a Boolean property, so it must convert to
    ''' True or False.
    ''' </summary>
    Private Sub AttendanceSheetReport_FENRONOR_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value
    End Sub

    ''' <summary>
    ''' Shades each detail row from txtHasService: exactly 0 gives light gray, and any other value
    ''' gives white. The Else branch matters because the same Detail section renders every row, so
    ''' gray would otherwise carry over to later rows.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If (Me.txtHasService.Value = 0) Then
            Me.Detail.BackColor = System.Drawing.Color.LightGray
        Else
            Me.Detail.BackColor = System.Drawing.Color.White
        End If
    End Sub

    ''' <summary>
    ''' The label and the seven day cells may have grown to fit their text by the time BeforePrint
    ''' runs, so their heights can differ. Giving all eight the largest height keeps the row's edges
    ''' level. For example, heights 0.2, 0.2 and one 0.45 make all eight 0.45.
    ''' </summary>
    Private Sub GroupHeader1_BeforePrint(sender As Object, e As EventArgs) Handles GroupHeader1.BeforePrint
        Dim vHeight As Decimal = ({lblRegSched.Height,
                        txtRegMon.Height, txtRegTue.Height, txtRegWed.Height, txtRegThu.Height,
                        txtRegFri.Height, txtRegSat.Height, txtRegSun.Height}).Max()

        Me.lblRegSched.Height = vHeight    'Top row

        Me.txtRegMon.Height = vHeight 'Bottom row
        Me.txtRegTue.Height = vHeight
        Me.txtRegWed.Height = vHeight
        Me.txtRegThu.Height = vHeight
        Me.txtRegFri.Height = vHeight
        Me.txtRegSat.Height = vHeight
        Me.txtRegSun.Height = vHeight
    End Sub

    ''' <summary>
    ''' Applies the same height equalization to the lblVacSched label and the seven txtVac day
    ''' cells. A layout change to either schedule header usually needs matching in the other
    ''' handler.
    ''' </summary>
    Private Sub GroupHeader2_BeforePrint(sender As Object, e As EventArgs) Handles GroupHeader2.BeforePrint
        Dim vHeight As Decimal = ({lblVacSched.Height,
                        txtVacMon.Height, txtVacTue.Height, txtVacWed.Height, txtVacThu.Height,
                        txtVacFri.Height, txtVacSat.Height, txtVacSun.Height}).Max()

        Me.lblVacSched.Height = vHeight  'Top row

        Me.txtVacMon.Height = vHeight    'Bottom row
        Me.txtVacTue.Height = vHeight
        Me.txtVacWed.Height = vHeight
        Me.txtVacThu.Height = vHeight
        Me.txtVacFri.Height = vHeight
        Me.txtVacSat.Height = vHeight
        Me.txtVacSun.Height = vHeight
    End Sub
End Class
