Imports System.Drawing.Printing
Imports System.Web
Imports CAREWeb.Utilities
Imports CAREData.DAL.CD
Imports GrapeCity.ActiveReports

''' <summary>
''' The Children Information by Service Site Report (CD -9400), printed with large fonts.
'''</summary>
Partial Public Class CD9400Report_Large
    Inherits SectionReport

    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtGrandTotalDaysOfAtt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox66 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Registers the calculated fields, which FetchData fills in for every record. The source data
    ''' must supply FirstName, LastName, ProviderClass and AmountReceived1 through AmountReceived6.
    ''' </summary>
    Private Sub CD9400Report_Large_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("Agency")
        Fields.Add("Site")
        Fields.Add("Month")
        Fields.Add("ChildName")
        Fields.Add("TotalAmountReceived")
    End Sub

    ''' <summary>
    ''' Runs once per record, so every step here applies to a single child row.
    ''' </summary>
    Private Sub CD9400Report_Large_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Agency and Site start out the same for every row because they come from report
        ' parameters.
        Fields("Agency").Value = Parameters("_Agency").Value
        Fields("Site").Value = Parameters("_Site").Value
        ' The month name comes from the criteria start date, not from the row. A start date in
        ' March gives "March", with no year. The parameter text is parsed with Convert.ToDateTime,
        ' so it must be a date string that converts.
        Fields("Month").Value = MonthName(DatePart(DateInterval.Month, Convert.ToDateTime(Parameters("@criStartDate").Value.ToString())))
        Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value(), Fields("LastName").Value(), 0)

        ' This must run after the Site assignment above. A non-blank ProviderClass replaces the
        ' Site parameter for this row only, and rows with a blank one keep the parameter value.
        If Trim(Fields("ProviderClass").Value) <> "" Then
            Fields("Site").Value = Fields("ProviderClass").Value
        End If

        ' Adds the six received amounts, each passed through Nz with 0 as its fallback. For
        ' example, 120 and 80 with the other four at 0 give 200.
        Fields("TotalAmountReceived").Value = Nz(Fields("AmountReceived1").Value(), 0) + Nz(Fields("AmountReceived2").Value(), 0) + Nz(Fields("AmountReceived3").Value(), 0) + Nz(Fields("AmountReceived4").Value(), 0) + Nz(Fields("AmountReceived5").Value(), 0) + Nz(Fields("AmountReceived6").Value(), 0)
    End Sub

    Private Sub CD9400Report_Large_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' An empty printer name lets the layout be built without depending on any printer
        ' installed on the web server.
        Me.Document.Printer.PrinterName = ""

        'Set visibility for certain Setions.
        GroupFooter1.Visible = Parameters("_DisplayDaysOfAtt").Value()
        ' Both footers follow the same parameter, so the weekly grand totals and the overall total
        ' of attendance days are shown or hidden together. The parameter value has to convert to
        ' Boolean.
        ReportFooter.Visible = Parameters("_DisplayDaysOfAtt").Value()
    End Sub

    ''' <summary>
    ''' Copies each stored total into its text box one to one, so a week number or day mixed up here
    ''' prints under the wrong column.
    ''' </summary>
    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format
        'Grand Total Of Days Week 1
        gtSun1.Value = gtSunday1       'Sunday
        gtMon1.Value = gtMonday1      'Monday
        gtTue1.Value = gtTuesday1      'Tuesday
        gtWed1.Value = gtWednesday1      'Wednesday
        gtThu1.Value = gtThursday1      'Thursday
        gtFri1.Value = gtFriday1     'Friday
        gtSat1.Value = gtSaturday1    'Saturday

        'Grand Total Of Days Week 2
        gtSun2.Value = gtSunday2       'Sunday 
        gtMon2.Value = gtMonday2     'Monday
        gtTue2.Value = gtTuesday2      'Tuesday
        gtWed2.Value = gtWednesday2     'Wednesday
        gtThu2.Value = gtThursday2      'Thursday
        gtFri2.Value = gtFriday2     'Friday
        gtSat2.Value = gtSaturday2     'Saturday

        'Grand Total Of Days Week 3
        gtSun3.Value = gtSunday3       '3 Sunday 
        gtMon3.Value = gtMonday3      '3 Monday
        gtTue3.Value = gtTuesday3      '3 Tuesday
        gtWed3.Value = gtWednesday3      '3 Wednesday
        gtThu3.Value = gtThursday3      '3 thursday
        gtFri3.Value = gtFriday3    '3 Friday
        gtSat3.Value = gtSaturday3      '3 Saturday

        'Grand Total Of Days Week 4
        gtSun4.Value = gtSunday4      '4 Sunday 
        gtMon4.Value = gtMonday4      '4 Monday
        gtTue4.Value = gtTuesday4      '4 Tuesday
        gtWed4.Value = gtWednesday4      '4 Wednesday
        gtThu4.Value = gtThursday4      '4 Thursday
        gtFri4.Value = gtFriday4      '4 Friday
        gtSat4.Value = gtSaturday4     '4 Saturday

        'Grand Total Of Days Week 5
        gtSun5.Value = gtSunday5      '5 Sunday 
        gtMon5.Value = gtMonday5      '5 Monday
        gtTue5.Value = gtTuesday5      '5 Tuesday
        gtWed5.Value = gtWednesday5      '5 Wednesday
        gtThu5.Value = gtThursday5      '5 Thursday
        gtFri5.Value = gtFriday5      '5 Friday
        gtSat5.Value = gtSaturday5      '5 Saturday
        'Grand Total Of Days Week 6
        gtSun6.Value = gtSunday6      '6 Sunday 
        gtMon6.Value = gtMonday6      '6 Monday
        gtTue6.Value = gtTuesday6      '6 Tuesday
        gtWed6.Value = gtWednesday6      '6 Wednesday
        gtThu6.Value = gtThursday6       '6 Thursday
        gtFri6.Value = gtFriday6      '6 Friday
        gtSat6.Value = gtSaturday6     '6 Saturday

        'Grand Total of Days Of Attendance
        txtGrandTotalDaysOfAtt.Value = GrandTotalDaysOfAtt
    End Sub
End Class
