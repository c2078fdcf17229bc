' Sets up the program-name footer each time it formats: it picks one of two memo boxes from report
' parameters and checkboxes, shows or hides the paid-by fee controls based on the registration
' fee, and fills the memo subreport from a stored procedure.
Imports System.Data.SqlClient
Imports CAREData

Partial Public Class CertificateFamilyReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub ProgramNameFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ProgramNameFooter.Format

        'Dratarex modification 5/2014
        'Rate for Family Child Care
        If (Me.Parameters("_RateExceedsRMR").Value) Then
            ' Exactly one memo box ends up visible in every branch; here the above-RMR checkbox
            ' decides which.
            Me.txtMemo.Visible = Not chkAboveRMR.Checked
            Me.txtMemoOverRMR.Visible = chkAboveRMR.Checked
        Else
            ' Co-pay is only checked when the rate does not exceed RMR, so the RMR flag wins if
            ' both are set.
            If (Me.Parameters("_NonZeroCoPay").Value) Then
                Me.txtMemo.Visible = Not chkNonZeroCoPay.Checked
                Me.txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
            Else
                Me.txtMemo.Visible = True
                Me.txtMemoOverRMR.Visible = False
            End If
        End If
        'hide Dratarex custom fees if they are $0.00
        If DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
            ' Hidden here; footers with a non-zero fee set them back to visible.
            Me.lblPaidByAgency.Visible = False
            Me.chkPaidByAgency.Visible = False
            Me.lblPaidByParent.Visible = False
            Me.chkPaidByParent.Visible = False
        Else
            Me.lblPaidByAgency.Visible = True
            Me.chkPaidByAgency.Visible = True
            Me.lblPaidByParent.Visible = True
            Me.chkPaidByParent.Visible = True
        End If

        ' Memo text
        Dim params As New List(Of SqlParameter)
        ' Asks for the memo text with the amendment flag false.
        params.Add(New SqlParameter("@criAmendment", False))
        ' A new subreport and data set are built on every footer format.
        subText.Report = New CertificateReport_Text With {
            .DataSource = (New DatabaseUtilities).ExecuteProcedureReturnDataSet("srptCertificate_Text", params.ToArray),
            .DataMember = "TableName"
        }

    End Sub

End Class
