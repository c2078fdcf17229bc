' Builds a family notice-of-action section report by reshaping each fetched record's fields before
' they print. ReportStart runs once before any record is read. It binds the children-schedule and
' fee-projection subreports from stored procedures keyed on the @criNOAID parameter, and sets the
' page margins and first-page-only layout. FetchData then runs for each record: it formats phone
' and zip values, builds combined and labelled contact strings, decodes the signature image, and
' toggles which controls and sections are visible. GroupFooter5's Format handler later undoes the
' line break that FetchData puts in front of NOAText.
Imports CAREData
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports Newtonsoft.Json

Partial Public Class FamilyNOAReport_ZALDEMEX_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyNOAReport_ZALDEMEX_Default_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' format text
        Me.Fields("ZipCode").Value = Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")
        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")
        ' The leading line break is whitespace, so the IsNullOrWhiteSpace check further down still
        ' sees a blank justification as empty and hides GroupFooter6.
        Me.Fields("ActionJustification").Value = vbCrLf & Me.Fields("ActionJustification").Value
        Me.Fields("NOAText").Value = vbCrLf & Me.Fields("NOAText").Value

        ' supress date of birth for Other Distribution
        If Me.fields("OtherDistribution").Value = False Then
            Me.TextBox5.Visible = False
        Else
            Me.TextBox5.Visible = True
        End If

        'Print Hearing cc when the mailed, certified mail or given box is checked
        If Me.fields("Mailed").Value = True Or Me.fields("CertifiedMail").Value Or Me.fields("Given").Value = True Then
            Me.TextBox6.Visible = True
        Else
            Me.TextBox6.Visible = False
        End If


        If String.IsNullOrWhiteSpace(CStr(Me.Fields("ActionJustification").Value)) Then
            Me.GroupFooter6.Visible = False
        Else
            Me.GroupFooter6.Visible = True
        End If

        If Me.fields("FamilyFeeType").Value IsNot DBNULL.Value Then
            Me.lblFamilyFee.Visible = True
            ' Type 0 shows both fee pairs, type 1 shows only txtFTFee and lblFTFee, and any other
            ' value shows only txtPTFee and lblPTFee.
            If Me.Fields("FamilyFeeType").Value = 0 Then
                Me.txtFTFee.Visible = True
                Me.lblFTFee.Visible = True
                Me.lblPTFee.Visible = True
                Me.txtPTFee.Visible = True
            ElseIf Me.Fields("FamilyFeeType").Value = 1 Then
                Me.txtFTFee.Visible = True
                Me.lblFTFee.Visible = True
                Me.lblPTFee.Visible = False
                Me.txtPTFee.Visible = False
            Else
                Me.txtFTFee.Visible = False
                Me.lblFTFee.Visible = False
                Me.lblPTFee.Visible = True
                Me.txtPTFee.Visible = True
            End If
        Else
            Me.lblFamilyFee.Visible = False
            Me.lblPTFee.Visible = False
            Me.lblFTFee.Visible = False
            Me.txtFTFee.Visible = False
            Me.txtPTFee.Visible = False
        End If

        ' bind electronic signature
        If (Me.fields("Image").Value IsNot DBNULL.Value) Then
            ' The data-URI prefix must be removed before decoding, because
            ' Convert.FromBase64String throws a FormatException on text that is not pure base64.
            Me.fields("Signature").Value = Convert.FromBase64String(Me.fields("Image").Value().ToString().Replace("data:image/png;base64,", ""))
        End If


        ' Hearing Agency Information
        Me.Fields("HearingAgencyCityStateZip").Value = Me.Fields("HearingAgencyCityState").Value & " " & Me.Fields("HearingAgencyZip").Value
        ' A database null becomes an empty string so the control prints nothing instead of a
        ' formatted null.
        If (Me.fields("AppealsContactPhone").Value IsNot DBNULL.Value) Then
            Me.fields("AppealsContactPhone").Value = Utilities.FormatField(Me.fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone").Value = ""
        End If

        ' ADDED FOR ZALDEMEX
        Me.Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Me.Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Me.Fields("HearingAgencyZip_ZALDEMEX").Value
        If (Me.fields("AppealsContactPhone_ZALDEMEX").Value IsNot DBNULL.Value) Then
            ' The "Phone:", "Fax:" and "Email:" labels are added only when a value exists, so a
            ' missing contact prints no orphan label.
            Me.fields("AppealsContactPhone_ZALDEMEX").Value = "Phone:" & Utilities.FormatField(Me.fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If
        If (Me.fields("AppealsContact_ZALDEMEX").Value IsNot DBNULL.Value) Then
            Me.fields("FormattedAppealsContact_ZALDEMEX").Value = Me.Fields("AppealsContact_ZALDEMEX").Value
        Else
            Me.fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If
        If (Me.fields("AppealsFax_ZALDEMEX").Value IsNot DBNULL.Value) Then
            Me.fields("AppealsFax_ZALDEMEX").Value = "Fax:" & Utilities.FormatField(Me.fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Me.fields("AppealsFax_ZALDEMEX").Value = ""
        End If
        If (Me.fields("AppealsEmail_ZALDEMEX").Value IsNot DBNULL.Value) Then
            Me.fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Me.fields("AppealsEmail_ZALDEMEX").Value
        Else
            Me.fields("AppealsEmail_ZALDEMEX").Value = ""
        End If

        ' Hide the section header if there are no hours defined
        If Convert.ToString(Me.Fields("HoursText").Value) = "" Then
            Me.Header.Visible = False
        End If
    End Sub
    Private Sub FamilyNOAReport_ZALDEMEX_Default_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Get the children schedule from the DB and pass to subreport
        Dim sp As New List(Of System.Data.SqlClient.SqlParameter)


        ' The same parameter array is passed to both stored procedures, so both are filtered by
        ' this one NOA id.
        sp.Add(New System.Data.SqlClient.SqlParameter("@criNOAID", Me.Parameters("@criNOAID").Value))
        Dim ds As DataSet
        ds = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", sp.ToArray)

        ' The subreport is created and bound only when the first returned table has rows.
        ' Otherwise its heading section is hidden.
        If (ds.Tables(0).Rows.Count > 0) Then
            Me.SubReport1.Report = New FamilyNOAReport_ZALDEMEX_Default_ChildrenSchedule
            Me.SubReport1.Report.DataSource = ds
            Me.SubReport1.Report.DataMember = "TableName"
        Else
            Me.Header4.Visible = False
        End If

        ' family fee projection
        If (CDbl(Me.Parameters("_ShowFamilyFeeProjection_ZALDEMEX").Value) = 1) Then
            Dim ds1 As DataSet
            ds1 = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptFamilyNOA_FamilyFeeProjection", sp.ToArray)

            rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Report = New FamilyNOAReport_FeeProjection
            rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Report.DataSource = ds1
            rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Report.DataMember = "TableName"
            rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Visible = True
        Else
            rptFamilyNOAReport_ZALDEMEX_FamilyFeeProjection.Visible = False
        End If

        ' If printing only the First Page, suppress the addenda and do not start a new page to allow
        ' for 5881 to 4895 lineup
        Me.PageSettings.Margins.Top = 0.25
        Me.PageSettings.Margins.Left = 0.25
        Me.PageSettings.Margins.Right = 0.25
        Me.PageSettings.Margins.Bottom = 0.25

        If CBool(Me.Parameters("_FirstPageOnly").Value) Then
            ' do not start a new page in this case
            Me.GroupFooter5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            ' do not print addenda
            Me.AppealDetailFooter.Visible = False
            Me.GroupFooter2.Visible = False
        End If

    End Sub
    Private Sub GroupFooter5_Format(sender As Object, e As EventArgs) Handles GroupFooter5.Format
        ' Removing every CRLF strips the line break that FetchData prepended, and also any breaks
        ' inside the text, before the value prints.
        Me.txtNOAText.Value = Trim(Me.txtNOAText.Value.ToString.Replace(vbCrLf, ""))
    End Sub
End Class
