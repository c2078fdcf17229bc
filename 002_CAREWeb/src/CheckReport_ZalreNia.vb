' Prints checks as a section report. At report start it reads three parameters: it keeps the
' check-number flag and shows the stub detail fields only when the stub format is 0. Each time the
' group header formats, it compares the row's check number and duplicate value with the last pair
' printed. A repeated pair hides the payee, amount and date and shows the void label; a new pair
' shows them and is recorded.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Export.Text
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class CheckReport_ZalreNia
    ''' <summary>
    ''' These two fields hold the last pair printed. Because they start at 0, a first row with check
    ''' number 0 and duplicate value 0 prints as void.
    ''' </summary>
    Dim currentCheckNumber As Integer = 0
    Dim duplicateValue As Short = 0
    Dim printCheckNumber As Boolean
    Dim checkFormat As Integer
    Dim checkStubFormat As Integer
    Private Sub DuplicateValueHeader_Format(sender As Object, e As EventArgs) Handles DuplicateValueHeader.Format
        ' The non-negotiable label follows the direct-deposit value in both the void and normal
        ' branches.
        lblNonNegotiable.Visible = CType(txtDirectDeposit.Value, Boolean)

        ' For example, 1001/0 followed by 1001/0 prints void the second time, while 1001/0
        ' followed by 1001/1 prints normally.
        If txtCheckNumber.Value = currentCheckNumber And txtDuplicateValue.Value = duplicateValue Then
            txtStringTotal.Visible = False
            txtCheckDate.Visible = False
            txtCheckNumber.Visible = False
            txtCheckTotal.Visible = False
            txtPayToName.Visible = False
            txtPayToAddress.Visible = False
            txtPayToCityStateZip.Visible = False
            lblVoid.Visible = True
        Else
            txtStringTotal.Visible = True
            txtCheckDate.Visible = True
            ' The check number's visibility follows the _PrintCheckNumber parameter read at report
            ' start.
            txtCheckNumber.Visible = printCheckNumber
            txtCheckTotal.Visible = True
            txtPayToName.Visible = True
            txtPayToAddress.Visible = True
            txtPayToCityStateZip.Visible = True
            lblVoid.Visible = False

            ' The pair is recorded only here, so every consecutive repeat of the pair stays void.
            currentCheckNumber = CType(txtCheckNumber.Value, Integer)
            duplicateValue = CType(txtDuplicateValue.Value, Short)
        End If
    End Sub

    Private Sub CheckReport_ZalreNia_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        checkFormat = CType(Me.Parameters("_CheckFormat").Value, Integer)
        checkStubFormat = CType(Me.Parameters("_CheckStubFormat").Value, Integer)
        printCheckNumber = CType(Me.Parameters("_PrintCheckNumber").Value, Boolean)

        ' If Stub Format 0 = Details; 1 = Summary/No Details
        Dim showDetail As Boolean = (checkStubFormat = 0)
        Me.lblDescription.Visible = showDetail
        Me.lblUnits.Visible = showDetail
        Me.txtUnits.Visible = showDetail
        Me.lblUnitsAtRate.Visible = showDetail
        Me.lblRate.Visible = showDetail
        Me.txtRate.Visible = showDetail
        Me.lblRateType.Visible = showDetail
        Me.txtRateType.Visible = showDetail
        Me.lblCareTime.Visible = showDetail
        Me.txtCareTime.Visible = showDetail
    End Sub

End Class
