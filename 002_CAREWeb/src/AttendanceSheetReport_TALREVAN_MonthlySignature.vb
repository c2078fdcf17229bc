' Lays out a monthly attendance and signature sheet: one detail band holds 31 day slots, and each
' slot is filled, hidden or marked as a week end according to the month of the start date.
' DataInitialize registers the calculated fields, and FetchData fills them for each record along
' with the flag markers and the logo. Detail_Format then uses the start date to label each day,
' and relies on controls being named by a fixed pattern with the day number appended. ReportStart
' shows or hides the provider header once per run from a report parameter.
Option Explicit On
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line34 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The Week_ boxes are also found by name ("Week_" &amp; day) in Detail_Format, so renaming one
    ''' breaks that lookup.
    ''' </summary>
    Private WithEvents Week_22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramDisplayCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Holds the weekday label for one day of the month; Detail_Format keeps one instance per day
    ''' number.
    ''' </summary>
    Public Class udtTimesheet
        Public TimesheetDay As String

    End Class


    ''' <summary>
    ''' These fields have no source column and are filled by FetchData, so they must be added before
    ''' any data is fetched.
    ''' </summary>
    Private Sub AttendanceSheetReport_TALREVAN_MonthlySignature_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("Age")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("MonthYear")
        Me.Fields.Add("Date")
        Me.Fields.Add("DepartmentPhoneFormatted")
        Me.Fields.Add("ProviderPhoneFormatted")
        Me.Fields.Add("ProviderAddress")
    End Sub

    Private Sub AttendanceSheetReport_TALREVAN_MonthlySignature_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("ProviderPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("Phone").Value, ""))
        Me.Fields("DepartmentPhoneFormatted").Value = Utilities.FormatField(Me.Fields("DepartmentPhone").Value, "PhoneNumber") & " Ext. " & Me.Fields("DepartmentExtension").Value
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ZipCode").Value, False)
        ' The address is built line by line: Address1, or a space if it is empty, then Address2
        ' and the city line, each on a new line when it is not DBNull.
        Me.Fields("ProviderAddress").Value = Utilities.DefaultIfEmpty(Me.Fields("Address1").Value, " ") & " "
        If Me.Fields("Address2").Value IsNot DBNull.Value Then
            Me.Fields("ProviderAddress").Value += Utilities.DefaultIfEmpty(Environment.NewLine + Me.Fields("Address2").Value, " ") & " "
        End If
        If Me.Fields("ProviderCityStateZip").Value IsNot DBNull.Value Then
            Me.Fields("ProviderAddress").Value += Utilities.DefaultIfEmpty(Environment.NewLine + Me.Fields("ProviderCityStateZip").Value, " ")
        End If
        ' ChildAge is left blank when BirthDate is null.
        If Me.Fields("BirthDate").Value IsNot DBNull.Value Then Me.Fields("Age").Value = Utilities.CalculateAge(CDate(Me.Fields("BirthDate").Value)) Else Me.Fields("Age").Value = ""

        ' Joins the month and year into one label separated by a space, for example "March" and
        ' "2024" become "March 2024".
        Me.Fields("MonthYear").Value = Me.Fields("Month").Value + " " + Me.Fields("Year").Value
        ' The run date in the current culture's short format, not a value from the data.
        Me.Fields("Date").Value = Date.Now.ToShortDateString
        ' Each flag sets its marker to black when true and transparent otherwise. Both branches
        ' are needed because a control keeps its colour from the previous record.
        If Me.Fields("Variable").Value = True Then
            chkVariable.BackColor = System.Drawing.Color.Black
        Else
            chkVariable.BackColor = System.Drawing.Color.Transparent
        End If

        If Me.Fields("Premium").Value = True Then
            chkPremiumRate.BackColor = System.Drawing.Color.Black
        Else
            chkPremiumRate.BackColor = System.Drawing.Color.Transparent
        End If

        If Me.Fields("ConcurrentCare").Value = True Then
            chkConcurrentCare.BackColor = System.Drawing.Color.Black
        Else
            chkConcurrentCare.BackColor = System.Drawing.Color.Transparent
        End If

        If Me.Fields("AbsenceCharge").Value = True Then
            chkAbsenceCharge.BackColor = System.Drawing.Color.Black
        Else
            chkAbsenceCharge.BackColor = System.Drawing.Color.Transparent
        End If

        If Me.Fields("Memo").Value = True Then
            chkMemo.BackColor = System.Drawing.Color.Black
        Else
            chkMemo.BackColor = System.Drawing.Color.Transparent
        End If

        If Me.Fields("HasFees").Value = True Then
            chkFamilyFee.BackColor = System.Drawing.Color.Black
        Else
            chkFamilyFee.BackColor = System.Drawing.Color.Transparent
        End If

        ' The logo is cleared first so a record without an image does not show the previous
        ' record's logo.
        LogoImage.Image = Nothing
        If Me.Fields("Image") IsNot Nothing AndAlso Me.Fields("Image").Value IsNot DBNull.Value Then
            Dim ImageAsBytes() As Byte = CType(Me.Fields("Image").Value, Byte())
            ' An array of 0 or 1 bytes is treated as no image.
            If ImageAsBytes.Length > 1 Then
                ' The stream is left open because GDI+ needs it for as long as the Image is in
                ' use.
                Dim LogoImageIO As System.IO.Stream = New System.IO.MemoryStream(ImageAsBytes)
                Dim Image As System.Drawing.Image = Drawing.Image.FromStream(LogoImageIO)

                LogoImage.Image = Image
            End If
        End If

    End Sub

    Private Sub AttendanceSheetReport_TALREVAN_MonthlySignature_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The header shows only when the _PrintSlipSheet parameter converts to True.
        ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)
    End Sub


    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format


        Dim CalDate As Date
        Dim StopDate As Date
        ' Sized 0 to 31 so each day number is used directly as the index.
        Dim udtTimesheet(31) As udtTimesheet

        ' Slot 0 is unused, so the Sunday-first weekday values 1 (Sunday) to 7 (Saturday) index
        ' the array directly.
        Dim dayNames(7) As String
        Dim i As Integer
        Dim StartRngID As Integer = 1
        Dim StopRngID As Integer = 31
        dayNames(1) = " Sun"
        dayNames(2) = " Mon"
        dayNames(3) = " Tue"
        dayNames(4) = " Wed"
        dayNames(5) = " Thu"
        dayNames(6) = " Fri"
        dayNames(7) = " Sat"

        ' Only CalDate's month and year drive the layout below.
        CalDate = CType(Me.txtStartDate.Value, Date)
        StopDate = CType(Me.txtStopDate.Value, Date)

        ' The day count and the labels both come from CalDate's month.
        Dim LastDay As Integer = DatePart("d", Utilities.LastDayOfMonth(CalDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        For i = 1 To LastDay
            udtTimesheet(i) = New udtTimesheet
            ' DateSerial rebuilds the date of day i in CalDate's month, and its weekday picks the
            ' label.
            udtTimesheet(i).TimesheetDay = dayNames(DatePart(DateInterval.Weekday, DateSerial(DatePart(DateInterval.Year, CalDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), DatePart(DateInterval.Month, CalDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), i), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1))
        Next
        Dim txtDayName As TextBox
        Dim txtDateNames As TextBox
        Dim txtWeeks As TextBox
        Dim lblWeeks As Label
        Dim linWeeks As Line
        ' All 31 slots are always visited, so slots past the end of a short month are cleared
        ' rather than left showing an earlier record's values.
        For i = StartRngID To StopRngID

            txtDayName = CType(Detail.Controls("txtDay" & CStr(i)), TextBox)
            txtDateNames = CType(Detail.Controls("txtDate" & CStr(i)), TextBox)
            txtWeeks = CType(Detail.Controls("Week_" & CStr(i)), TextBox)
            lblWeeks = CType(Detail.Controls("lblWeek_" & CStr(i)), Label)
            linWeeks = CType(Detail.Controls("Line_" & CStr(i)), Line)

            ' Each slot starts blank and hidden, and only days that exist in the month are filled
            ' in below.
            txtDayName.Value = ""
            txtDateNames.Value = ""
            txtWeeks.Visible = False
            lblWeeks.Visible = False
            linWeeks.Visible = False
            ' The Line separators run only from 1 to 30, so there is no Line31 to look up.
            If i <= 30 Then
                Detail.Controls("Line" & CStr(i)).Visible = False
            End If

            If i <= DateAndTime.DatePart(DateInterval.Day, Utilities.LastDayOfMonth(CalDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) Then

                txtDayName.Value = dayNames(DatePart(DateInterval.Weekday, DateSerial(DatePart(DateInterval.Year, CalDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), DatePart(DateInterval.Month, CalDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), i), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1))
                txtDateNames.Value = DatePart(DateInterval.Month, CalDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1).ToString() & "/" & i.ToString()

                ' The date is built as month/day/year, which is the order the invariant culture
                ' parses. For example, day 6 of a March gives "3/6/" plus the year.
                Dim txtDateWeeks As String = DatePart(DateInterval.Month, CalDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1).ToString() & "/" & i.ToString() & "/" & DatePart(DateInterval.Year, CalDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1).ToString()
                ' The week box and its label show only on Saturdays, which end each Sunday-first
                ' week.
                txtWeeks.Visible = Date.Parse(txtDateWeeks, System.Globalization.CultureInfo.InvariantCulture).DayOfWeek = DayOfWeek.Saturday
                lblWeeks.Visible = Date.Parse(txtDateWeeks, System.Globalization.CultureInfo.InvariantCulture).DayOfWeek = DayOfWeek.Saturday

                ' On a Saturday the Line separator replaces the Line_ one, and on any other day
                ' the reverse happens. For example, in a 30-day month whose 1st is a Monday, days
                ' 6, 13, 20 and 27 get the Line separator.
                If i <= 30 Then
                    If txtDayName.Value = dayNames(7) Then
                        Detail.Controls("Line" & CStr(i)).Visible = True
                        Detail.Controls("Line_" & CStr(i)).Visible = False
                    Else
                        Detail.Controls("Line" & CStr(i)).Visible = False
                        Detail.Controls("Line_" & CStr(i)).Visible = True
                    End If
                End If
            End If
            ' The last day always shows a week box, even if it is not a Saturday, so a partial
            ' final week is closed off, and its Line_ divider is hidden. In the example above, day
            ' 30 shows its box and day 31 stays hidden.
            If i = DateAndTime.DatePart(DateInterval.Day, Utilities.LastDayOfMonth(CalDate), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) Then
                txtWeeks.Visible = True
                lblWeeks.Visible = True
                Detail.Controls("Line_" & CStr(i)).Visible = False
            End If
        Next

    End Sub

    ''' <summary>
    ''' True for timesheet counts 1, 9, 17 and so on, that is the first of each group of 8. For
    ''' example, 9 gives (9 - 1) Mod 8 = 0. A DBNull count gives False.
    ''' </summary>
    Private Function IsFirstPage() As Boolean
        IsFirstPage = False
        If Not Me.txtTSCount.Value Is DBNull.Value Then
            If Me.txtTSCount.Value = 1 Then
                IsFirstPage = True
            End If
            If Me.txtTSCount.Value > 1 Then
                If (Me.txtTSCount.Value - 1) Mod 8 = 0 Then
                    IsFirstPage = True
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' True when txtLastPage is not DBNull and is either True or the count closes a group of 8. For
    ''' example, a count of 16 gives 16 Mod 8 = 0.
    ''' </summary>
    Private Function IsLastPage() As Boolean
        IsLastPage = False
        If Not Me.txtLastPage.Value Is DBNull.Value AndAlso (Me.txtLastPage.Value = True Or (Me.txtTSCount.Value Mod 8 = 0)) Then
            IsLastPage = True
        End If
    End Function


End Class
