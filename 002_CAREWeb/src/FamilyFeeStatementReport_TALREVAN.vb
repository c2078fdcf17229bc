' Builds a family fee statement as a section report. ReportStart runs before any row is fetched
' and reads the agency logo bytes into imageByte. DataInitialize registers the calculated fields.
' FetchData fills those fields for each row: the statement period, formatted addresses, the total
' due and the due date. FetchData also turns the logo bytes into an image and hides empty text
' boxes. The Format handlers switch labels on the group type and on a credit balance.
Imports System.IO
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports log4net
Imports log4net.Config

Public Class FamilyFeeStatementReport_TALREVAN
    ''' <summary>
    ''' Holds the logo bytes from ReportStart, and stays Nothing when the procedure returns no rows.
    ''' </summary>
    Private imageByte() As Byte
    ''' <summary>
    ''' FetchData can assign these calculated fields only after they are registered here.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_TALREVAN_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("FinalTotalDue")
        Me.Fields.Add("TotalAmountDueIDF")
        Me.Fields.Add("DueDate")
        Me.Fields.Add("AgencyCityStZip")
    End Sub

    Private Sub FamilyFeeStatementReport_TALREVAN_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Me.Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Me.Fields("AgencyPhone").Value)
        Me.Fields("FamilyName").Value = UCase(Me.Fields("FamilyName").Value) 'Changing the value of a textbox field
        Dim StartDate As Object
        Dim StopDate As Object

        StartDate = Me.Fields("StatementStart").Value
        StopDate = Me.Fields("StatementStop").Value

        ' A missing start or stop date becomes an empty string, which leaves a blank in the "From
        ' … To …" text.
        StartDate = If((StartDate Is Nothing Or StartDate Is DBNull.Value), "", DateTime.Parse(StartDate).ToShortDateString())
        StopDate = If((StopDate Is Nothing Or StopDate Is DBNull.Value), "", DateTime.Parse(StopDate).ToShortDateString())
        Me.Fields("StatementPeriod").Value = "From " & StartDate & " To " & StopDate
        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZip").Value, True)
        ' For example, a prior total of -40 and a current total of 25 give -15, which is a credit.
        ' TotalAmountDueIDF then shows 0, while FinalTotalDue keeps -15 for the footer's credit
        ' test.
        Me.Fields("FinalTotalDue").Value = Me.Fields("PriorTotal").Value + Me.Fields("CurrentTotal").Value
        'Total Amount Due
        If Me.Fields("FinalTotalDue").Value < 0 Then
            Me.Fields("TotalAmountDueIDF").Value = 0
        Else
            Me.Fields("TotalAmountDueIDF").Value = Me.Fields("FinalTotalDue").Value
        End If

        ' Every row takes the same due date from the _DueDate report parameter.
        Me.Fields("DueDate").Value = Me.Parameters("_DueDate").Value

        Me.Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZip").Value, True)

        ' A null, empty or one-byte logo is skipped, and the picture keeps its designer value. The
        ' image is built from the bytes once, on the first fetched row.
        If Me.LogoImage.Image Is Nothing AndAlso imageByte IsNot Nothing AndAlso imageByte.Length > 1 Then
            Dim agencyLogo As System.Drawing.Image = System.Drawing.Image.FromStream(New MemoryStream(imageByte))
            Me.LogoImage.Image = agencyLogo
        End If

        ' Convert.ToString turns DBNull or Nothing into an empty string, so missing text hides its
        ' box.
        Me.txtRemarksSection.Visible = (Convert.ToString(Me.Fields("RemarksSection").Value) <> "")
        Me.txtRemittanceInstructions.Visible = (Convert.ToString(Me.Fields("RemittanceInstructions").Value) <> "")
        Me.txtTearOffComments.Visible = (Convert.ToString(Me.Fields("TearOffComments").Value) <> "")
    End Sub

    ''' <summary>
    ''' The credit label replaces the amount-due label only when the total is negative. A zero total
    ''' still shows as an amount due.
    ''' </summary>
    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        'If there is a credit balance don't display 'Total Amount Due'
        If txtFinalTotalDue.Value < 0 Then
            lblCredit.Visible = True
            lblTotalAmnt.Visible = False
        Else
            lblCredit.Visible = False
            lblTotalAmnt.Visible = True
        End If
    End Sub

    Private Sub DetailTypeFooter_Format(sender As Object, e As EventArgs) Handles DetailTypeFooter.Format
        ' make visible or invisible
        lblPriorTotal.Visible = txtDetailTypeFooter.Value = 1
        lblCurrentTotal.Visible = txtDetailTypeFooter.Value = 2
        txtPriorTotal.Visible = txtDetailTypeFooter.Value = 1
        txtCurrentTotal.Visible = txtDetailTypeFooter.Value = 2
    End Sub

    Private Sub DetailTypeHeader_Format(sender As Object, e As EventArgs) Handles DetailTypeHeader.Format
        'make visible or invisible
        lblPriorCharges.Visible = txtDetailTypeHeader.Value = 1
        lblNewCharges.Visible = txtDetailTypeHeader.Value = 2
    End Sub


    Private Sub FamilyFeeStatementReport_TALREVAN_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        Dim databaseUtilites As New CAREData.DatabaseUtilities
        Dim data As DataSet
        ' This empty array means the logo procedure is called with no parameters.
        Dim params(-1) As SqlClient.SqlParameter

        data = databaseUtilites.ExecuteProcedureReturnDataSet("srptFamilyFeeStatement_AgencyLogo", params)
        If data.Tables(0).Rows.Count > 0 Then
            ' Only the first column of the first row is read as the logo bytes.
            imageByte = data.Tables(0).Rows(0)(0)
        End If

    End Sub
End Class
