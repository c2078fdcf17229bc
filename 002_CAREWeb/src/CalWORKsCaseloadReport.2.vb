' Fills the CalWORKs caseload section report with computed values. When data initializes, it
' registers calculated fields for 24 rolling month labels, 12 Stage 3 transfer labels, four
' average costs of care and five header values, then binds the transfer columns. Each FetchData
' call relabels the months, derives averages from the row's payment and child-month totals, and
' copies header parameters into fields. Labels and data-field names both get their month text from
' SetMonthAbbrev. The @criStartDate parameter must hold a date before DataInitialize runs, because
' both the labels and the column bindings are derived from it.
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CalWORKsCaseloadReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Field names are built from the loop index, so Month1Label to Month24Label and
    ''' TransferToStage3Month1Label to TransferToStage3Month12Label must match the names that
    ''' FetchData and SetMonthFields look up.
    ''' </summary>
    Private Sub CalWORKsCaseloadReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        For i As Integer = 1 To 24
            Me.Fields.Add(String.Format("Month{0}Label", i.ToString()))
        Next

        For i As Integer = 1 To 12
            Me.Fields.Add(String.Format("TransferToStage3Month{0}Label", i.ToString()))
        Next

        Me.Fields.Add("Stage2AverageCostOfCare")
        Me.Fields.Add("Stage3AverageCostOfCare")
        Me.Fields.Add("CAPPEmergencyAverageCostOfCare")
        Me.Fields.Add("CAPPAverageCostOfCare")
        'Header
        Me.Fields.Add("HeadQuarteredCounty")
        Me.Fields.Add("ServiceCounty")
        Me.Fields.Add("AgencyName")
        Me.Fields.Add("CalWorksAnalyst")
        Me.Fields.Add("VendorCode")

        ' Called here, after the transfer label fields exist, so the column labels and data
        ' bindings are set before any rows are fetched.
        SetMonthFields()

    End Sub

    Private Sub CalWORKsCaseloadReport_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        For i As Integer = 1 To 24
            ' Month1Label gets offset 0, so it shows the start month itself, and Month24Label
            ' shows the month 23 months later.
            Me.Fields(String.Format("Month{0}Label", i.ToString())).Value = GetDateAbbrev(i - 1)
        Next

        ' Zero child months gives an average of 0 instead of a division by zero; otherwise, for
        ' example, 1200 paid over 8 child months gives 150.
        If Me.Fields("TotalChildMonthsStage2").Value = 0 Then
            Me.Fields("Stage2AverageCostOfCare").Value = 0
        Else
            Me.Fields("Stage2AverageCostOfCare").Value = Me.Fields("TotalStage2Payments").Value / Me.Fields("TotalChildMonthsStage2").Value
        End If
        If Me.Fields("TotalChildMonthsStage3").Value = 0 Then
            Me.Fields("Stage3AverageCostOfCare").Value = 0
        Else
            Me.Fields("Stage3AverageCostOfCare").Value = Me.Fields("TotalStage3Payments").Value / Me.Fields("TotalChildMonthsStage3").Value

        End If
        ' CAPP totals are rounded to whole numbers, midpoint away from zero, before both the test
        ' and the division, so 0.4 child months counts as zero and 2.5 becomes 3; for example, 301
        ' paid over 2.5 child months gives 301 / 3, about 100.33.
        If Math.Round(Me.Fields("TotalChildMonthsCAPP").Value, 0, MidpointRounding.AwayFromZero) = 0 Then
            Me.Fields("CAPPAverageCostOfCare").Value = 0
        Else
            Me.Fields("CAPPAverageCostOfCare").Value = Math.Round(Me.Fields("TotalCAPPPayments").Value, 0, MidpointRounding.AwayFromZero) / Math.Round(Me.Fields("TotalChildMonthsCAPP").Value, 0, MidpointRounding.AwayFromZero)
        End If
        If Math.Round(Me.Fields("TotalChildMonthsCAPPEmergency").Value, 0, MidpointRounding.AwayFromZero) = 0 Then
            Me.Fields("CAPPEmergencyAverageCostOfCare").Value = 0
        Else
            Me.Fields("CAPPEmergencyAverageCostOfCare").Value = Math.Round(Me.Fields("TotalCAPPEmergencyPayments").Value, 0, MidpointRounding.AwayFromZero) / Math.Round(Me.Fields("TotalChildMonthsCAPPEmergency").Value, 0, MidpointRounding.AwayFromZero)
        End If

        ' Header values come from report parameters, so every row carries the same values.
        Me.Fields("HeadQuarteredCounty").Value = Me.Parameters("_HeadQuarteredCounty").Value
        Me.Fields("ServiceCounty").Value = Me.Parameters("_ServiceCounty").Value
        Me.Fields("AgencyName").Value = Me.Parameters("_AgencyName").Value
        Me.Fields("CalWorksAnalyst").Value = Me.Parameters("_CalWorksAnalyst").Value
        Me.Fields("VendorCode").Value = Me.Parameters("_VendorCode").Value

    End Sub
    Private Sub SetMonthFields()
        Dim intFY As Integer = 1
        Dim intFYStartMonthLabel As Integer = DatePart(DateInterval.Month, DateAdd(DateInterval.Month, 1, Convert.ToDateTime(Me.Parameters("@criStartDate").Value)))
        For i As Integer = intFYStartMonthLabel To intFYStartMonthLabel + 11
            Me.Fields(String.Format("TransferToStage3Month{0}Label", intFY.ToString())).Value = SetMonthAbbrev(IIf(i > 12, i - 12, i), "label")
            ' Text1 is bound to the first column, Text2 to the second, and so on; the data field
            ' uses the three-letter form, so a July first column binds Text1 to
            ' TransferToStage3Jul.
            CType(Me.Detail, Section).Controls("Text" & intFY).DataField = "TransferToStage3" & SetMonthAbbrev(IIf(i > 12, i - 12, i), "text")
            intFY += 1
        Next
    End Sub
    ''' <summary>
    ''' intMonth is an offset from the first day of the start month, not a month number; the result
    ''' is the long label followed by the last two digits of the year, so offset 10 from a March
    ''' start yields Jan followed by the next year's digits.
    ''' </summary>
    Public Function GetDateAbbrev(intMonth As Integer) As String
        Return SetMonthAbbrev(DatePart(DateInterval.Month, DateAdd(DateInterval.Month, intMonth, Utilities.FirstDayOfMonth(CDate(Me.Parameters("@criStartDate").Value)))), "label") & " " &
            Right(DatePart(DateInterval.Year, DateAdd(DateInterval.Month, intMonth, Utilities.FirstDayOfMonth(CDate(Me.Parameters("@criStartDate").Value)))), 2)
    End Function

    ''' <summary>
    ''' A type of "label" selects the longer display forms for April, June, July and September,
    ''' while any other value gives the three-letter names used in data-field names; a month outside
    ''' 1 to 12 leaves abbrev as it was initialized.
    ''' </summary>
    Private Function SetMonthAbbrev(intMonth As Integer, type As String) As String
        Dim abbrev As String = ""

        Select Case intMonth
            Case 1
                abbrev = "Jan"
            Case 2
                abbrev = "Feb"
            Case 3
                abbrev = "Mar"
            Case 4
                If type = "label" Then
                    abbrev = "April"
                Else
                    abbrev = "Apr"
                End If
            Case 5
                abbrev = "May"
            Case 6
                If type = "label" Then
                    abbrev = "June"
                Else
                    abbrev = "Jun"
                End If
            Case 7
                If type = "label" Then
                    abbrev = "July"
                Else
                    abbrev = "Jul"
                End If
            Case 8
                abbrev = "Aug"
            Case 9
                If type = "label" Then
                    abbrev = "Sept"
                Else
                    abbrev = "Sep"
                End If
            Case 10
                abbrev = "Oct"
            Case 11
                abbrev = "Nov"
            Case 12
                abbrev = "Dec"
        End Select

        Return abbrev
    End Function

    Private Sub CalWORKsCaseloadReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.Document.Printer.PrinterName = ""
    End Sub

End Class
