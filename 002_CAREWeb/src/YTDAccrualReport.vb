''' <summary>
''' An ActiveReports section report that registers two calculated fields when data initializes, then
''' fills each fetched record's header and footer captions from its ProgramName and MonthOf values.
''' </summary>
Public Class YTDAccrualReport

    Private Sub YTDAccrualReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Report fields
        Me.Fields.Add("ProgramMonthHeader")
        Me.Fields.Add("ProgramMonthFooter")
    End Sub

    Private Sub YTDAccrualReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' MonthOf is turned into a string and then parsed, so it must parse as a date under the
        ' current culture; the header shows it in short date form.
        Me.Fields("ProgramMonthHeader").Value = String.Format("{0} YTD ACCRUALS THROUGH {1}", Me.Fields("ProgramName").Value, Convert.ToDateTime((Me.Fields("MonthOf").Value).ToString).ToShortDateString)
        Me.Fields("ProgramMonthFooter").Value = String.Format("TOTAL FOR {0}", Me.Fields("ProgramName").Value)
    End Sub

End Class
