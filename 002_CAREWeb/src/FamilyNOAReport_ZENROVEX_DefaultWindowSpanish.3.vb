' Prepares each record of a Spanish family notice-of-action section report and decides which parts
' of the layout appear. ReportStart runs first and uses the @criNOAID parameter to load a child
' schedule subreport and an optional fee projection subreport through stored procedures. It also
' trims the layout when only the first page is requested. FetchData then runs for each record: it
' formats phone and zip values, builds combined address strings, decodes the signature image and
' shows or hides controls based on data flags. A BeforePrint handler keeps the phone extension box
' the same height as the phone box.
Imports GrapeCity.ActiveReports

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultWindowSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub FamilyNOAReport_ZENROVEX_DefaultWindowSpanish_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("ZipCode").Value = Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")

        ' The leading vbCrLf pushes the notice text down one line below its label.
        Fields("NOAText").Value = vbCrLf & Utilities.DefaultIfEmpty(Fields("NOAText").Value, "")
        ' ZipCode was already formatted above, so the combined line uses the formatted zip;
        ' swapping these steps would print the raw value.
        Fields("CityStateZip").Value = Utilities.DefaultIfEmpty(Fields("CityState").Value, "") & " " & Utilities.DefaultIfEmpty(Fields("ZipCode").Value, "")

        ' If DefaultIfEmpty yields an empty string, the field ends up holding only vbCrLf.
        ' IsNullOrWhiteSpace below treats that as blank, so both justification controls are
        ' hidden.
        Fields("ActionJustification").Value = vbCrLf & Utilities.DefaultIfEmpty(Fields("ActionJustification").Value, "")

        lblHourly.Text = Utilities.DefaultIfEmpty(Fields("FeeRateTypeSpanish").Value, "")

        ' GroupHeader4_25 can also be hidden in ReportStart when the child schedule has no rows;
        ' this step only hides it and never re-shows it.
        If Utilities.DefaultIfEmpty(Fields("HoursText").Value, "").ToString = "" Then
            GroupHeader4_25.Visible = False
        End If

        ' Text200 shows only when none of the three delivery flags is True. Or evaluates all three
        ' operands.
        If Fields("Mailed").Value = True Or Fields("Given").Value = True Or Fields("CertifiedMail").Value = True Then
            Text200.Visible = False
        Else
            Text200.Visible = True
        End If

        If String.IsNullOrWhiteSpace(Fields("ActionJustification").Value) Then
            txtJustificationGroup.Visible = False
            Text367.Visible = False
        Else
            txtJustificationGroup.Visible = True
            Text367.Visible = True
        End If

        ' Fee schedule 1 hides both day boxes before the per-record fee type check runs, and that
        ' check can only hide more.
        If Parameters("_FamilyFeeSchedule").Value = 1 Then
            txtPScDay.Visible = False
            txtPVacDay.Visible = False
        End If

        ' When FamilyFeeType is 1, txtPScDay is hidden; when it is 2, txtPVacDay is hidden. When
        ' the value is missing or DBNull, the three fee labels are hidden instead.
        If Fields("FamilyFeeType").Value IsNot Nothing And Not Fields("FamilyFeeType").Value Is DBNull.Value Then
            If Fields("FamilyFeeType").Value = 1 Then
                txtPScDay.Visible = False
            End If

            If Fields("FamilyFeeType").Value = 2 Then
                txtPVacDay.Visible = False
            End If
        Else
            lblFamilyFee.Visible = False
            lblPTDaily.Visible = False
            lblFTDaily.Visible = False
        End If

        If Not Fields("Image").Value Is DBNull.Value Then
            ' The data URI prefix is stripped so only base64 text reaches FromBase64String, and
            ' Signature receives the raw PNG bytes.
            Fields("Signature").Value = Convert.FromBase64String(Fields("Image").Value.ToString().Replace("data:image/png;base64,", ""))
        End If

        Fields("HearingAgencyCityStateZip").Value = Fields("HearingAgencyCityState").Value & " " & Fields("HearingAgencyZip").Value
        If Not (Fields("AppealsContactPhone").Value Is DBNull.Value) Then
            Fields("AppealsContactPhone").Value = Utilities.FormatField(Fields("AppealsContactPhone").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone").Value = ""
        End If

        Fields("HearingAgencyCityStateZip_ZALDEMEX").Value = Fields("HearingAgencyCityState_ZALDEMEX").Value & " " & Fields("HearingAgencyZip_ZALDEMEX").Value
        If Not (Fields("AppealsContactPhone_ZALDEMEX").Value Is DBNull.Value) Then
            ' The "Teléfono:" label is added only when a number exists, so a missing phone prints
            ' nothing rather than a bare label; the fax and email fields below follow the same
            ' pattern.
            Fields("AppealsContactPhone_ZALDEMEX").Value = "Teléfono:" + Utilities.FormatField(Fields("AppealsContactPhone_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsContactPhone_ZALDEMEX").Value = ""
        End If

        If Not (Fields("AppealsContact_ZALDEMEX").Value Is DBNull.Value) Then
            Fields("FormattedAppealsContact_ZALDEMEX").Value = Fields("AppealsContact_ZALDEMEX").Value
        Else
            Fields("FormattedAppealsContact_ZALDEMEX").Value = ""
        End If

        If Not (Fields("AppealsFax_ZALDEMEX").Value Is DBNull.Value) Then
            Fields("AppealsFax_ZALDEMEX").Value = "Fax:" + Utilities.FormatField(Fields("AppealsFax_ZALDEMEX").Value, "PhoneNumber")
        Else
            Fields("AppealsFax_ZALDEMEX").Value = ""
        End If

        If Not (Fields("AppealsEmail_ZALDEMEX").Value Is DBNull.Value) Then
            Fields("AppealsEmail_ZALDEMEX").Value = "Email:" + Fields("AppealsEmail_ZALDEMEX").Value
        Else
            Fields("AppealsEmail_ZALDEMEX").Value = ""
        End If

    End Sub

    Private Sub GroupHeader6_5_BeforePrint(sender As Object, e As EventArgs) Handles GroupHeader6_5.BeforePrint
        ' Matching heights keeps the extension aligned with the phone number on the same row.
        txtAgencyPhoneExt.Height = txtAgencyPhone.Height
    End Sub

    Private Sub FamilyNOAReport_ZENROVEX_DefaultWindowSpanish_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim parameterList As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)
        parameterList.Add(New SqlClient.SqlParameter("@criNOAID", Parameters("@criNOAID").Value))

        ' If the first table has no rows, no subreport is assigned and both schedule group headers
        ' are hidden.
        Dim ds As DataSet = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyNOA_ChildSchedule", parameterList.ToArray)
        If ds.Tables(0).Rows.Count > 0 Then
            subChildrenSchedule.Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_ChildrenSchedule() With {.DataSource = ds, .DataMember = "TableName"}
        Else
            GroupHeader4.Visible = False
            GroupHeader4_25.Visible = False
        End If

        If Parameters("_ShowFamilyFeeProjection").Value = 1 Then
            ' The same parameter array, keyed by @criNOAID, is passed to the fee projection
            ' procedure.
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Report = New FamilyNOAReport_FeeProjection() With {.DataSource = (New CAREData.DatabaseUtilities).ExecuteProcedureReturnDataSet("srptFamilyNOA_FamilyFeeProjection", parameterList.ToArray), .DataMember = "TableName"}
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = True
        Else
            rptFamilyNOAReport_ZENROVEX_FamilyFeeProjection.Visible = False
        End If

        If Parameters("_FirstPageOnly").Value Then
            ' Removing the page break and hiding the two later group headers leaves out the
            ' content that follows the first page.
            GroupHeader5_5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            GroupHeader6.Visible = False
            GroupHeader6_5.Visible = False
        End If

    End Sub

End Class
