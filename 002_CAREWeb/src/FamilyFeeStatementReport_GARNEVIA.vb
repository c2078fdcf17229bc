' Lays out a family fee statement as a section report: DataInitialize adds calculated fields,
' FetchData fills them for each record from bound fields and report parameters, and two footer
' Format handlers decide what each footer shows. FetchData builds the statement period, address
' and phone text, sets the balance due date and remittance text from parameters, and totals the
' amount due. FamilyIDFooter_Format totals the amount again when its footer lays out and hides the
' due date when nothing is owed. The text boxes are shared state, so PaymentPlanFooter_Format
' compares against the due date that FetchData put in txtBalanceDueDate.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyFeeStatementReport_GARNEVIA
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The calculated fields are added here, before any FetchData runs, so that FetchData can
    ''' assign them by name.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_GARNEVIA_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("AgencyCityStZip")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("FormattedAgencyPhone")

        Me.Fields.Add("FormattedSpecialistPhone")

    End Sub

    Private Sub FamilyFeeStatementReport_GARNEVIA_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim StartDate As Object = Me.Fields("StatementStart").Value
        Dim StopDate As Object = Me.Fields("StatementStop").Value
        ' Account for nulls
        StartDate = If(StartDate Is Nothing Or StartDate Is DBNull.Value, "", Date.Parse(StartDate).ToShortDateString())
        StopDate = If(StopDate Is Nothing Or StopDate Is DBNull.Value, "", Date.Parse(StopDate).ToShortDateString())

        ' With a null stop date the period reads "From", the start date, then "To" with nothing
        ' after it.
        Me.Fields("StatementPeriod").Value = "From " & StartDate & " To " & StopDate

        ' Format Family's City, State, Zip, prob need prev procedure because of potential incorrect format data
        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZip").Value, True).ToUpper()
        ' Format Agency's City, State, Zip, phone, prob need prev procedure because of potential incorrect format data
        Me.Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZip").Value, True)
        Me.Fields("FormattedAgencyPhone").Value() = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("AgencyPhone").Value, ""))

        Me.Fields("FormattedSpecialistPhone").Value() = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("SpecialistPhone").Value, ""))

        ' Three spaces join the two address lines into one text, so an empty second line leaves
        ' trailing spaces.
        Me.Fields("ProviderAddress").Value() = Me.Fields("ProviderAddress1").Value & "   " & Me.Fields("ProviderAddress2").Value
        Me.Fields("ProviderCityStateZip").Value() = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZip").Value, True)
        ' Eval and format due date from the "_DueDate" parameter
        Dim DueDate As String = Utilities.DefaultIfEmpty(Me.Parameters("_DueDate").Value.ToString(), "")
        ' An empty "_DueDate" parameter leaves the due date as Nothing; otherwise the time part is
        ' dropped and the date is shown as MM/dd/yyyy.
        txtBalanceDueDate.Value() = If(DueDate = "", Nothing, Date.Parse(DueDate).Date.ToString("MM/dd/yyyy"))
        ' Set remittance instructions from parameter, if populated
        txtComments.Text = Utilities.DefaultIfEmpty(Me.Parameters("RemittanceInstructions").Value.ToString(), "")
        ' Total due is prior charges minus payments plus adjustments plus current charges, e.g.
        ' 100 - 40 + 5 + 20 = 85.
        txtFinalTotalDue.Value = txtFinalPriorCharges.Value - txtPayments.Value + txtAdjustments.Value + txtFinalCurrentCharges.Value
    End Sub

    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format
        ' The footer starts hidden on every format, so visibility set for one group does not carry
        ' into the next.
        Me.PaymentPlanFooter.Visible() = False
        ' Shown only when a plan date exists and the due date set in FetchData is on or before it.
        If Utilities.DefaultIfEmpty(Me.txtPaymentPlanDate_Footer.Value(), "").ToString() <> "" AndAlso Me.txtBalanceDueDate.Value() <= Me.txtPaymentPlanDate_Footer.Value() Then
            Me.PaymentPlanFooter.Visible() = True
            Me.txtPPVerbage.Visible() = True
            ' The delinquent amount is the prior charges when they are above zero, otherwise the
            ' plan charges; prior 0 and charges 150 gives 150 as currency.
            Me.txtPPVerbage.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " & FormatCurrency(IIf(Me.txtPriorCharges_PPlan.Value > 0, Me.txtPriorCharges_PPlan.Value, Me.txtCharges_PPlan.Value)) & " to $0 by " & Me.txtPaymentPlanDate.Value & "."
        End If
    End Sub


    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' The total of the footer's own figures, as its designer text has it: FetchData, before the footer is bound, saw none.
        Me.txtFinalTotalDue.Value = Me.txtFinalPriorCharges.Value - Me.txtPayments.Value + Me.txtAdjustments.Value + Me.txtFinalCurrentCharges.Value
        ' A zero or negative total, such as -10, hides the due date and its label, since no
        ' payment is due.
        If Me.txtFinalTotalDue.Value = 0 Or Me.txtFinalTotalDue.Value < 0 Then
            Me.txtBalanceDueDate.Visible() = False
            Me.Label162.Visible() = False
        Else
            Me.Label162.Visible() = True
            Me.txtBalanceDueDate.Visible() = True
        End If

    End Sub


End Class
