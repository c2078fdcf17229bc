' Stamps the report's date field with today's date, in the system short-date format, when the
' report starts running.
Partial Public Class Login_ReviewDateNoticeReport

    Private prevFam As Integer = -1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Login_ReviewDateNoticeReport_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        txtDate.Value = Format(Date.Now, "Short Date")

    End Sub
End Class
