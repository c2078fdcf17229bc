' Lays out printed checks. ReportStart reads the report parameters into fields once and hides the
' unit, rate and care-time columns unless the stub format is 0. Each formatted header's check
' number and duplicate value are compared with the last pair shown: a repeat shows only VOID,
' while a new pair is shown in full and remembered.
Imports GrapeCity.ActiveReports.Document

Public Class CheckReport
    Private Sub DuplicateValueHeader_Format(sender As Object, e As EventArgs) Handles DuplicateValueHeader.Format
        lblNonNegotiable.Visible = txtDirectDeposit.Value

        ' Both fields start at 0, so a first header whose check number and duplicate value are
        ' both 0 counts as a repeat.
        If txtCheckNumber.Value = currentCheckNumber And txtDuplicateValue.Value = duplicateValue Then
            txtStringTotal.Visible = False
            txtCheckDate.Visible = False
            txtCheckNumber.Visible = False
            txtCheckTotal.Visible = False
            txtCheckTotal_LANTEMEX.Visible = False
            txtPayTo.Visible = False
            txtPayToAddress.Visible = False
            txtPayToCityStateZip.Visible = False
            txtPayToName.Visible = False
            lblVoid.Visible = True
        Else
            txtStringTotal.Visible = True
            txtCheckDate.Visible = True
            txtCheckNumber.Visible = printCheckNumber
            txtCheckTotal.Visible = checkStubFormat <> 1
            ' Stub format 1 shows the alternate total box, and any other format shows
            ' txtCheckTotal.
            txtCheckTotal_LANTEMEX.Visible = checkStubFormat = 1
            txtPayTo.Visible = True
            txtPayToAddress.Visible = True
            txtPayToCityStateZip.Visible = True
            txtPayToName.Visible = True
            lblVoid.Visible = False

            ' Only shown pairs are recorded, so a run of repeats is compared against its first
            ' check.
            currentCheckNumber = txtCheckNumber.Value
            duplicateValue = txtDuplicateValue.Value
        End If
    End Sub

    ''' <summary>
    ''' These values carry over between header Format events for the whole report run.
    ''' </summary>
    Dim currentCheckNumber As Integer = 0
    Dim duplicateValue As Int16 = 0

    Dim printCheckNumber As Boolean
    Dim checkFormat As Integer
    Dim checkStubFormat As Integer
    Private Sub CheckReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        checkFormat = Parameters("_CheckFormat").Value
        checkStubFormat = Parameters("_CheckStubFormat").Value
        printCheckNumber = Parameters("_PrintCheckNumber").Value

        Dim detailVisibility As Boolean = checkStubFormat = 0

        lblDescription.Visible = detailVisibility
        lblUnits.Visible = detailVisibility
        txtUnits.Visible = detailVisibility
        lblUnitsAtRate.Visible = detailVisibility
        lblRate.Visible = detailVisibility
        txtRate.Visible = detailVisibility
        lblRateType.Visible = detailVisibility
        txtRateType.Visible = detailVisibility
        lblCareTime.Visible = detailVisibility
        txtCareTime.Visible = detailVisibility
    End Sub
End Class
