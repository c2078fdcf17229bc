' Prepares a check register report: DataInitialize registers ChildName, FetchData fills it and
' trims PayToName for each record, and ReportStart reads parameters to toggle the detail sections
' and choose which bank account footer prints and breaks the page.
Imports System
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Web.UI.WebControls
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CheckRegisterReport

  Private Sub CheckRegisterReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

    ' Registered here so that FetchData can set it for each record.
    Me.Fields.Add("ChildName")

  End Sub

  Private Sub CheckRegisterReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

    Fields("PayToName").Value = Trim(Fields("PayToName").Value)
    ' Recomputed for every record from FirstName and LastName.
    Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 0)


  End Sub

  Private Sub CheckRegisterReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

    ' True shows the three detail sections, and False hides them.
    Dim SupressDetail As Boolean = CBool(Parameters("@criPrintDetail").Value)

    CheckDetailHeader.Visible = SupressDetail
    Detail.Visible = SupressDetail
    CheckDetailFooter.Visible = SupressDetail

    ' Only 1 and 2 change the layout; any other value keeps the designer setup, with the first
    ' footer shown and _QUADELIO hidden.
    Select Case Convert.ToInt32(Parameters("_CheckRegisterReportFormat").Value)

      ' Only BankAccountIDFooter prints, with a page break after it.
      Case 1 'Illinois Format

        BankAccountIDFooter.Visible = True

        BankAccountIDFooter.NewPage = NewPage.After
        BankAccountIDFooter_QUADELIO.NewPage = NewPage.None

        BankAccountIDFooter_QUADELIO.Visible = False

      ' Only the _QUADELIO footer prints, and it takes over the page break.
      Case 2 'Florida Format

        BankAccountIDFooter.NewPage = NewPage.None

        BankAccountIDFooter.Visible = False
        BankAccountIDFooter_QUADELIO.Visible = True

        BankAccountIDFooter_QUADELIO.NewPage = NewPage.After


    End Select


  End Sub

End Class
