''' <summary>
'''  ''' Summary description for PreVoucherReport_ProviderPaymentEntry_GARNEVIA.
''' </summary>
Partial Public Class PreVoucherReport_ProviderPaymentEntry_GARNEVIA

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs when the report starts, before any data is shown, and copies the _StartDate and
    ''' _StopDate report parameters into the header text boxes.
    ''' </summary>
    Private Sub PreVoucherReport_ProviderPaymentEntry_GARNEVIA_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Set dates on report
        txtStartDate.Value = Parameters.Item("_StartDate").Value
        ' Values are assigned as given, with no formatting and no check for a missing parameter.
        txtStopDate.Value = Parameters.Item("_StopDate").Value
    End Sub
End Class
