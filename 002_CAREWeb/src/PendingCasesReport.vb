' Builds a pending-cases section report that shades a detail row yellow when its days pending
' reach a threshold. The threshold comes from the report parameter _PendingDaysHighlight. It is
' copied into a calculated field on every record fetch. Detail_Format then reads it back through
' txtPendingDaysHighlight and compares it with txtDaysPending to colour seven detail text boxes.
Imports GrapeCity.ActiveReports
Public Class PendingCasesReport
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub PendingCasesReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        ' The field is registered once, before any FetchData call assigns its value per record.
        Me.Fields.Add("PendingDaysHighlight")
    End Sub

    Private Sub PendingCasesReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        Me.Fields("PendingDaysHighlight").Value = Me.Parameters("_PendingDaysHighlight").Value
    End Sub

	Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
		Dim pendingDays As Integer = Convert.ToInt32(Utilities.ReplaceValue(Utilities.DefaultIfEmpty(Me.txtDaysPending.Value, ""), "", 0))
		Dim pendingDaysHighlight As Integer = Convert.ToInt32(Utilities.ReplaceValue(Utilities.DefaultIfEmpty(Me.txtPendingDaysHighlight.Value, ""), "", 0))

		' The comparison is inclusive: with a threshold of 30, a row with 30 days turns yellow and
		' one with 29 stays white.
		If pendingDays >= pendingDaysHighlight Then
			txtApplicationReceived.BackColor = System.Drawing.Color.Yellow
			txtCaseNumber.BackColor = System.Drawing.Color.Yellow
			txtCompletedDate.BackColor = System.Drawing.Color.Yellow
			txtDaysPending.BackColor = System.Drawing.Color.Yellow
			txtFamilyID.BackColor = System.Drawing.Color.Yellow
			txtPrimaryParentName.BackColor = System.Drawing.Color.Yellow
			txtProgram.BackColor = System.Drawing.Color.Yellow
		Else
			txtApplicationReceived.BackColor = System.Drawing.Color.White
			txtCaseNumber.BackColor = System.Drawing.Color.White
			txtCompletedDate.BackColor = System.Drawing.Color.White
			txtDaysPending.BackColor = System.Drawing.Color.White
			txtFamilyID.BackColor = System.Drawing.Color.White
			txtPrimaryParentName.BackColor = System.Drawing.Color.White
			txtProgram.BackColor = System.Drawing.Color.White
		End If
	End Sub
End Class
