' Section report handlers that add computed fields, fill them for each fetched record, and adjust
' header sections as they format. FetchData builds a grouping key and total labels from each
' record and applies the provider page-break parameter to the payee footer. The Format handlers
' then update the shown stop date and choose which payee identifiers appear.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Data


Partial Public Class PreVoucherReport_DetailSummary

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub PreVoucherReport_DetailSummary_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        ' These fields must exist before FetchData assigns them for each record.
        Me.Fields.Add("ScheduleIDProgramIDCareTimePaymentTypeRate")
        Me.Fields.Add("ChildTotalLabel")
        Me.Fields.Add("PayeeTotalLabel")
    End Sub

    Private Sub PreVoucherReport_DetailSummary_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData
        ' Joins the values with no separators, e.g. ScheduleID 12, ProgramID 3, CareTime FT,
        ' PaymentType A, Rate 5.5 gives 123FTA5.5.
        Me.Fields("ScheduleIDProgramIDCareTimePaymentTypeRate").Value = Me.Fields("ScheduleID").Value.ToString() & Me.Fields("ProgramID").Value.ToString() & Me.Fields("CareTime").Value & Me.Fields("PaymentType").Value & Me.Fields("Rate").Value.ToString()
        Me.Fields("ChildTotalLabel").Value = Me.Fields("ChildName").Value & " Total:"
        Me.Fields("PayeeTotalLabel").Value = Me.Fields("Payee").Value & " Total:"
        If Me.Parameters("_ProviderPageBreak").Value Then
            PayeeIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        End If
    End Sub

    Private Sub RateHeader_Format(sender As Object, e As EventArgs) Handles RateHeader.Format
        ' StartDate actually holds the record's StopDate, so the textbox keeps the later of the
        ' two dates.
        Dim StartDate As System.DateTime = Me.Fields("StopDate").Value
        Dim EndDate As System.DateTime = txtStopDate.Value

        If StartDate > EndDate Then
            txtStopDate.Value = StartDate
        End If

    End Sub

    Private Sub PayeeIDHeader_Format(sender As Object, e As EventArgs) Handles PayeeIDHeader.Format
        ' Family payees show only the family ID, and any other value shows the payee and provider
        ' details.
        If txtPayWho.Value = "Family" Then
            txtFamilyID.Visible = True
            txtPayeeID.Visible = False
            lblProviderAPID.Visible = False
            txtProviderAPID.Visible = False
            lblProviderType.Visible = False
            txtProviderType.Visible = False
            Return
        End If
        txtFamilyID.Visible = False
        txtPayeeID.Visible = True
        lblProviderAPID.Visible = True
        txtProviderAPID.Visible = True
        lblProviderType.Visible = True
        txtProviderType.Visible = True
    End Sub

End Class
