Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' The template report (srptTemplate, "Template Only") that a report's layout starts from: the
''' report's name at the top, then each row of the data with every column as a name and its value.
''' </summary>
Public Class TemplateReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected WithEvents ReportHeader As New ReportHeader() With {.Name = "ReportHeader"}
    Protected WithEvents Detail As New Detail() With {.Name = "Detail"}

    Public Sub New()
        Sections.Add(ReportHeader)
        Sections.Add(Detail)
    End Sub

    Protected Sub AddHeaderLine(text As String)
        ReportHeader.Controls.AddRange({New Label() With {.Text = text, .Top = ReportHeader.Height, .Width = 7.5!, .Height = 0.25!}})
        ReportHeader.Height += 0.25!
    End Sub

    Private Sub TemplateReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        If Parameters("@criReportName") IsNot Nothing Then AddHeaderLine(CStr(Parameters("@criReportName").Value))

        Dim data = TryCast(DataSource, DataSet)
        If data Is Nothing OrElse data.Tables.Count = 0 Then Return
        For Each column As DataColumn In data.Tables(0).Columns
            Detail.Controls.AddRange({New Label() With {.Text = column.ColumnName, .Top = Detail.Height, .Width = 2.5!, .Height = 0.2!},
                                      New TextBox() With {.DataField = column.ColumnName, .Left = 2.5!, .Top = Detail.Height, .Width = 5.0!, .Height = 0.2!}})
            Detail.Height += 0.2!
        Next
    End Sub
End Class
