' Assembles a section report for one family record from several stored procedures and reshapes
' each record for display. ReportStart runs first: it sorts the report parameters into params
' (query criteria) and addParams (underscore-prefixed display options), runs one procedure per
' subreport and attaches each result set. FetchData then turns each record's codes into check-box
' booleans, formats phone numbers and decodes signature images. GroupFooter3 hides fee controls
' based on rate codes and parameters. The header BeforePrint handlers add their heights into
' ScheduleGroupHeight, and GroupHeader5 reads that total to choose its page break, so it only sees
' heights from headers already printed.
#Region "Imports"
Imports System.Collections.Generic

Imports GrapeCity.ActiveReports.Document.Section

Imports GrapeCity.ActiveReports.SectionReportModel
#End Region

Partial Public Class MELRATIA9600ReportSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Member Variables"

#End Region

#Region "Controls"

#End Region

#Region "Events"

    ''' <summary>
    ''' Runs once per record, after ReportStart has filled params, which it reads for the effective
    ''' date.
    ''' </summary>
    Private Sub MELRATIA9600ReportSpanish_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Fields("SecondaryHomePhone").Value = Utilities.FormatField(Fields("SecondaryHomePhone").Value, "PhoneNumber")
        ' The effective date comes from the @criEffectiveDate criterion rather than the data row,
        ' and is Nothing when that parameter was not collected.
        Fields("EffectiveDate").Value = Utilities.FindParameterValue(params, "@criEffectiveDate", Nothing)

        ' ApplicationType 1 checks Initial and 2 checks Recertification; any other value leaves
        ' both boxes false.
        Fields("Initial").Value = (Fields("ApplicationType").Value = 1)
        Fields("Recertification").Value = (Fields("ApplicationType").Value = 2)

        ' A non-null code sets exactly one flag when it is one of "01" through "05" (for example
        ' "03" sets only RelationshipGuardian); any other code leaves all five false.
        If Not (Fields("RelationshipCode").Value Is DBNull.Value) Then
            Fields("RelationshipParent").Value = (Fields("RelationshipCode").Value = "01")
            Fields("RelationshipGrandparent").Value = (Fields("RelationshipCode").Value = "02")
            Fields("RelationshipGuardian").Value = (Fields("RelationshipCode").Value = "03")
            Fields("RelationshipFosterParent").Value = (Fields("RelationshipCode").Value = "04")
            Fields("RelationshipOther").Value = (Fields("RelationshipCode").Value = "05")
        Else
            ' A null code clears every relationship box instead of leaving values from an earlier
            ' record.
            Fields("RelationshipParent").Value = False
            Fields("RelationshipGrandparent").Value = False
            Fields("RelationshipGuardian").Value = False
            Fields("RelationshipFosterParent").Value = False
            Fields("RelationshipOther").Value = False
        End If

        ' Same code-to-flag mapping as above, applied to the second adult's relationship code.
        If Not (Fields("SecondaryRelationshipCode").Value Is DBNull.Value) Then
            Fields("SecondaryRelationshipParent").Value = (Fields("SecondaryRelationshipCode").Value = "01")
            Fields("SecondaryRelationshipGrandparent").Value = (Fields("SecondaryRelationshipCode").Value = "02")
            Fields("SecondaryRelationshipGuardian").Value = (Fields("SecondaryRelationshipCode").Value = "03")
            Fields("SecondaryRelationshipFosterParent").Value = (Fields("SecondaryRelationshipCode").Value = "04")
            Fields("SecondaryRelationshipOther").Value = (Fields("SecondaryRelationshipCode").Value = "05")
        Else
            Fields("SecondaryRelationshipParent").Value = False
            Fields("SecondaryRelationshipGrandparent").Value = False
            Fields("SecondaryRelationshipGuardian").Value = False
            Fields("SecondaryRelationshipFosterParent").Value = False
            Fields("SecondaryRelationshipOther").Value = False
        End If

        'Concatenate phone and extension into one variable
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        ' Trim turns a Nothing extension into an empty string, so the four branches below compare
        ' strings only.
        Fields("AgencyExtension").Value = Trim(Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, Nothing))
        ' Exactly one of the four branches matches. With extension "12", a phone P plus the
        ' extension gives "P Ext.12", only the phone gives P, and only the extension gives "Ext.
        ' 12".
        If Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString <> "" And _
            Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString <> "" Then
            Fields("AgencyPhoneExtension").Value = Fields("AgencyPhone").Value & " Ext." & Fields("AgencyExtension").Value
        ElseIf Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString = "" And _
            Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString = "" Then
            ' Both parts empty yields an empty string rather than null, so the text box prints
            ' blank.
            Fields("AgencyPhoneExtension").Value = ""
        ElseIf Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString <> "" And _
            Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString = "" Then
            'can be blank if we only have a phone or extension
            Fields("AgencyPhoneExtension").Value = Fields("AgencyPhone").Value
        ElseIf Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString = "" And _
            Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString <> "" Then
            Fields("AgencyPhoneExtension").Value = "Ext. " & Fields("AgencyExtension").Value
        End If

        ' A null flag defaults to 0 and reads as False. Exactly one of the Yes/No boxes is
        ' visible, so the form always shows an answer.
        If Utilities.DefaultIfEmpty(Fields("ActiveInUSMilitary").Value, 0) Then
            txtActiveArmy_No.Visible = False
            txtActiveArmy_Yes.Visible = True
        Else
            txtActiveArmy_No.Visible = True
            txtActiveArmy_Yes.Visible = False
        End If

        ' Same Yes/No toggle as above, for the National Guard flag.
        If Utilities.DefaultIfEmpty(Fields("ActiveInNationalGuard").Value, 0) Then
            txtActiveGuard_No.Visible = False
            txtActiveGuard_Yes.Visible = True
        Else
            txtActiveGuard_No.Visible = True
            txtActiveGuard_Yes.Visible = False
        End If


        ' Strips the PNG data-URL prefix and decodes the base64 text to bytes for the image field;
        ' malformed base64 throws a FormatException. Without a signature, the signature date is
        ' blanked.
        If Not Fields("Image").Value Is DBNull.Value Then
            Fields("Signature").Value = System.Convert.FromBase64String(Fields("Image").Value.ToString.Replace("data:image/png;base64,", ""))
        Else
            txtSignatureDate.Value = ""
        End If
        ' The family signatures are decoded only when present and have no date to clear.
        If Not Fields("FamilyImage").Value Is DBNull.Value Then
            Fields("FamilySignature").Value = System.Convert.FromBase64String(Fields("FamilyImage").Value.ToString.Replace("data:image/png;base64,", ""))
        End If

        If Not Fields("FamilyBImage").Value Is DBNull.Value Then
            Fields("FamilyBSignature").Value = System.Convert.FromBase64String(Fields("FamilyBImage").Value.ToString.Replace("data:image/png;base64,", ""))
        End If
    End Sub

    ''' <summary>
    ''' Runs once before any record is fetched. It builds params and addParams, which FetchData and
    ''' GroupFooter3 rely on, and binds every subreport.
    ''' </summary>
    Private Sub MELRATIA9600ReportSpanish_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart


        For Each param In Me.Parameters
            ' Only @criFamilyID and @criEffectiveDate reach params, which every procedure below
            ' receives. Underscore-prefixed keys go to addParams, and any other key is dropped.
            If param.Key = "@criFamilyID" Or param.Key = "@criEffectiveDate" Then
                ' FixDataType converts the value to the parameter's declared type. An empty result
                ' becomes DBNull, so the procedure receives SQL NULL.
                params.Add(New SqlClient.SqlParameter(param.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(param.Value, param.Type), DBNull.Value)))
            ElseIf Left(param.Key, 1) = "_" Then 'if starts with an underscore, then add it to this collection
                addParams.Add(New SqlClient.SqlParameter(param.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(param.Value, param.Type), DBNull.Value)))
            End If

        Next
        Dim db As New CAREData.DatabaseUtilities
        Dim childParams As New List(Of SqlClient.SqlParameter)
        childParams.AddRange(Me.params)
        ' Uses a separate list so the extra exclusion flag reaches only the child procedure and
        ' params itself is not extended.
        childParams.Add(New SqlClient.SqlParameter("@criExcludePrivateScheduleHours", Me.Parameters("_ExcludePrivateScheduleHours").Value))
        Dim Childds As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_Child", childParams.ToArray)
        Dim Childrpt As New MELRATIA9600ReportSpanish_Child
        Childrpt.DataSource = Childds
        ' Every subreport here binds to the table named "TableName" in its returned data set.
        Childrpt.DataMember = "TableName"
        Me.subChild.Report = Childrpt


        Dim FFds As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_Eligibility", params.ToArray)
        Dim FFrpt As New MELRATIA9600ReportSpanish_Eligibility
        FFrpt.DataSource = FFds
        FFrpt.DataMember = "TableName"
        Me.subEligibility.Report = FFrpt

        Dim EmploymentSchoolParams As New List(Of SqlClient.SqlParameter)
        EmploymentSchoolParams.AddRange(Me.params)
        ' Parent type 1 selects the first parent's employment and school rows; the second query
        ' below uses 0.
        EmploymentSchoolParams.Add(New SqlClient.SqlParameter("@criParentTypeID", 1))
        Dim EmploymentSchoolds As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_EmploymentSchool", EmploymentSchoolParams.ToArray)

        'Employment & School 1st Parent Subreport
        If EmploymentSchoolds.Tables(0).Rows.Count > 0 Then
            ' The header and subreport are set up only when the first parent has rows; otherwise
            ' the header is hidden.
            Me.PrimaryParentEmploymentSchoolHeader.Visible = True
            Dim EmploymentSchoolrpt As New MELRATIA9600ReportSpanish_EmploymentSchool1
            For Each p As SqlClient.SqlParameter In EmploymentSchoolParams
                ' Forwards each criterion as a report parameter with PromptUser off, so the
                ' subreport never asks the viewer for values; null values become empty strings.
                EmploymentSchoolrpt.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = p.ParameterName, .Type = p.SqlDbType, .Value = Utilities.DefaultIfEmpty(p.Value, ""), .PromptUser = False})
            Next
            ' The underscore display options are forwarded too, so the subreport can read the same
            ' settings as this report.
            For Each p As SqlClient.SqlParameter In addParams
                EmploymentSchoolrpt.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = p.ParameterName, .Type = p.SqlDbType, .Value = Utilities.DefaultIfEmpty(p.Value, ""), .PromptUser = False})
            Next
            EmploymentSchoolrpt.DataSource = EmploymentSchoolds
            EmploymentSchoolrpt.DataMember = "TableName"
            Me.subEmploymentSchool1.Report = EmploymentSchoolrpt
        Else
            Me.PrimaryParentEmploymentSchoolHeader.Visible = False
        End If

        Dim EmploymentSchoolParams2 As New List(Of SqlClient.SqlParameter)
        EmploymentSchoolParams2.AddRange(Me.params)
        EmploymentSchoolParams2.Add(New SqlClient.SqlParameter("@criParentTypeID", 0))
        Dim EmploymentSchoolds2 As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_EmploymentSchool", EmploymentSchoolParams2.ToArray)

        'Employment & School 2nd Parent Subreport
        If EmploymentSchoolds2.Tables(0).Rows.Count > 0 Then
            ' Same pattern as the first parent, using the parent-type-0 result set.
            Me.SecondaryParentEmploymentSchoolHeader.Visible = True
            Dim EmploymentSchoolrpt2 As New MELRATIA9600ReportSpanish_EmploymentSchool2
            For Each p As SqlClient.SqlParameter In EmploymentSchoolParams2
                EmploymentSchoolrpt2.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = p.ParameterName, .Type = p.SqlDbType, .Value = Utilities.DefaultIfEmpty(p.Value, ""), .PromptUser = False})
            Next
            For Each p As SqlClient.SqlParameter In addParams
                EmploymentSchoolrpt2.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = p.ParameterName, .Type = p.SqlDbType, .Value = Utilities.DefaultIfEmpty(p.Value, ""), .PromptUser = False})
            Next
            EmploymentSchoolrpt2.DataSource = EmploymentSchoolds2
            EmploymentSchoolrpt2.DataMember = "TableName"
            Me.subEmploymentSchool2.Report = EmploymentSchoolrpt2
        Else
            Me.SecondaryParentEmploymentSchoolHeader.Visible = False
        End If

        ' Income source and need status use only the base criteria, with no parent type.
        Dim rdsIncome As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_IncomeSource", Me.params.ToArray)
        Dim rIncome As New EESDD9600ReportSpanish_IncomeSource
        rIncome.DataSource = rdsIncome
        rIncome.DataMember = "TableName"
        Me.subIncomeSource.Report = rIncome

        Dim rdsNeedStatus As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_NeedStatus", Me.params.ToArray)
        Dim rNeed As New MELRATIA9600ReportSpanish_NeedStatus
        rNeed.DataSource = rdsNeedStatus
        rNeed.DataMember = "TableName"
        Me.subNeedStatus.Report = rNeed

        ' CBool converts the _HideEffectiveDate option; True hides both the label and the value.
        If CBool(Utilities.FindParameterValue(addParams, "_HideEffectiveDate")) = True Then
            Me.lblEffectiveDate.Visible = False
            Me.txtEffectiveDate.Visible = False
        Else
            Me.lblEffectiveDate.Visible = True
            Me.txtEffectiveDate.Visible = True


        End If

    End Sub

    ''' <summary>
    ''' Displays the Schedule Hours based on the Rate Type Code
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GroupFooter3_Format(sender As Object, e As EventArgs) Handles GroupFooter3.Format


        ' Builds the fee area per group: tagged controls are filtered by rate type, then the fee
        ' parameters and fee type hide or uncheck further controls.
        Dim cc As GrapeCity.ActiveReports.SectionReportModel.ARControl

        ' Controls without a "Display" tag of Daily or Monthly are left as they are.
        For Each cc In Me.GroupFooter3.Controls
            Select Case Utilities.GetTag(cc.Tag, "Display")
                Case "Daily"
                    'Hides Non-Monthly Fees based on Rate Code
                    cc.Visible = Me.txtRateTypeCode.Value.ToString.Contains("2")
                Case "Monthly"
                    'Hides Monthly Fees based on Rate Code
                    cc.Visible = Me.txtRateTypeCode.Value.ToString.Contains("4")
            End Select
        Next

        ' Only the value 1 shows the full-time and part-time projections; any other value hides
        ' both.
        If Me.Parameters("_ShowFamilyFeeProjection").Value = 1 Then
            Me.txtFTFamilyFeeProjection.Visible = True
            Me.txtPTFamilyFeeProjection.Visible = True

        Else
            Me.txtFTFamilyFeeProjection.Visible = False
            Me.txtPTFamilyFeeProjection.Visible = False

        End If

        'If No Charge please hide all Checkboxes, Daily and Hourly labels
        If Me.Parameters("_FamilyFeeSchedule").Value = 1 Then

            ' A schedule value of 1 hides the daily and hourly fee boxes and unchecks both fee
            ' checkboxes. The monthly boxes are left to the tag loop above.
            Me.txtFTFeeDaily.Visible = False
            Me.txtPTFeeDaily.Visible = False

            Me.txtFTFeeHourly.Visible = False
            Me.txtPTFeeHourly.Visible = False

            Me.chckFTFee.Checked = False
            Me.chckPTFee.Checked = False
        End If


        'Hide the P/T Hours and F/T Hours based on Eligibility Graduate or Professional dropdown selection
        'If Eligibility graduate or professional is blank don't set up the defaults
        If (Not Me.txtFamilyFeeType.Value Is Nothing) And (Not Me.txtFamilyFeeType.Value Is DBNull.Value) Then
            'If the selected value on the page is full time show hourly and hide part time
            If Me.txtFamilyFeeType.Value = 1 Then

                ' Fee type 1 hides every part-time fee box and unchecks part time, leaving full
                ' time as set above.
                Me.txtPTFeeDaily.Visible = False
                Me.txtPTFeeHourly.Visible = False
                Me.txtPTFeeMonthly.Visible = False

                chckPTFee.Checked = False

            End If

            If Me.txtFamilyFeeType.Value = 2 Then

                ' Fee type 2 is the mirror case, hiding the full-time boxes and unchecking full
                ' time.
                Me.txtFTFeeDaily.Visible = False
                Me.txtFTFeeHourly.Visible = False
                Me.txtFTFeeMonthly.Visible = False

                chckFTFee.Checked = False
            End If

            If Me.txtFamilyFeeType.Value = 0 Then

                ' Fee type 0 keeps the boxes visible but unchecks both options.
                chckFTFee.Checked = False

                chckPTFee.Checked = False

            End If

        End If

    End Sub

    Private Sub PrimaryParentEmploymentSchoolHeader_BeforePrint(sender As Object, e As EventArgs) Handles PrimaryParentEmploymentSchoolHeader.BeforePrint
        ' ScheduleGroupHeight is only ever increased here, so it totals the height of every
        ' printing of this header.
        ScheduleGroupHeight += PrimaryParentEmploymentSchoolHeader.Height
    End Sub

    Private Sub SecondaryParentEmploymentSchoolHeader_BeforePrint(sender As Object, e As EventArgs) Handles SecondaryParentEmploymentSchoolHeader.BeforePrint
        ' Adds the second header's height to the same running total.
        ScheduleGroupHeight += SecondaryParentEmploymentSchoolHeader.Height
    End Sub

    ''' <summary>
    ''' Decides page breaking from the heights accumulated so far by the employment and school
    ''' headers.
    ''' </summary>
    Private Sub Groupheader5_Format(sender As Object, e As EventArgs) Handles GroupHeader5.Format
        'If Second page most likely will not fit these tables (Remaining Page Height), make it start fresh on a new page
        If ScheduleGroupHeight > 2.6 Then
            ' A total above 2.6 (for example 1.5 plus 1.2 gives 2.7) adds no forced break. A
            ' smaller total forces a new page after this header.
            Me.GroupHeader5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
        Else
            Me.GroupHeader5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        End If

    End Sub
#End Region

End Class
