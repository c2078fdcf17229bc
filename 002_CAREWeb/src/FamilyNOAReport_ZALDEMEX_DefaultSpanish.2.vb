' Builds a Spanish-language notice-of-action report for one NOA id, as an ActiveReports section
' report. ReportStart runs once before any record is read: it loads the children's schedule
' subreport and, when asked, the family fee projection subreport from stored procedures keyed by
' @criNOAID. It also sets the margins and trims sections for first-page-only output. FetchData
' then runs for each record, formatting phone and zip values, building labelled appeals contact
' strings, decoding the signature image and showing or hiding labels and sections from the
' record's values. Finally, GroupFooter5's Format handler strips line breaks from the notice text
' box before that footer is laid out.
Partial Public Class FamilyNOAReport_ZALDEMEX_DefaultSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declared WithEvents; ReportStart gives it a report and sets its visibility, or only hides
    ''' it, depending on the projection parameter.
    ''' </summary>
    Private WithEvents rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.SubReport

    Private Sub FamilyNOAReport_ZALDEMEX_DefaultSpanish_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("ZipCode").Value = Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")

        ' A leading CRLF pushes each text onto its own line below its label.
        Fields("ActionJustification").Value = vbCrLf & Fields("ActionJustification").Value
        Fields("NOAText").Value = vbCrLf & Fields("NOAText").Value

        If (Fields("OtherDistribution").Value = False) Then

            TextBox5.Visible = False
        Else
            TextBox5.Visible = True
        End If


        ' Or does not short-circuit, so all three fields are read; CertifiedMail has no "= True"
        ' and relies on implicit Boolean conversion.
        If Fields("Mailed").Value = True Or Fields("CertifiedMail").Value Or
            Fields("Given").Value = True Then
            TextBox6.Visible = True
        Else
            TextBox6.Visible = False
        End If
        ' Because a CRLF was prepended above, a missing justification becomes just that CRLF,
        ' which still counts as whitespace, so the footer stays hidden.
        If String.IsNullOrWhiteSpace(Fields("ActionJustification").Value) Then
            GroupFooter6.Visible = False
        Else
            GroupFooter6.Visible = True
        End If

        If Fields("FamilyFeeType").Value IsNot DBNull.Value Then
            lblFamilyFee.Visible = True
            ' 0 shows both full-time and part-time fees, 1 shows only full-time, and any other
            ' value shows only part-time.
            If Fields("FamilyFeeType").Value = 0 Then
                txtFTFee.Visible = True
                lblFTFee.Visible = True

                lblPTFee.Visible = True
                txtPTFee.Visible = True

            ElseIf Fields("FamilyFeeType").Value = 1 Then
                txtFTFee.Visible = True
                lblFTFee.Visible = True
                lblPTFee.Visible = False
                txtPTFee.Visible = False
            Else
                txtFTFee.Visible = False
                lblFTFee.Visible = False
                lblPTFee.Visible = True
                txtPTFee.Visible = True
            End If
        Else

            lblFamilyFee.Visible = False
            lblPTFee.Visible = False
            lblFTFee.Visible = False
            txtFTFee.Visible = False
            txtPTFee.Visible = False
        End If

        If Fields("Image").Value IsNot DBNull.Value Then

            ' The data-URL prefix must be removed first, since FromBase64String rejects any
            ' non-base64 characters.
            Fields("Signature").Value = System.Convert.FromBase64String(Fields("Image").Value.ToString().Replace("data:image/png;base64,", ""))
        End If

        Fields("HearingAgencyCityStateZip").Value = Fields("HearingAgencyCityState").Value & " " & Fields("HearingAgencyZip").Value

        If Fields("AppealsContactPhone").Value IsNot DBNull.Value Then
            Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone").Value = ""
        End If


        Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Fields("HearingAgencyZip_ZALDEMEX").Value

        If Fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNull.Value Then
            ' The "Teléfono:" label is added only when a number exists, so an empty value leaves
            ' no dangling label; the fax and email blocks below follow the same pattern.
            Fields("AppealsContactPhone_ZALDEMEX").Value = "Teléfono:" & Utilities.FormatField(Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        If Fields("AppealsContact_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("FormattedAppealsContact_ZALDEMEX").Value = Fields("AppealsContact_ZALDEMEX").Value
        Else
            Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        If Fields("AppealsFax_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        If Fields("AppealsEmail_ZALDEMEX").Value IsNot DBNull.Value Then
            Fields("AppealsEmail_ZALDEMEX").Value = "Correo electrónico:" + Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If

        ' Convert.ToString turns DBNull into "", so both null and empty hours text hide the
        ' header.
        If Convert.ToString(Fields("HoursText").Value) = "" Then
            Header.Visible = False
        End If
    End Sub
    Private Sub FamilyNOAReport_ZALDEMEX_DefaultSpanish_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        Dim params As New List(Of SqlClient.SqlParameter)
        params.Add(New SqlClient.SqlParameter("@criNOAID", Parameters("@criNOAID").Value))
        ' The same parameter list is reused below for the fee projection procedure.
        Dim ds As DataSet = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", params.ToArray)
        ' Only the row count of the first table decides; with no rows the subreport keeps no
        ' report and its header is hidden.
        If (ds.Tables(0).Rows.Count > 0) Then
            SubReport1.Report = New FamilyNOAReport_ZALDEMEX_DefaultSpanish_ChildrenSchedule() With {.DataSource = ds, .DataMember = "TableName"}
        Else
            Header4.Visible = False
        End If

        ' Any value other than 1 hides the projection subreport without running its procedure.
        If (Parameters("_ShowFamilyFeeProjection_ZALDEMEX").Value = 1) Then
            Dim ds1 As DataSet = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_FamilyFeeProjection", params.ToArray)

            rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Report = New FamilyNOAReport_FeeProjection() With {.DataSource = ds1, .DataMember = "TableName"}
            rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Visible = True
        Else
            rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Visible = False

        End If
        ' Section report margins are in inches, so each side is a quarter inch.
        Me.PageSettings.Margins.Top = 0.25
        Me.PageSettings.Margins.Left = 0.25
        Me.PageSettings.Margins.Right = 0.25
        Me.PageSettings.Margins.Bottom = 0.25
        ' First-page-only output removes GroupFooter5's forced page break and hides the sections
        ' that follow it.
        If Parameters("_FirstPageOnly").Value Then
            GroupFooter5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            AppealDetailFooter.Visible = False
            GroupFooter2.Visible = False
        End If
    End Sub

    Private Sub Header4_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Header4.Format


    End Sub

    Private Sub GroupFooter5_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupFooter5.Format
        ' Removes every CRLF, including the leading one FetchData added to NOAText, then trims
        ' spaces; "\r\nLínea uno\r\nLínea dos " becomes "Línea unoLínea dos".
        txtNOAText.Value = Trim(txtNOAText.Value.ToString().Replace(vbCrLf, ""))


    End Sub


End Class
