''' <summary>
''' The CDD-801A monthly report (srptCDD801A_Export): the month, the vendor number and the SMI
''' label that the controller passes, over the rows of the export laid out as the template report does.
''' </summary>
Public Class CDD801AReport
    Inherits TemplateReport

    Private Sub CDD801AReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        AddHeaderLine("CDD-801A Monthly Child Care Population Report")
        For Each key In {"_ReportMonthYear", "_VendorNumber", "_SMILabel"}
            If Parameters(key) IsNot Nothing Then AddHeaderLine(CStr(Parameters(key).Value))
        Next
    End Sub
End Class
