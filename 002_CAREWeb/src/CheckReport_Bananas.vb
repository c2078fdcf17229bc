''' <summary>
''' Formats a check report by adding a per-record DuplicateValuePlusStub field and reading the check
''' and stub parameters once at report start. A stub format of 0 shows the unit, rate and care-time
''' detail controls, and any other value hides them for the whole run. The header and the footer
''' each keep their own last-seen check number and compare it with txtCheckNumber on even pages. The
''' header uses this to mark VOID pages and the footer to show the check total; an empty check
''' number counts as 0.
''' </summary>
Public Class CheckReport_Bananas
    Dim currentCheckNumber As Integer = 0
    Dim currentCheckNumberFooter As Integer = 0
    Dim duplicateValue As Int16 = 0
    Dim printCheckNumber As Boolean
    Dim checkFormat As Integer
    Dim checkStubFormat As Integer
    Dim showDetail As Boolean
    Dim countDetailLines As Integer = 0

    Private Sub CheckReport_Bananas_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The field has to exist before FetchData runs, which fills it for every record.
        Me.Fields.Add("DuplicateValuePlusStub")
    End Sub

    Private Sub CheckReport_Bananas_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Combines the two column values with the + operator on each fetched record.
        Me.Fields("DuplicateValuePlusStub").Value = Me.Fields("DuplicateValue").Value + Me.Fields("Stub").Value
    End Sub

    Private Sub CheckReport_Bananas_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        checkFormat = Parameters("_CheckFormat").Value
        checkStubFormat = Parameters("_CheckStubFormat").Value
        printCheckNumber = Parameters("_PrintCheckNumber").Value
        ' showDetail is True only when the stub format is 0; a format of 1, for example, hides
        ' every control listed below.
        showDetail = checkStubFormat = 0
        lblDescription.Visible = showDetail
        lblUnits.Visible = showDetail
        txtUnits.Visible = showDetail
        lblUnitsAtRate.Visible = showDetail
        lblRate.Visible = showDetail
        txtRate.Visible = showDetail
        lblRateType.Visible = showDetail
        txtRateType.Visible = showDetail
        lblCareTime.Visible = showDetail
        txtCareTime.Visible = showDetail
    End Sub

    Private Sub DuplicateValueHeader_Format(sender As Object, e As EventArgs) Handles DuplicateValueHeader.Format
        txtCheckNumber.Visible = printCheckNumber

        ' Payee and amount fields are switched on only when the page counter is 1; other pages
        ' just clear the VOID label.
        If txtPageCounter.Value = 1 Then
            txtPayTo.Visible = True
            txtPayToAddress.Visible = True
            txtPayToCityStateZip.Visible = True
            txtPayToName.Visible = True
            txtStringTotal.Visible = True
            txtCheckDate.Visible = True
            txtCheckTotal.Visible = True
            txtProgram.Visible = True
            ' Page 2 with check 1005, after 1004 was recorded, shows VOID and records 1005, so a
            ' later even page of check 1005 is not voided again.
            If (Me.PageNumber Mod 2 = 0) And currentCheckNumber <> Utilities.DefaultIfEmpty(txtCheckNumber.Value, 0) Then
                lblVoid.Visible = True
                txtPayTo.Visible = False
                txtPayToAddress.Visible = False
                txtPayToCityStateZip.Visible = False
                txtPayToName.Visible = False
                txtStringTotal.Visible = False
                txtCheckDate.Visible = False
                txtCheckTotal.Visible = False
                txtProgram.Visible = False
                currentCheckNumber = txtCheckNumber.Value
            End If
            ' A last-page value of 1 overrides the void and restores the payee and amount fields.
            If txtLastpage.Value = 1 Then
                lblVoid.Visible = False
                txtPayTo.Visible = True
                txtPayToAddress.Visible = True
                txtPayToCityStateZip.Visible = True
                txtPayToName.Visible = True
                txtStringTotal.Visible = True
                txtCheckDate.Visible = True
                txtCheckTotal.Visible = True
                txtProgram.Visible = True
            End If
        Else
            lblVoid.Visible = False
        End If
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        countDetailLines += 1
        ' Shown only for stub format 0 and for records whose IsDummyRecord value is not 1.
        lblUnitsAtRate.Visible = showDetail And Not (txtIsDummyRecord.Value = 1)
    End Sub

    Private Sub DuplicateValuePlusStubFooter_Format(sender As Object, e As EventArgs) Handles DuplicateValuePlusStubFooter.Format
        If (Me.PageNumber Mod 2 = 0) And currentCheckNumberFooter <> Utilities.DefaultIfEmpty(txtCheckNumber.Value, 0) Then
            lblCheckTotal.Visible = True
            txtFinalTotal.Visible = True
        Else
            ' Otherwise the total shows only when the page counter equals the last-page value.
            lblCheckTotal.Visible = IIf(txtPageCounter.Value = txtLastpage.Value, True, False)
            txtFinalTotal.Visible = IIf(txtPageCounter.Value = txtLastpage.Value, True, False)
        End If
        ' Even pages show the total when the check number differs from the previous one.
        If (Me.PageNumber Mod 2 = 0) And currentCheckNumberFooter <> Utilities.DefaultIfEmpty(txtCheckNumber.Value, 0) Then
            lblCheckTotal.Visible = True
            txtFinalTotal.Visible = True
        End If
        ' Updated after both visibility tests, so those tests compare against the previous check's
        ' number.
        If currentCheckNumberFooter <> txtCheckNumber.Value Then
            currentCheckNumberFooter = Utilities.DefaultIfEmpty(txtCheckNumber.Value, 0)
        End If
    End Sub
End Class
