' Prints checks through an ActiveReports layout. ReportStart reads the report parameters first,
' which sets stub column visibility and whether check numbers print. Each DuplicateValueHeader
' format then compares the row's check number and duplicate value with the last printed pair and
' voids repeats.
Imports GrapeCity.ActiveReports

Partial Public Class CheckReport_RenroRio_2
    ''' <summary>
    ''' These fields hold the last printed check number and duplicate value. Both start at 0, so a
    ''' first header with 0 and 0 is also voided.
    ''' </summary>
    Private currentCheckNumber As Integer = 0
    Private duplicateValue As Int16 = 0
    Private printCheckNumber As Boolean
    Private checkFormat As Integer
    Private checkStubFormat As Integer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub DuplicateValueHeader_Format(sender As Object, e As EventArgs) Handles DuplicateValueHeader.Format
        ' For example, after check 1001 with duplicate value 2 prints, another 1001/2 header hides
        ' every payee and amount field and shows only lblVoid.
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
            Return
        End If

        txtStringTotal.Visible = True
        txtCheckDate.Visible = True
        txtCheckNumber.Visible = printCheckNumber
        txtCheckTotal.Visible = True
        txtPayTo.Visible = True
        txtPayToAddress.Visible = True
        txtPayToCityStateZip.Visible = True
        txtPayToName.Visible = True
        lblVoid.Visible = False

        ' Only a printed header updates the remembered pair, so consecutive repeats all stay
        ' voided.
        currentCheckNumber = txtCheckNumber.Value
        duplicateValue = txtDuplicateValue.Value
    End Sub

    Private Sub CheckReport_RenroRio_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        checkFormat = Me.Parameters("_CheckFormat").Value
        checkStubFormat = Me.Parameters("_CheckStubFormat").Value
        printCheckNumber = Me.Parameters("_PrintCheckNumber").Value

        ' The stub detail labels and values show only when _CheckStubFormat is 0.
        Dim checkStubNotVisible As Boolean = (checkStubFormat = 0)

        lblDescription.Visible = checkStubNotVisible
        lblUnits.Visible = checkStubNotVisible
        txtUnits.Visible = checkStubNotVisible
        lblUnitsAtRate.Visible = checkStubNotVisible
        lblRate.Visible = checkStubNotVisible
        txtRate.Visible = checkStubNotVisible
        lblRateType.Visible = checkStubNotVisible
        txtRateType.Visible = checkStubNotVisible
        lblCareTime.Visible = checkStubNotVisible
        txtCareTime.Visible = checkStubNotVisible
    End Sub

End Class
