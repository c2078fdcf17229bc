' Builds an ActiveReports family fee statement, with the logo loaded once and totals and
' visibility worked out per record. ReportStart reads the logo bytes before any data is fetched.
' DataInitialize registers the calculated fields. FetchData fills those fields for each record and
' turns the stored bytes into the logo image. The Format handlers then show or hide labels from
' the values bound into the group sections.
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Extensibility
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Extensibility.Rendering
Imports GrapeCity.Data

Imports GrapeCity.ActiveReports.Export
Imports System.IO
Imports CAREData

Public Class FamilyFeeStatementReport_WellaTec
    ''' <summary>
    ''' Holds the logo bytes loaded in ReportStart. It stays Nothing when the procedure returns no
    ''' rows, and FetchData then shows no logo.
    ''' </summary>
    Private imageByte() As Byte

    ''' <summary>
    ''' These fields are not supplied by the data source, so they must exist before FetchData
    ''' assigns them for each record.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_WellaTec_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("FinalTotalDue")
        Me.Fields.Add("TotalAmountDueIDF")
        Me.Fields.Add("DueDate")
        Me.Fields.Add("AgencyCityStZip")


    End Sub



    Private Sub FamilyFeeStatementReport_WellaTec_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Fields("AgencyPhone").Value)
        Fields("FamilyName").Value = UCase(Fields("FamilyName").Value)
        Dim StartDateChar
        Dim StopDateChar
        StartDateChar = Fields("StatementStart").Value
        StopDateChar = Fields("StatementStop").Value
        ' A missing or DBNull date becomes empty text, so a statement without a stop date reads
        ' "From <start> To ".
        StartDateChar = If(StartDateChar Is Nothing = True Or StartDateChar Is DBNull.Value = True, "", Date.Parse(StartDateChar).ToShortDateString)
        StopDateChar = If(StopDateChar Is Nothing = True Or StopDateChar Is DBNull.Value = True, "", Date.Parse(StopDateChar).ToShortDateString)
        Fields("StatementPeriod").Value = "From " & StartDateChar & " To " & StopDateChar
        Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, True)
        ' A negative result means a credit. FinalTotalDue keeps the sign, while the amount due is
        ' floored at zero: prior 20 and current -50 give -30 and 0.
        Fields("FinalTotalDue").Value = Fields("PriorTotal").Value + Fields("CurrentTotal").Value
        If Fields("FinalTotalDue").Value < 0 Then
            Fields("TotalAmountDueIDF").Value = 0
        Else
            Fields("TotalAmountDueIDF").Value = Fields("FinalTotalDue").Value
        End If
        Fields("DueDate").Value = Parameters("_DueDate").Value
        Fields("AgencyCityStZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZip").Value, True)
        ' The image is built only on the first record that finds the control empty. The length
        ' check skips empty or one-byte values.
        If LogoImage.Image Is Nothing AndAlso imageByte IsNot Nothing AndAlso imageByte.Length > 1 Then
            Dim ms As MemoryStream = New MemoryStream(imageByte)
            Dim logo As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
            LogoImage.Image = logo
        End If

        ' Convert.ToString yields an empty string for Nothing or DBNull, so a null text hides its
        ' box just as an empty one does.
        txtRemarksSection.Visible = Not Convert.ToString(Fields("RemarksSection").Value) = ""
        txtRemittanceInstructions.Visible = Not Convert.ToString(Fields("RemittanceInstructions").Value) = ""
        txtTearOffComments.Visible = Not Convert.ToString(Fields("TearOffComments").Value) = ""
    End Sub


    ''' <summary>
    ''' Reads the bound text box rather than the field, choosing the credit label for a negative
    ''' total.
    ''' </summary>
    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        If txtFinalTotalDue.Value < 0 Then
            lblCredit.Visible = True
            lblTotalAmnt.Visible = False
        Else
            lblCredit.Visible = False
            lblTotalAmnt.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' A group value of 1 shows the prior-total controls and 2 the current-total ones. Any other
    ''' value hides all four.
    ''' </summary>
    Private Sub DetailTypeFooter_Format(sender As Object, e As EventArgs) Handles DetailTypeFooter.Format
        lblPriorTotal.Visible = txtDetailTypeFooter.Value = 1
        lblCurrentTotal.Visible = txtDetailTypeFooter.Value = 2
        txtPriorTotal.Visible = txtDetailTypeFooter.Value = 1
        txtCurrentTotal.Visible = txtDetailTypeFooter.Value = 2

    End Sub

    Private Sub DetailTypeHeader_Format(sender As Object, e As EventArgs) Handles DetailTypeHeader.Format
        lblPriorCharges.Visible = txtDetailTypeHeader.Value = 1
        lblNewCharges.Visible = txtDetailTypeHeader.Value = 2
    End Sub

    ''' <summary>
    ''' Only the first column of the first row of the first table is taken as the logo.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_WellaTec_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim db As New DatabaseUtilities()
        Dim ds As DataSet
        ds = db.ExecuteProcedureReturnDataSet("srptFamilyFeeStatement_AgencyLogo")
        If ds.Tables(0).Rows.Count > 0 Then
            imageByte = CType(ds.Tables(0).Rows(0)(0), Byte())
        End If
    End Sub


End Class
