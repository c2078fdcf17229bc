''' <summary>
''' Fills the report's date-range text box: the report header leaves it empty, and each page header
''' overwrites it with the StartDate and StopDate field values.
''' </summary>
Public Class AverageDailyAttendanceReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ReportHeader_Format(sender As Object, e As EventArgs) Handles ReportHeader.Format

        txtDateRange.Text = ""

    End Sub

    'Called when the pageheader section fires event
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' Runs on every page header, so each page shows the dates from the field values current at
        ' that point, each as a culture-dependent short date joined by " to ".
        txtDateRange.Text = Convert.ToDateTime(Fields.Item("StartDate").Value).ToShortDateString() & " to " &
            Convert.ToDateTime(Fields.Item("StopDate").Value).ToShortDateString()

    End Sub

    Private Sub AverageDailyAttendanceReport_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs)

        'Suppress dialog box
        Document.Printer.PrinterName = ""

        'Force Landscape
        Document.Printer.Landscape = True

    End Sub


    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format

    End Sub

    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format


    End Sub


End Class
