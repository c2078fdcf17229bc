Partial Public Class ProviderNOAReport_MIVORIA
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Runs as mivoriaHeader formats, before rendering, so headings hidden here never print.
    ''' </summary>
    Private Sub ProviderIDHeader_Format(sender As Object, e As EventArgs) Handles mivoriaHeader.Format

        ' Regular and vacation headings are checked separately; either can be hidden alone.
        If Utilities.DefaultIfEmpty(txtRegRateType.Value, "") = "" Then
            lblRegularRates.Visible = False
        Else
            lblRegularRates.Visible = txtRegRateType.Visible
        End If

        If Utilities.DefaultIfEmpty(txtVacRateType.Value, "") = "" Then
            lblVacationRates.Visible = False
        Else
            lblVacationRates.Visible = txtVacRateType.Visible
        End If

    End Sub

End Class
