' Picks which memo text box appears in the provider footer from report parameters and checkbox
' states, and shows the paid-by controls only when registration materials are nonzero.
Imports GrapeCity.ActiveReports
Imports System.Drawing.Printing

Partial Public Class CertificateReport_Default_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

	Private Sub ProviderIDFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ProviderIDFooter.Format

		' The over-RMR parameter is checked before the co-pay one, and each swaps the two memos on
		' its own checkbox, so exactly one memo is ever visible.
		If Me.Parameters("_RateExceedsRMR").Value Then
			txtMemo.Visible = Not chkAboveRMR.Checked
			txtMemoOverRMR.Visible = chkAboveRMR.Checked
		ElseIf Me.Parameters("_NonZeroCoPay").Value Then
			txtMemo.Visible = Not chkNonZeroCoPay.Checked
			txtMemoOverRMR.Visible = chkNonZeroCoPay.Checked
		Else
			' With neither parameter set, the standard memo shows.
			txtMemo.Visible = True
			txtMemoOverRMR.Visible = False
		End If

		' Hide Paid By Parent/Paid By Agency fields if zero registration meterials
		If Utilities.DefaultIfEmpty(txtRegistrationMaterials.Value, 0) = 0 Then
			lblPaidByAgency.Visible = False
			chkPaidByAgency.Visible = False
			lblPaidByParent.Visible = False
			chkPaidByParent.Visible = False
		Else
			lblPaidByAgency.Visible = True
			chkPaidByAgency.Visible = True
			lblPaidByParent.Visible = True
			chkPaidByParent.Visible = True
		End If

	End Sub

	Private Sub ScheduleTypeHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ScheduleTypeHeader.Format

	End Sub

	Private Sub ScheduleTypeFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ScheduleTypeFooter.Format

	End Sub

End Class
