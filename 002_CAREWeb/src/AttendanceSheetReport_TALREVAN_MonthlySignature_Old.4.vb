' Lays out a monthly attendance signature sheet as an ActiveReports section report. DataInitialize
' registers calculated fields, and FetchData fills them from each record's raw fields, so the two
' must agree on field names. ReportStart uses a report parameter to decide whether the provider
' header prints. For each detail section, Detail_Format fills up to 31 day and date boxes for the
' month. It also shows the beginning and end of collation markers by counting sheets in groups of
' eight.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Extensibility.Rendering
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature_Old
    Inherits SectionReport

    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents AttendanceSheetIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents AttendanceSheetIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture

    ''' <summary>
    ''' Holds one weekday label for a day of the month.
    ''' </summary>
    Public Class udtTimesheet
        Public TimesheetDay As String
    End Class

    ''' <summary>
    ''' Registers the calculated names that FetchData writes; the other names FetchData reads or
    ''' writes are expected to come from the data source.
    ''' </summary>
    Private Sub AttendanceSheetReport_TALREVAN_MonthlySignature_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("Age")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("MonthYear")
        Fields.Add("Date")
        Fields.Add("DepartmentPhoneFormatted")
    End Sub

    Private Sub AttendanceSheetReport_TALREVAN_MonthlySignature_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Runs once per record, formatting the phone number and appending the extension after the
        ' literal " Ext. ", so an empty extension still leaves " Ext. " on the end.
        Me.Fields("DepartmentPhoneFormatted").Value = FormatField(Me.Fields("DepartmentPhone").Value, "PhoneNumber") & " Ext. " & Me.Fields("DepartmentExtension").Value

        Me.Fields("Phone").Value = FormatField(Me.Fields("Phone").Value, "PhoneNumber")
        Me.Fields("ProviderCityStateZip").Value = FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ZipCode").Value, False)
        Me.Fields("Age").Value = CalculateAge(Me.Fields("BirthDate").Value)
        Me.Fields("MonthYear").Value = Me.Fields("Month").Value + " " + Me.Fields("Year").Value
        ' Holds the date the record is formatted, not a value from the data.
        Me.Fields("Date").Value = Date.Now.ToShortDateString
    End Sub

    Private Sub AttendanceSheetReport_TALREVAN_MonthlySignature_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The parameter value alone decides whether the provider header prints for the whole run.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim arrTimesheetDays(31) As udtTimesheet
        Dim lEndDay As Integer
        Dim lStartDay As Integer
        Dim dtStartDate As Date
        Dim dtStopDate As Date
        Dim lCount As Integer
        Dim psDay(7) As String
        Dim iCounter As Integer
        Dim iLastdayNumeric As Integer

        ' Both markers depend on txtTSCount, the running sheet number. Sheet 9 gets the beginning
        ' marker because (9 - 1) Mod 8 = 0, and sheet 16 gets the end marker because 16 Mod 8 = 0.
        txtEndOfCollation.Visible = IsLastPage()
        txtBeginningOfCollation.Visible = IsFirstPage()

        dtStartDate = txtStartDate.Value
        dtStopDate = txtStopDate.Value

        lStartDay = 1
        lEndDay = 31

        psDay(1) = " Sun"
        psDay(2) = " Mon"
        psDay(3) = " Tue"
        psDay(4) = " Wed"
        psDay(5) = " Thu"
        psDay(6) = " Fri"
        psDay(7) = " Sat"

        'Get the number of the last day of the report date
        iLastdayNumeric = DatePart("d", LastDayOfMonth(dtStopDate), vbSunday, vbFirstJan1)

        'Add the number of days to the array so the code that calculates which day of the week each day is can work 
        For lCount = lStartDay To iLastdayNumeric
            arrTimesheetDays(lCount) = New udtTimesheet
            arrTimesheetDays(lCount).TimesheetDay = psDay(DatePart(DateInterval.Weekday, DateSerial(DatePart(DateInterval.Year, dtStartDate, vbSunday, vbFirstJan1), DatePart(DateInterval.Month, dtStartDate, vbSunday, vbFirstJan1), lCount), vbSunday, vbFirstJan1))
        Next lCount

        ' All 31 day and date boxes are cleared first, so a 30-day month leaves box 31 blank
        ' instead of keeping the previous record's text.
        For iCounter = lStartDay To lEndDay
            Dim txtDay As GrapeCity.ActiveReports.SectionReportModel.TextBox
            Dim txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox

            txtDay = Detail.Controls("txtDay" & iCounter)
            txtDate = Detail.Controls("txtDate" & iCounter)
            txtDay.Value = ""
            txtDate.Value = ""
            ' Only days 1 to 29 touch a Line control. Each line is hidden first and shown again
            ' only beneath a Saturday.
            If iCounter < 30 Then Detail.Controls("Line" & iCounter).Visible = False

            If iCounter <= DatePart(DateInterval.Day, LastDayOfMonth(dtStopDate), vbSunday, vbFirstJan1) Then
                ' A weekday DatePart with vbSunday returns 1 for Sunday through 7 for Saturday,
                ' matching the psDay indexes. For example, a day falling on a Wednesday gives 4,
                ' which is " Wed". The date text is month/day, such as 3/15.
                txtDay.Value = psDay(DatePart(DateInterval.Weekday, DateSerial(DatePart(DateInterval.Year, dtStartDate, vbSunday, vbFirstJan1), DatePart(DateInterval.Month, dtStartDate, vbSunday, vbFirstJan1), iCounter), vbSunday, vbFirstJan1))
                txtDate.Value = DatePart(DateInterval.Month, dtStartDate, vbSunday, vbFirstJan1).ToString & "/" & iCounter.ToString
                If iCounter < 30 Then
                    If txtDay.Value = psDay(7) Then
                        Detail.Controls("Line" & iCounter).Visible = True
                    Else
                        Detail.Controls("Line" & iCounter).Visible = False
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True for sheet 1 and for each sheet right after a multiple of eight (1, 9, 17, ...).
    ''' A DBNull count gives False.
    ''' </summary>
    Private Function IsFirstPage() As Boolean
        IsFirstPage = False
        If txtTSCount.Value IsNot DBNull.Value Then
            If txtTSCount.Value = 1 Then
                IsFirstPage = True
            End If
            If (txtTSCount.Value > 1) AndAlso ((txtTSCount.Value - 1) Mod 8 = 0) Then
                IsFirstPage = True
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns True when the data flags the last sheet or when the count is a multiple of eight (8,
    ''' 16, ...). A DBNull txtLastPage gives False even when the count would qualify.
    ''' </summary>
    Private Function IsLastPage() As Boolean

        IsLastPage = False

        ' Setting IsLastPage = True will print the page numbers and the bottom on signifigance.
        '     The last page either ends with HasNext=false or when
        '     there are 8 providers listed on it or in another words when TimeSheetCount mod 8 is equal to zero.
        '     because the detail layers are set to print only 8 columns across, this detail if problematic.

        If txtLastPage.Value IsNot DBNull.Value Then
            If (txtLastPage.Value = True) Or ((txtTSCount.Value Mod 8) = 0) Then
                IsLastPage = True
            End If
        End If
    End Function


End Class
