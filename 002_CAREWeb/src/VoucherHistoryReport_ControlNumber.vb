''' <summary>
''' Shows or hides the criteria header when the report starts, following the report's _ShowCriteria
''' parameter.
''' </summary>
Public Class VoucherHistoryReport_ControlNumber

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub VoucherHistoryReport_ControlNumber_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.CriteriaHeader.Visible = Me.Parameters("_ShowCriteria").Value
    End Sub

End Class
