' Computes display fields for each record of a certificate section report and binds a text
' subreport when the report starts. The FetchData handler runs per record and derives age,
' formatted phones, address lines, co-pay flags, comment text, the logo image and signature bytes
' from the raw fields. The ReportStart handler fills the subreport from a stored procedure whose
' amendment parameter is False.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports
Imports System.IO

Partial Public Class CertificateReport_ZenvoTra
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub CertificateReport_ZenvoTra_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        'Calculate Child's Age
        If Me.Fields.Item("BirthDate").Value IsNot DBNull.Value Then Me.Fields.Item("ChildAge").Value = Utilities.CalculateAge(CDate(Me.Fields.Item("BirthDate").Value)) Else Me.Fields.Item("ChildAge").Value = ""

        'Format P1 Fields
        Me.Fields.Item("ProviderPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields.Item("ProviderPhone").Value, ""))
        ' The parent's home phone, not the work phone, feeds ParentPhoneFormatted.
        Me.Fields.Item("ParentPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields.Item("ParentHomePhone").Value, ""))
        ' The extension suffix is added only when the extension is not DBNull, so an empty-string
        ' extension still yields a trailing " ext. ".
        If Me.Fields.Item("ParentWorkPhoneExtension").Value IsNot DBNull.Value Then
            Me.Fields.Item("ParentWorkPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields.Item("ParentWorkPhone").Value, "")) & " ext. " & Me.Fields.Item("ParentWorkPhoneExtension").Value
        Else
            Me.Fields.Item("ParentWorkPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields.Item("ParentWorkPhone").Value, ""))
        End If
        Me.Fields.Item("SpecialistsPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields.Item("SpecialistPhone").Value, ""))
        Me.Fields.Item("AgencyPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields.Item("AgencyPhone").Value, ""))
        ' Joins the two address lines with one space, so an empty second line leaves a trailing
        ' space.
        Me.Fields.Item("ProviderAddress").Value = Me.Fields.Item("ProviderAddress1").Value & " " & Me.Fields.Item("ProviderAddress2").Value
        Me.Fields.Item("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields.Item("ProviderCity").Value, Me.Fields.Item("ProviderState").Value, Me.Fields.Item("ProviderZipCode").Value, False)
        ' CoPayYes and CoPayNo both come from the same CoPay value, so for a boolean value exactly
        ' one of them is True.
        Me.Fields.Item("CoPayYes").Value = (Me.Fields.Item("CoPay").Value = True)
        Me.Fields.Item("CoPayNo").Value = (Me.Fields.Item("CoPay").Value = False)
        If Me.Fields.Item("Memo").Value IsNot DBNull.Value Then
            Me.Fields.Item("Comment").Value = "Comments:  " & Me.Fields.Item("Memo").Value
        Else
            Me.Fields.Item("Comment").Value = "Comments:"
        End If

        'set report image with the image data from database
        If Me.Fields.Item("Image") IsNot Nothing AndAlso Me.Fields.Item("Image").Value IsNot DBNull.Value Then
            Dim data As Byte() = CType(Me.Fields.Item("Image").Value, Byte())
            ' Arrays of zero or one byte are skipped, and LogoImage then keeps whatever image an
            ' earlier record set.
            If (data.Length > 1) Then
                ' The stream is left open because GDI+ needs the source stream for the image's
                ' lifetime.
                Dim ms As MemoryStream = New MemoryStream(data)
                Dim bm As System.Drawing.Image = System.Drawing.Image.FromStream(ms)
                LogoImage.Image = bm
            End If
        End If

        'Set Signature
        If Me.Fields.Item("AgencyRepImage").Value IsNot DBNull.Value Then
            ' Strips the PNG data-URL prefix so that only the base64 payload is decoded; values
            ' without the prefix are decoded unchanged.
            Me.Fields.Item("Signature").Value = Convert.FromBase64String(Me.Fields.Item("AgencyRepImage").Value.ToString().Replace("data:image/png;base64,", ""))
        Else
            ' Clears the signature so that a record without one shows no image.
            Me.Fields.Item("Signature").Value = Nothing
        End If
    End Sub

    Private Sub CertificateReport_ZenvoTra_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim db As New CAREData.DatabaseUtilities
        Dim plParams As New List(Of SqlParameter)
        'set text data source
        plParams.Add(New SqlParameter("@criAmendment", False))
        Me.subText.Report = New CertificateReport_Text()
        ' DataMember below picks the table named "TableName" from the returned DataSet.
        Me.subText.Report.DataSource = db.ExecuteProcedureReturnDataSet("srptCertificate_Text", plParams.ToArray())
        Me.subText.Report.DataMember = "TableName"
    End Sub

    Private Sub ScheduleIDFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScheduleIDFooter.Format

    End Sub
End Class
