' Builds a family fee statement as a section report. DataInitialize registers the calculated
' fields, and FetchData fills them for each record: formatted addresses and phone, the statement
' period, a total taken from Balance, the due date and comments from report parameters, and a logo
' decoded from image bytes. The Format handlers for the payment plan section and the family footer
' then set visibility and labels. The plan section and the footer's plan lines appear only when a
' payment plan date exists and the start date falls before it. The footer adds prior and current
' charges, then labels the result as an amount due or a credit.
Imports GrapeCity.ActiveReports.Export.Word.Section
Imports System.Web.Configuration
Imports GrapeCity.ActiveReports.Document.Section
Imports System.IO
Imports System.Drawing

Public Class FamilyFeeStatementReport_TALREVAN_old

    ' Use this section for your event handlers and other procedures.
    Private Sub PPlan_Format(sender As Object, e As EventArgs) Handles PPlan.Format

        ' Everything starts hidden, so a record with no plan date, or a plan date on or before the
        ' start date, shows no plan section.
        Sections("PPlan").Visible = False
        lblPPlan.Visible = False
        lblPPVerbage.Visible = False

        Dim ppDate As String = ""
        ppDate = Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString

        If ppDate = "" Then
        Else
            If Date.Parse(CStr(txtStartDate.Value)).Date < Date.Parse(CStr(Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, Date.Now.Date))).Date Then
                Sections("PPlan").Visible = True
                lblPPlan.Visible = True
                lblPPVerbage.Visible = True
                ' Uses prior charges when they are positive and otherwise the plan charges, so
                ' prior 0 and charges 120 reads "$120.00".
                lblPPVerbage.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " &
                    FormatCurrency(IIf(txtPriorCharges_PPlan.Value > 0, txtPriorCharges_PPlan.Value, Utilities.DefaultIfEmpty(txtCharges_PPlan.Value, 0))) & " to $0 by " & txtPaymentPlanDate.Value & "."
            End If


        End If
    End Sub
    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format

        ' Empty values count as 0. For example, prior 50 plus current -80 gives -30, which takes
        ' the credit branch below.
        txtFinalTotalDue.Value = Utilities.DefaultIfEmpty(txtFinalPriorCharges.Value, 0) + Utilities.DefaultIfEmpty(txtFinalCurrentCharges.Value, 0)

        ' The balance due date and Label162 are shown only when something is actually owed.
        If txtFinalTotalDue.Value = 0 Then
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = False
            Label162.Visible = False
        ElseIf txtFinalTotalDue.Value < 0 Then
            lblAmountDue.Value = "Credit Balance:"
            txtBalanceDueDate.Visible = False
            Label162.Visible = False
        Else
            lblAmountDue.Value = "Total Amount Due:"
            txtBalanceDueDate.Visible = True
            Label162.Visible = True

        End If

        Dim ppDate As String = Utilities.DefaultIfEmpty(txtPaymentPlanDate.Value, "").ToString

        ' Returning here also skips parsing an empty plan date below.
        If ppDate = "" Then
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPDueDate.Visible = False
            Return
        End If

        ' This is the same start-before-plan test as PPlan_Format, so the footer plan lines match
        ' the plan section's visibility.
        If Date.Parse(CStr(txtStartDate.Value)).Date < (Date.Parse(CStr(txtPaymentPlanDate.Value)).Date) Then

            lblPPAmount.Visible = True
            lblPPAmountLine.Visible = True

            ' The plan due date appears only while prior charges are still positive.
            If txtFinalPriorCharges.Value > 0 Then
                txtPPDueDate.Value = txtPaymentPlanDate.Value
                txtPPDueDate.Visible = True
                lblPPDueDate.Visible = True
            Else
                txtPPDueDate.Visible = False
                lblPPDueDate.Visible = False
            End If
        Else
            lblPPAmount.Visible = False
            lblPPAmountLine.Visible = False
            txtPPDueDate.Visible = False
            lblPPDueDate.Visible = False

        End If


    End Sub

    ''' <summary>
    ''' DataInitialize runs before any FetchData, so these calculated fields exist by the time
    ''' FetchData assigns them.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_TALREVAN_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("StatementPeriod") 'add fields we will display/calculate
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("DueDate")
        Me.Fields.Add("Comments")
        Me.Fields.Add("Total")
        Me.Fields.Add("AgencyCityStZip")
    End Sub


    Private Sub FamilyFeeStatementReport_TALREVAN_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Me.Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZip").Value, True)
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

        Dim sDate As Object = Me.Fields("StatementStart").Value
        Dim eDate As Object = Me.Fields("StatementStop").Value

        ' A null or DBNull date becomes an empty string, so a missing stop date leaves the period
        ' ending in "To ".
        sDate = If(sDate Is Nothing Or sDate Is System.DBNull.Value, "", Date.Parse(CStr(sDate)).ToShortDateString)
        eDate = If(eDate Is Nothing Or eDate Is System.DBNull.Value, "", Date.Parse(CStr(eDate)).ToShortDateString)

        Me.Fields("StatementPeriod").Value = "From " & sDate & " To " & eDate

        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZip").Value, True)
        Me.Fields("FamilyName").Value = Me.Fields("FamilyName").Value.ToString.ToUpper

        Me.Fields("Total").Value = Utilities.DefaultIfEmpty(Me.Fields("Balance").Value, 0)
        ' The due date and comments come from report parameters, so every record gets the same
        ' values.
        Me.Fields("DueDate").Value = Me.Parameters("_DueDate").Value
        Me.Fields("Comments").Value = Me.Parameters("_Comments").Value

        Me.Fields("AgencyCityStZip").Value = Me.Fields("AgencyCityStZip").Value

        If Me.Fields("Image") IsNot Nothing Then
            If Me.Fields("Image").Value IsNot DBNull.Value Then
                Dim img As Image
                Dim st As Byte() = CType(Me.Fields("Image").Value, Byte())
                ' The logo is replaced only when there is more than one byte; otherwise the
                ' control keeps whatever image it already had.
                If st.Length > 1 Then
                    img = Image.FromStream(New MemoryStream(st))
                    Me.LogoImage.Image = img
                End If
            End If
        End If

    End Sub


End Class
