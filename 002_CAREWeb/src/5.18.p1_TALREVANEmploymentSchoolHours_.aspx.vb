Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class NineDataElementsReport_TALREVAN_EmploymentSchoolHours2
    ''' <summary>
    ''' Runs before each record prints so all seven day columns line up; Saturday and Sunday values
    ''' start at 0.1 while the other days start at 0.125.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.BeforePrint
        Dim MaxLabelHeight As Double = 0
        Dim MaxTextHeight As Double = 0
        Dim iDay As Integer
        Dim sWeekdayName As String = ""
        Dim fullheight As Double = 0
        Dim MasterDetail As GrapeCity.ActiveReports.SectionReportModel.Detail = Me.Detail
        'Check for the height of the longest field so we can set all the other fields to that 
        For iDay = 1 To 7
            ' Control names must match the English full day name of the DayOfWeek value,
            ' whatever the current culture; all seven days are visited.
            sWeekdayName = CType(iDay - 1, DayOfWeek).ToString()
            If MasterDetail.Controls("lbl" & sWeekdayName).Height > MaxLabelHeight Then
                MaxLabelHeight = MasterDetail.Controls("lbl" & sWeekdayName).Height
            End If
            If MasterDetail.Controls("txt" & sWeekdayName).Height > MaxTextHeight Then
                MaxTextHeight = MasterDetail.Controls("txt" & sWeekdayName).Height
            End If
        Next

        'Set the days of the week to the labels height
        For iDay = 1 To 7
            sWeekdayName = CType(iDay - 1, DayOfWeek).ToString()
            MasterDetail.Controls("lbl" & sWeekdayName).Height = MaxLabelHeight
            MasterDetail.Controls("txt" & sWeekdayName).Height = MaxTextHeight
        Next

        'Sets the lblDays and boxDates to the sum of the label and textBox heights
        fullheight = MaxLabelHeight + MaxTextHeight
        ' With designer heights: 0.1666667 + 0.125 = 0.2916667.
        MasterDetail.Controls("lblDays").Height = fullheight
        MasterDetail.Controls("boxDates").Height = fullheight

        'Set the Variable text to the textBox height
        Me.txtVariable.Height = MaxTextHeight

    End Sub

End Class
