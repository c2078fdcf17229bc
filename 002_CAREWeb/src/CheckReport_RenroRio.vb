' Prints checks, voiding any header that repeats the previous header's check number and duplicate
' value by hiding payee and amount fields and showing a void label. Report parameters read at
' ReportStart decide whether the check number prints and whether stub detail columns appear.
Partial Public Class CheckReport_RenroRio
    ''' <summary>
    ''' Both start at 0, so a first header with check number 0 and duplicate value 0 is voided.
    ''' </summary>
    Private currentCheckNumber As Integer = 0
    Private duplicateValue As Short = 0
    Private printCheckNumber As Boolean
    Private checkFormat As Integer
    Private checkStubFormat As Integer


    Private Sub DuplicateValueHeader_Format(sender As Object, e As EventArgs) Handles DuplicateValueHeader.Format
        ' Example: check 105 with duplicate value 0 followed by 105 with 0 is voided, while 105
        ' followed by 105 with duplicate value 1 prints.
        If txtCheckNumber.Value = currentCheckNumber And txtDuplicateValue.Value = duplicateValue Then
            txtStringTotal.Visible = False
            txtCheckDate.Visible = False
            txtCheckNumber.Visible = False
            txtCheckTotal.Visible = False
            txtPayTo.Visible = False
            txtPayToAddress.Visible = False
            txtPayToCityStateZip.Visible = False
            txtPayToName.Visible = False
            lblVoid.Visible = True
        Else
            txtStringTotal.Visible = True
            txtCheckDate.Visible = True
            ' Visible only when the _PrintCheckNumber parameter is set.
            txtCheckNumber.Visible = printCheckNumber
            txtCheckTotal.Visible = True
            txtPayTo.Visible = True
            txtPayToAddress.Visible = True
            txtPayToCityStateZip.Visible = True
            txtPayToName.Visible = True
            lblVoid.Visible = False
            ' Only a printed header updates the remembered pair, so consecutive repeats all stay
            ' void.
            currentCheckNumber = txtCheckNumber.Value
            duplicateValue = txtDuplicateValue.Value
        End If
    End Sub


    Private Sub CheckReport_RenroRio_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        checkFormat = Parameters("_CheckFormat").Value
        checkStubFormat = Parameters("_CheckStubFormat").Value
        printCheckNumber = Parameters("_PrintCheckNumber").Value

        ' Any stub format other than 0 hides the unit, rate, rate-type and care-time columns.
        Dim PrintStubDetail As Boolean = (checkStubFormat = 0)
        lblDescription.Visible = PrintStubDetail
        lblUnits.Visible = PrintStubDetail
        txtUnits.Visible = PrintStubDetail
        lblUnitsAtRate.Visible = PrintStubDetail
        lblRate.Visible = PrintStubDetail
        txtRate.Visible = PrintStubDetail
        lblRateType.Visible = PrintStubDetail
        txtRateType.Visible = PrintStubDetail
        lblCareTime.Visible = PrintStubDetail
        txtCareTime.Visible = PrintStubDetail
    End Sub
End Class
