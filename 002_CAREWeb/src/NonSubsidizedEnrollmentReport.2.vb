' Produces an enrollment agreement report: each fetched row becomes a detail record of family
' contact data followed by policy paragraphs that name the agency. The DataInitialize handler
' registers the calculated field names before any data is read, so that FetchData can assign them
' for every record. FetchData formats names, phones, SSNs and the city/state/zip line through the
' Utilities helpers, using bound columns that the data source must supply. It then builds the
' policy text around the agency name. Finally it switches the detail section between its normal
' controls and a single message, depending on whether the row has a schedule detail ID.
Partial Public Class NonSubsidizedEnrollmentReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label444 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label445 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label447 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line477 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtNoticeOfInterviewInspection As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Hidden on every record that has a schedule detail ID, because FetchData hides it after
    ''' making the other detail controls visible.
    ''' </summary>
    Private WithEvents txtRequirementForEnrollment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents ghChildID As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents gfChildID As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents PageAfterFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' The only detail control left visible when the row has no schedule detail ID; FetchData sets
    ''' its text for that case.
    ''' </summary>
    Private WithEvents txtNoDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Runs once before data is read. It registers each calculated field name that FetchData later
    ''' assigns, since an unregistered name would fail to resolve.
    ''' </summary>
    Private Sub NonSubsidizedEnrollmentReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ParentAddress")
        Fields.Add("HomePhone")
        Fields.Add("PrimaryParent")
        Fields.Add("SecondaryParent")
        Fields.Add("PrimarySSN")
        Fields.Add("PrimaryWorkPhone")
        Fields.Add("SecondarySSN")
        Fields.Add("SecondaryWorkPhone")
        Fields.Add("ChildName")
        Fields.Add("NoDetail")
        Fields.Add("StaffSignature")
        Fields.Add("RequirementForEnrollment")
        Fields.Add("OtherFeePaymentInformation")
        Fields.Add("NoticeOfInterviewInspection")
        Fields.Add("SuspensionPolicies")
        Fields.Add("UnlimetedAccess")
        Fields.Add("TransportingChildren")
    End Sub

    ''' <summary>
    ''' Runs once per data row. The formatted values are read from bound columns such as City,
    ''' State, ZipCode, FirstName and AgencyName, so those columns must exist in the query.
    ''' </summary>
    Private Sub NonSubsidizedEnrollmentReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' set custom fields
        Fields("ParentAddress").Value = Utilities.FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)
        Fields("HomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Fields("PrimaryParent").Value = Utilities.FixName(Fields("PrimaryFirstName").Value, Fields("PrimaryLastName").Value, 0)
        Fields("SecondaryParent").Value = Utilities.FixName(Fields("SecondaryFirstName").Value, Fields("SecondaryLastName").Value, 0)
        ' Reads and writes the same field name, so the raw SSN is replaced by its formatted form.
        Fields("PrimarySSN").Value = Utilities.FormatField(Fields("PrimarySSN").Value, "SSN")
        Fields("PrimaryWorkPhone").Value = Utilities.FormatField(Fields("PrimaryWorkPhone").Value, "PhoneNumber")
        Fields("SecondarySSN").Value = Utilities.FormatField(Fields("SecondarySSN").Value, "SSN")
        Fields("SecondaryWorkPHone").Value = Utilities.FormatField(Fields("SecondaryWorkPhone").Value, "PhoneNumber")
        Fields("ChildName").Value = Utilities.FixName(Fields("FirstName").Value, Fields("LastName").Value, 0)
        ' The schedule detail ID is joined to the message text before the empty-value check.
        Fields("NoDetail").Value = Utilities.DefaultIfEmpty(Fields("ScheduleDetailID").Value & "  No day or rate information has been entered for this schedule.", "Schedule Detail:")
        ' AgencyName gets an empty-string default, so a missing name gives " Staff Signature:"
        ' with a leading space; "Acme" gives "Acme Staff Signature:".
        Fields("StaffSignature").Value = Utilities.DefaultIfEmpty(Fields("AgencyName").Value, "").ToString & " Staff Signature:"
        ' The agency name appears inside the sentence, for example "...following Acme Drop-in
        ' policy."
        Fields("RequirementForEnrollment").Value = "Drop-in care may be available upon agreement with Site Supervisor and following " & Utilities.DefaultIfEmpty(Fields("AgencyName").Value, "") & " " & "Drop-in" & " policy."
        ' The literal pieces are joined with a space between "checks" and "through" in the
        ' printed text.
        Fields("OtherFeePaymentInformation").Value = Utilities.DefaultIfEmpty(Fields("AgencyName").Value, "") & " charges a $25.00 fee for all returned checks.  Our bank automatically sends checks " & "through two times before returning them to " & Utilities.DefaultIfEmpty(Fields("AgencyName").Value, "") & ". Your account may be subject to two (2) Non-sufficient Fund charges by your bank.  Future payments must be cash or a money order for a period of 6 months.  If NSF occurs a second time, payment must be made with a money" & " order or cash only."
        ' Each policy paragraph below begins with or embeds the agency name, using the same
        ' empty-string default.
        Fields("NoticeOfInterviewInspection").Value = Utilities.DefaultIfEmpty(Fields("AgencyName").Value, "") & " shall make provisions for private interviews with any child(ren), staff member; and for the examination of all records relating to the operation of the facility by the agency."
        Fields("SuspensionPolicies").Value = "If children are suspended by " & Utilities.DefaultIfEmpty(Fields("AgencyName").Value, "") & " from school age care, the family will be charged for that day as scheduled."
        Fields("UnlimetedAccess").Value = Utilities.DefaultIfEmpty(Fields("AgencyName").Value, "") & " allows unlimited access to children by enrolling parent/adult."
        Fields("TransportingChildren").Value = Utilities.DefaultIfEmpty(Fields("AgencyName").Value, "") & " is not responsible for any child/children being escorted to and from the school bus and the center."


        ' A missing schedule detail ID maps to -1, which selects the message-only layout for this
        ' record.
        If Utilities.DefaultIfEmpty(Fields("ScheduleDetailID").Value, -1) = -1 Then
            txtNoDetail.Value = "  No day or rate information has been entered for this schedule."
            ' Visibility is set on every control in both branches because the same detail controls
            ' are reused for each record. Without this, a control hidden for one row would stay
            ' hidden on later rows.
            For Each ctl In Detail1.Controls
                If ctl.Name <> "txtNoDetail" Then
                    ctl.visible = False
                Else
                    ctl.visible = True
                End If
            Next
        Else
            ' Restores the normal layout and hides the message, undoing whatever a previous
            ' message-only record changed.
            For Each ctl In Detail1.Controls
                If ctl.Name <> "txtNoDetail" Then
                    ctl.visible = True
                Else
                    ctl.visible = False
                End If
            Next
            ' These two are hidden after the loop because the loop has just made them visible.
            ' Reversing the order would show them.
            Me.txtScheduleDetailID.Visible = False
            Me.txtRequirementForEnrollment.Visible = False

        End If
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
    End Sub
End Class
