' Builds the printed form for one family from a main record plus several subreports. ReportStart
' runs first: it splits the report parameters into two lists, params for the three criteria and
' addParams for keys starting with "_". It then runs one stored procedure per subreport and
' attaches each result. FetchData then reshapes each main record: it formats phones and zip, turns
' coded values into Boolean checkbox fields, merges the agency phone and extension, and decodes
' base64 signatures. The GroupFooter3 Format handler picks which rate and fee controls show. The
' two employment header BeforePrint handlers add their heights into ScheduleGroupHeight, which
' GroupHeader5's Format handler reads to choose its page break.
Imports CareWeb.Utilities

Partial Public Class MELRATIA9600Report
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub MELRATIA9600Report_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' FormatField rewrites the field value in place, so controls bound to PrimaryHomePhone
        ' print the formatted text; the zip is written to txtZipCode instead.
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        txtZipCode.Value = Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("SecondaryHomePhone").Value = Utilities.FormatField(Fields("SecondaryHomePhone").Value, "PhoneNumber")

        ' The second "=" is a comparison, so each field receives a Boolean for a checkbox;
        ' ApplicationType 2 gives Initial False and Recertification True, and any other value
        ' leaves both False.
        Fields("Initial").Value = Fields("ApplicationType").Value = 1
        Fields("Recertification").Value = Fields("ApplicationType").Value = 2

        '01/30/2019 Relationship Code
        If Fields("RelationshipCode").Value IsNot DBNull.Value Then
            ' At most one of these five is True, e.g. code "03" sets only RelationshipGuardian; a
            ' code outside "01".."05" leaves all five False.
            Fields("RelationshipParent").Value = Fields("RelationshipCode").Value = "01"
            Fields("RelationshipGrandparent").Value = Fields("RelationshipCode").Value = "02"
            Fields("RelationshipGuardian").Value = Fields("RelationshipCode").Value = "03"
            Fields("RelationshipFosterParent").Value = Fields("RelationshipCode").Value = "04"
            Fields("RelationshipOther").Value = Fields("RelationshipCode").Value = "05"
        Else
            ' A null code cannot be compared, so every box is cleared explicitly rather than left
            ' with the previous record's value.
            Fields("RelationshipParent").Value = False
            Fields("RelationshipGrandparent").Value = False
            Fields("RelationshipGuardian").Value = False
            Fields("RelationshipFosterParent").Value = False
            Fields("RelationshipOther").Value = False
        End If

        If Fields("SecondaryRelationshipCode").Value IsNot DBNull.Value Then
            ' Same mapping as the primary relationship, applied to the second adult's code.
            Fields("SecondaryRelationshipParent").Value = Fields("SecondaryRelationshipCode").Value = "01"
            Fields("SecondaryRelationshipGrandparent").Value = Fields("SecondaryRelationshipCode").Value = "02"
            Fields("SecondaryRelationshipGuardian").Value = Fields("SecondaryRelationshipCode").Value = "03"
            Fields("SecondaryRelationshipFosterParent").Value = Fields("SecondaryRelationshipCode").Value = "04"
            Fields("SecondaryRelationshipOther").Value = Fields("SecondaryRelationshipCode").Value = "05"
        Else
            ' Null secondary code clears all five secondary boxes.
            Fields("SecondaryRelationshipParent").Value = False
            Fields("SecondaryRelationshipGrandparent").Value = False
            Fields("SecondaryRelationshipGuardian").Value = False
            Fields("SecondaryRelationshipFosterParent").Value = False
            Fields("SecondaryRelationshipOther").Value = False
        End If

        'Agency Phone & Extension
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        ' Trim turns a missing extension into an empty string and drops padding, so the tests
        ' below only need to compare against "".
        Fields("AgencyExtension").Value = Trim(Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, Nothing))
        ' The four branches cover each mix of phone present or empty and extension present or
        ' empty. With phone P and extension 12 the result is "P Ext.12"; with only 12 it is "Ext.
        ' 12"; with only P it is P; with neither it is "".
        If (Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString <> "" And Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString <> "") Then
            Fields("AgencyPhoneExtension").Value = Fields("AgencyPhone").Value & " Ext." & Fields("AgencyExtension").Value
        ElseIf (Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString = "" And Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString = "") Then
            Fields("AgencyPhoneExtension").Value = ""
        ElseIf (Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString <> "" And Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString = "") Then
            Fields("AgencyPhoneExtension").Value = Fields("AgencyPhone").Value
        ElseIf (Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString = "" And Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString <> "") Then
            Fields("AgencyPhoneExtension").Value = "Ext. " & Fields("AgencyExtension").value
        End If


        '01/22/2019 Income Source Group 
        GroupFooter3.Visible = Utilities.DefaultIfEmpty(Fields("ShowIncome").Value, 1)

        '06/27/2017 Blank Form 
        If Utilities.DefaultIfEmpty(Parameters("@criPrintBlank").Value, 0) Then
            ' Blank form: the Yes/No military boxes and txtFirstEnrolled are hidden so nothing
            ' prints, and the effective date is cleared below.
            txtActiveArmy_No.Visible = False
            txtActiveArmy_Yes.Visible = False
            txtActiveGuard_No.Visible = False
            txtActiveGuard_Yes.Visible = False
            txtFirstEnrolled.Visible = False

            '06/27/2017 Date from the Parameter Value. 
            Fields("EffectiveDate").Value = Nothing
        Else

            ' The effective date comes from the criteria list built in ReportStart, not from the
            ' data row; Nothing is the fallback when the parameter is absent.
            Fields("EffectiveDate").Value = Utilities.FindParameterValue(params, "@criEffectiveDate", Nothing)

            'Active US Military 
            If Utilities.DefaultIfEmpty(Fields("ActiveInUSMilitary").Value, 0) Then
                ' Exactly one of each Yes/No pair is visible; a null flag falls back to 0 and
                ' shows No.
                txtActiveArmy_No.Visible = False
                txtActiveArmy_Yes.Visible = True
            Else
                txtActiveArmy_No.Visible = True
                txtActiveArmy_Yes.Visible = False
            End If

            'Active National Guard 
            If Utilities.DefaultIfEmpty(Fields("ActiveInNationalGuard").Value, 0) Then
                ' Same Yes/No switching for the National Guard flag.
                txtActiveGuard_No.Visible = False
                txtActiveGuard_Yes.Visible = True
            Else
                txtActiveGuard_No.Visible = True
                txtActiveGuard_Yes.Visible = False
            End If

        End If

        'Parents Signature - Staff Signature 
        If Fields("Image").Value IsNot DBNull.Value Then
            ' The stored value may carry a "data:image/png;base64," prefix; it is stripped before
            ' decoding so the bytes can feed the Signature image field. Text that is not valid
            ' base64 makes FromBase64String throw.
            Fields("Signature").Value = Convert.FromBase64String(Fields("Image").Value.ToString().Replace("data:image/png;base64,", ""))
        Else
            ' With no staff image the signature date is blanked too, so no date prints beside an
            ' empty signature line.
            txtSignatureDate.Value = ""
        End If

        '04/26/2021 Task 69351.
        If Fields("FamilyImage").Value IsNot DBNull.Value Then
            ' Same decode for the first family signature; with no image FamilySignature is left as
            ' it is.
            Fields("FamilySignature").Value = Convert.FromBase64String(Fields("FamilyImage").Value.ToString().Replace("data:image/png;base64,", ""))
        End If

        '06/02/2021 Task 70516
        If Fields("FamilyBImage").Value IsNot DBNull.Value Then
            ' Same decode for the second family signature.
            Fields("FamilyBSignature").Value = Convert.FromBase64String(Fields("FamilyBImage").Value.ToString().Replace("data:image/png;base64,", ""))
        End If

    End Sub

    ''' <summary>
    ''' Runs before any record is fetched; it fills params and addParams, which FetchData and the
    ''' subreport setup below depend on.
    ''' </summary>
    Private Sub MELRATIA9600Report_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        For Each prm In Parameters
            ' Criteria keys become the SqlParameter list passed to every stored procedure. Empty
            ' values become DBNull so the procedures receive SQL NULL.
            If prm.Key = "@criFamilyID" Or prm.Key = "@criEffectiveDate" Or prm.Key = "@criPrintBlank" Then
                params.Add(New SqlClient.SqlParameter(prm.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(prm.Value, prm.Type), DBNull.Value)))
            ElseIf prm.Key = "@criPrintBlank" Then
                params.Add(New SqlClient.SqlParameter("@criPrintBlank", Parameters("_PrintBasicInfoOnly").Value))
                'Any parameters added from the CR processing should not get added here
            ElseIf Left(prm.Key, 1) = "_" Then
                ' Keys starting with "_" are options rather than criteria; they are kept apart so
                ' they can be handed to the employment subreports and read for _HideEffectiveDate.
                addParams.Add(New SqlClient.SqlParameter(prm.Key, Utilities.DefaultIfEmpty(Utilities.FixDataType(prm.Value, prm.Type), DBNull.Value)))
            End If
        Next

        ' One DatabaseUtilities instance runs every subreport query below, each call returning a
        ' DataSet bound to its subreport.
        Dim db As CAREData.DatabaseUtilities = New CAREData.DatabaseUtilities()

        'Child
        'We need 2 different params for Child: '_ExcludePrivateScheduleHours and 'criExcludePrivateScheduleHours because it's sharing the same parameter that the subreport is using for another subreport
        Dim childParams As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)
        ' A copy is used so the extra child-only parameter does not leak into params, which later
        ' procedures reuse.
        childParams.AddRange(params)
        childParams.Add(New SqlClient.SqlParameter("@criExcludePrivateScheduleHours", Me.Parameters("_ExcludePrivateScheduleHours").Value))
        Dim dsChild As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_Child", childParams.ToArray())
        Dim srChild As MELRATIA9600Report_Child = New MELRATIA9600Report_Child()
        srChild.DataSource = dsChild
        ' Each subreport binds to the table named "TableName" inside its DataSet.
        srChild.DataMember = "TableName"
        subChild.Report = srChild

        'Eligibility
        Dim dsEligibility As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_Eligibility", params.ToArray())
        Dim srEligibility As MELRATIA9600Report_Eligibility = New MELRATIA9600Report_Eligibility()
        srEligibility.DataSource = dsEligibility
        srEligibility.DataMember = "TableName"
        subEligibility.Report = srEligibility

        'Employment / School - Primary 
        Dim primaryEmploymentSchoolParams = New List(Of SqlClient.SqlParameter)
        primaryEmploymentSchoolParams.AddRange(params)
        ' Parent type 1 selects the primary parent's rows; the secondary block below runs the same
        ' procedure with 0.
        primaryEmploymentSchoolParams.Add(New SqlClient.SqlParameter("@criParentTypeID", 1))
        Dim dsPrimaryEmploymentSchool As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_EmploymentSchool", primaryEmploymentSchoolParams.ToArray())
        ' Only the first table's row count decides visibility; with no rows the header is hidden
        ' and no report is attached to subEmploymentSchool1.
        If dsPrimaryEmploymentSchool.Tables(0).Rows.Count > 0 Then
            'set visible to true only if primary parent info exists
            PrimaryParentEmploymentSchoolHeader.Visible = True
            Dim srEmploymentSchool1 As MELRATIA9600Report_EmploymentSchool1 = New MELRATIA9600Report_EmploymentSchool1()
            ' Both the criteria and the "_" options are copied into the subreport's own Parameters
            ' with PromptUser False, so it can read them without asking the viewer; null values
            ' are passed as "".
            For Each param In primaryEmploymentSchoolParams
                srEmploymentSchool1.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {
                    .Key = param.ParameterName,
                    .Type = param.SqlDbType,
                    .Value = Utilities.DefaultIfEmpty(param.Value, ""),
                    .PromptUser = False
                })
            Next
            For Each param In addParams
                srEmploymentSchool1.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {
                    .Key = param.ParameterName,
                    .Type = param.SqlDbType,
                    .Value = Utilities.DefaultIfEmpty(param.Value, ""),
                    .PromptUser = False
                })
            Next
            ' The data is bound only after the parameters are in place, so the subreport sees both
            ' when it starts.
            srEmploymentSchool1.DataSource = dsPrimaryEmploymentSchool
            srEmploymentSchool1.DataMember = "TableName"
            subEmploymentSchool1.Report = srEmploymentSchool1
        Else
            'hide primary parent & child employment/school
            PrimaryParentEmploymentSchoolHeader.Visible = False
        End If

        'Employment / School - Secondary 
        Dim secondaryEmploymentSchoolParams = New List(Of SqlClient.SqlParameter)
        secondaryEmploymentSchoolParams.AddRange(params)
        ' Parent type 0 selects the secondary parent's rows.
        secondaryEmploymentSchoolParams.Add(New SqlClient.SqlParameter("@criParentTypeID", 0))
        Dim dsSecondaryEmploymentSchool As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_EmploymentSchool", secondaryEmploymentSchoolParams.ToArray())
        ' With no rows the secondary header stays hidden and subEmploymentSchool2 gets no report.
        If dsSecondaryEmploymentSchool.Tables(0).Rows.Count > 0 Then
            'set visible to true only if secondary parent info exists
            SecondaryParentEmploymentSchoolHeader.Visible = True
            Dim srEmploymentSchool2 As MELRATIA9600Report_EmploymentSchool2 = New MELRATIA9600Report_EmploymentSchool2()
            ' Same parameter hand-off as the primary subreport, using the secondary list.
            For Each param In secondaryEmploymentSchoolParams
                srEmploymentSchool2.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {
                    .Key = param.ParameterName,
                    .Type = param.SqlDbType,
                    .Value = Utilities.DefaultIfEmpty(param.Value, ""),
                    .PromptUser = False
                })
            Next
            For Each param In addParams
                srEmploymentSchool2.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter() With {
                    .Key = param.ParameterName,
                    .Type = param.SqlDbType,
                    .Value = Utilities.DefaultIfEmpty(param.Value, ""),
                    .PromptUser = False
                })
            Next
            srEmploymentSchool2.DataSource = dsSecondaryEmploymentSchool
            srEmploymentSchool2.DataMember = "TableName"
            subEmploymentSchool2.Report = srEmploymentSchool2
        Else
            'hide secondary parent employment/school
            SecondaryParentEmploymentSchoolHeader.Visible = False
        End If

        'Income Source 
        '[srptMELRATIA9600_IncomeSource]
        Dim dsIncomeSource As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_IncomeSource", params.ToArray())
        ' Income and need status use the plain criteria list with no extra parameters.
        Dim srIncomeSource As MELRATIA9600Report_IncomeSource = New MELRATIA9600Report_IncomeSource()
        srIncomeSource.DataSource = dsIncomeSource
        srIncomeSource.DataMember = "TableName"
        subIncomeSource.Report = srIncomeSource

        'Need Status
        Dim dsNeedStatus As DataSet = db.ExecuteProcedureReturnDataSet("srptMELRATIA9600_NeedStatus", params.ToArray())
        Dim srNeedStatus As MELRATIA9600Report_NeedStatus = New MELRATIA9600Report_NeedStatus()
        srNeedStatus.DataSource = dsNeedStatus
        srNeedStatus.DataMember = "TableName"
        subNeedStatus.Report = srNeedStatus

        ' _HideEffectiveDate is read from addParams; when it is set, the label and value are
        ' hidden together, otherwise both are shown.
        If Utilities.FindParameterValue(addParams, "_HideEffectiveDate") Then
            lblEffectiveDate.Visible = False
            txtEffectiveDate.Visible = False
        Else
            lblEffectiveDate.Visible = True
            txtEffectiveDate.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' Runs each time the income footer is laid out, so the choices below follow the current
    ''' record's rate and fee values.
    ''' </summary>
    Private Sub GroupFooter3_Format(sender As Object, e As EventArgs) Handles GroupFooter3.Format

        'make rate contextual to the practitioner
        '01/22/2019 Income Source Group 
        For Each cntrl As GrapeCity.ActiveReports.SectionReportModel.ARControl In GroupFooter3.Controls
            ' Controls tagged Display=Daily show only when the rate type code contains "2", and
            ' Monthly ones only when it contains "4"; a code such as "2,4" shows both. Controls
            ' with no Display tag are left untouched.
            Select Case Utilities.GetTag(cntrl.Tag, "Display")
                Case "Daily"
                    cntrl.Visible = txtRateTypeCode.Value.ToString.Contains("2")
                Case "Monthly"
                    cntrl.Visible = txtRateTypeCode.Value.ToString.Contains("4")
            End Select
        Next

        ' Projection fields show only when _ShowFamilyFeeProjection is 1; any other value hides
        ' both.
        If Me.Parameters("_ShowFamilyFeeProjection").Value = 1 Then
            txtFTFamilyFeeProjection.Visible = True
            txtPTFamilyFeeProjection.Visible = True
        Else
            txtFTFamilyFeeProjection.Visible = False
            txtPTFamilyFeeProjection.Visible = False
        End If

        ' Under fee schedule 1 the daily and hourly fee boxes are hidden and both checkboxes
        ' cleared; the monthly boxes are not touched here.
        If Me.Parameters("_FamilyFeeSchedule").Value = 1 Then
            txtFTFeeDaily.Visible = False
            txtPTFeeDaily.Visible = False
            txtFTFeeHourly.Visible = False
            txtPTFeeHourly.Visible = False
            chckFTFee.Checked = False
            chckPTFee.Checked = False
        End If


        ' The checks below only hide or clear controls, so they narrow what the schedule test
        ' above left. Type 1 hides the part-time column, type 2 the full-time one, and 0 clears
        ' both checkboxes.
        If txtFamilyFeeType.Value IsNot Nothing And txtFamilyFeeType.Value IsNot DBNull.Value Then
            If txtFamilyFeeType.Value = 1 Then
                txtPTFeeDaily.Visible = False
                txtPTFeeHourly.Visible = False
                txtPTFeeMonthly.Visible = False
                chckPTFee.Checked = False
            End If
            If txtFamilyFeeType.Value = 2 Then
                txtFTFeeDaily.Visible = False
                txtFTFeeHourly.Visible = False
                txtFTFeeMonthly.Visible = False
                chckFTFee.Checked = False
            End If
            If txtFamilyFeeType.Value = 0 Then
                chckFTFee.Checked = False
                chckPTFee.Checked = False
            End If
        Else
            ' With no fee type on the record neither checkbox is ticked.
            chckFTFee.Checked = False
            chckPTFee.Checked = False
        End If

    End Sub

    Private Sub PrimaryParentEmploymentSchoolHeader_BeforePrint(sender As Object, e As EventArgs) Handles PrimaryParentEmploymentSchoolHeader.BeforePrint
        ' Each print of this header adds its height into ScheduleGroupHeight; GroupHeader5 later
        ' compares the running total with its threshold.
        ScheduleGroupHeight += PrimaryParentEmploymentSchoolHeader.Height
    End Sub

    Private Sub SecondaryParentEmploymentSchoolHeader_BeforePrint(sender As Object, e As EventArgs) Handles SecondaryParentEmploymentSchoolHeader.BeforePrint
        ' Adds the secondary header's height into the same running total.
        ScheduleGroupHeight += SecondaryParentEmploymentSchoolHeader.Height
    End Sub

    ''' <summary>
    ''' Relies on the header BeforePrint handlers having already added their heights. For example,
    ''' two heights of 1.5 give 3.0, which is over 2.6, so no page break is forced; a total of 1.5
    ''' forces a new page after this header.
    ''' </summary>
    Private Sub Groupheader5_Format(sender As Object, e As EventArgs) Handles GroupHeader5.Format
        'Task 72269
        'if schedule section height is > 2.6 then don't keep with next
        If ScheduleGroupHeight > 2.6 Then
            GroupHeader5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
        Else
            GroupHeader5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        End If
    End Sub

End Class
