' Turns each record of a food program application into printable values and decides which report
' controls appear. DataInitialize registers calculated fields, and FetchData fills them for each
' record: eligibility flags, the last four SSN characters, formatted phones, annualized income,
' the program year and the center header boxes. The Format handlers then set visibility. Detail
' and footer controls are shown by matching a bit mask in each control's tag against a detail-type
' text box. Any ID on the record hides the income and child lines.
Imports GrapeCity.ActiveReports

Partial Public Class FoodProgramApplicationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCategoricallyFreeYes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCategoricallyFreeNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFosterChildYes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFosterChildNo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtFree As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtReducedPrice As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBase As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Calculated fields must exist before FetchData assigns them. Names read in FetchData but not
    ''' added here, such as AllFosterChild or PrimarySSN, have to come from the bound data source.
    ''' </summary>
    Private Sub FoodProgramApplicationReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("CategoricallyFreeYes")
        Fields.Add("CategoricallyFreeNo")
        Fields.Add("FosterChildYes")
        Fields.Add("FosterChildEligibilityNo")
        Fields.Add("FosterChildEligibilityYes")
        Fields.Add("Free")
        Fields.Add("ReducedPrice")
        Fields.Add("Base")
        Fields.Add("PhoneNumber")
        Fields.Add("CenterName")
        Fields.Add("Address")
        Fields.Add("City")
        Fields.Add("ZipCode")
        Fields.Add("ProgramYear")
    End Sub

    Private Sub FoodProgramApplicationReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Math.Abs maps a stored -1 to 1, so either sign of a true flag reads as 1.
        Fields("AllFosterChild").Value = Math.Abs(Convert.ToInt32(Fields("AllFosterChild").Value))
        ' Only the last four characters of the formatted SSN are kept, and only when it is longer
        ' than four characters; otherwise the field is blank. IIf evaluates both branches, so
        ' FormatField runs every time.
        Fields("PrimarySSN").Value = IIf(Len(FormatField(Fields("PrimarySSN").Value, "SSN")) > 4, Right(FormatField(Fields("PrimarySSN").Value, "SSN"), 4), "")
        Fields("PrimaryHomePhone").Value = FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Fields("WorkPhone").Value = FormatField(Fields("WorkPhone").Value, "PhoneNumber")

        ' Shows "Yes" only when the absolute value is exactly 1; anything else prints as an empty
        ' string.
        Fields("FosterChildYes").Value = IIf(Math.Abs(Convert.ToInt32(DefaultIfEmpty(Fields("FosterChild").Value, 0))) = 1, "Yes", "")

        ' These two flags are always opposites, so exactly one eligibility box is marked.
        Fields("FosterChildEligibilityYes").Value = IIf(Math.Abs(Convert.ToInt32(Fields("HasFosterChild").Value)) = 1, True, False)
        Fields("FosterChildEligibilityNo").Value = IIf(Math.Abs(Convert.ToInt32(Fields("HasFosterChild").Value)) = 1, False, True)

        ' This is True only when the current record's fields behind all three ID boxes are DBNull.
        ' A blank but non-null value still counts as an ID.
        Dim missingIds As Boolean = IsDBNull(Fields(txtFDPIRID.DataField).Value) And IsDBNull(Fields(txtCalWORKsID.DataField).Value) And IsDBNull(Fields(txtCaseNumber.DataField).Value)
        ' A DBNull waiver counts as 0, which means the record is not categorically free.
        Dim categoricallyFree As Boolean = Math.Abs(Convert.ToInt32(IIf(IsDBNull(Fields("WaiveFoodProgramEligibility").Value), 0, Fields("WaiveFoodProgramEligibility").Value))) = 1
        ' Yes is False and No is True when the waiver is set. With no waiver, they follow the IDs:
        ' any ID gives Yes True and No False, and no IDs give Yes False and No True.
        Fields("CategoricallyFreeYes").Value = CBool(IIf(categoricallyFree, 0, Not missingIds))
        Fields("CategoricallyFreeNo").Value = CBool(IIf(categoricallyFree, 1, missingIds))

        ' Any nonzero value, negative included, counts as collected.
        Dim collectFree As Boolean = Math.Abs(Convert.ToInt32(DefaultIfEmpty(Fields("FoodProgramFree").Value, 0))) <> 0
        Dim collectReduced As Boolean = Math.Abs(Convert.ToInt32(DefaultIfEmpty(Fields("FoodProgramReduced").Value, 0))) <> 0
        Dim collectIneligible As Boolean = Math.Abs(Convert.ToInt32(DefaultIfEmpty(Fields("FoodProgramIneligible").Value, 0))) <> 0

        ' With the waiver, Free and Reduced are False and Base is True. With an ID and no waiver,
        ' Free is True. With no ID, the collected Free, Reduced and Ineligible flags decide.
        Fields("Free").Value = CBool(IIf(categoricallyFree, 0, IIf(missingIds, collectFree, 1)))
        ' Example: with no waiver, no IDs and FoodProgramReduced = -1, ReducedPrice becomes True.
        ' Nothing here stops Free, ReducedPrice and Base from all being True at once.
        Fields("ReducedPrice").Value = CBool(IIf(categoricallyFree, 0, IIf(missingIds, collectReduced, 0)))
        Fields("Base").Value = CBool(IIf(categoricallyFree, 1, IIf(missingIds, collectIneligible, 0)))

        ' A DBNull income is left untouched. Otherwise the value is multiplied by 12, so 2,500
        ' becomes 30,000.
        If Fields("TotalHouseHoldIncome").Value IsNot DBNull.Value Then
            Fields("TotalHouseHoldIncome").Value = DefaultIfEmpty(Fields("TotalHouseHoldIncome").Value, 0.0) * 12.0
        End If

        Fields("ProgramYear").Value = "Program Year " & Fields("ReportYear").Value

        ' The header boxes are rewritten from the HDR_ fields of each fetched record.
        txtCenterPhone.Value = FixPhoneFormat(Fields("HDR_PhoneNumber").Value)
        txtCenterName.Value = Fields("HDR_CenterName").Value
        txtCenterAddress.Value = Fields("HDR_Address").Value & " " & Fields("HDR_City").Value & " " & FormatField(Fields("HDR_ZipCode").Value, "ZipCode")
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        For Each ctl As Object In Me.Detail.Controls
            ' A control is shown only when its DetailType tag number shares a bit with the current
            ' detail type. For example, 3 And 2 = 2 shows it, while 4 And 2 = 0 hides it.
            If CInt(ReplaceValue(GetTag(ctl.Tag, "DetailType"), "", 0)) And txtDetailTypeDetail.Value Then
                ctl.Visible = True
            Else
                ctl.Visible = False
            End If
        Next
        ' This runs after the tag loop, so it overrides that loop's choices. Any non-DBNull ID box
        ' hides the income and child controls and skips the income formatting below. It checks the
        ' text boxes, while FetchData checked the underlying fields.
        If Not IsDBNull(txtFDPIRID.Value) Or Not IsDBNull(txtCalWORKsID.Value) Or Not IsDBNull(txtCaseNumber.Value) Then
            Me.txtWorkIncome.Visible = False
            Me.txtChildSupportIncome.Visible = False
            Me.txtSSIncome.Visible = False
            Me.txtOtherIncome.Visible = False

            Me.txtChildName.Visible = False
            Me.txtCounter.Visible = False
            Exit Sub
        End If

        ' A DBNull or zero amount prints blank. A nonzero amount gets thousands separators and
        ' parentheses for negatives: 1234.5 becomes "1,234.50/monthly" and -50 becomes
        ' "(50.00)/monthly".
        If Me.Fields("WorkerIncome").Value IsNot DBNull.Value Then
            If Me.Fields("WorkerIncome").Value <> 0 Then
                Me.txtWorkIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Me.Fields("WorkerIncome").Value, "/monthly")
            Else
                Me.txtWorkIncome.Value = ""
            End If
        Else
            Me.txtWorkIncome.Value = ""
        End If

        ' Follows the same blank-or-formatted rule as work income.
        If Me.Fields("ChildSupportIncome").Value IsNot DBNull.Value Then
            If Me.Fields("ChildSupportIncome").Value <> 0 Then
                Me.txtChildSupportIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Me.Fields("ChildSupportIncome").Value, "/monthly")
            Else
                Me.txtChildSupportIncome.Value = ""
            End If
        Else
            Me.txtChildSupportIncome.Value = ""
        End If

        ' Follows the same blank-or-formatted rule as work income.
        If Me.Fields("SSIncome").Value IsNot DBNull.Value Then
            If Me.Fields("SSIncome").Value <> 0 Then
                Me.txtSSIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Me.Fields("SSIncome").Value, "/monthly")
            Else
                Me.txtSSIncome.Value = ""
            End If
        Else
            Me.txtSSIncome.Value = ""
        End If

        ' Follows the same blank-or-formatted rule as work income.
        If Me.Fields("OtherIncome").Value IsNot DBNull.Value Then
            If Me.Fields("OtherIncome").Value <> 0 Then
                Me.txtOtherIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Me.Fields("OtherIncome").Value, "/monthly")
            Else
                Me.txtOtherIncome.Value = ""
            End If
        Else
            Me.txtOtherIncome.Value = ""
        End If
    End Sub

    Private Sub FamilyIDHeader_Format(sender As Object, e As EventArgs) Handles FamilyIDHeader.Format
        ' The family header prints only when its text box equals 1; any other value hides the
        ' whole section.
        If Me.txtFamilyIDHeader.Value = 1 Then
            Me.FamilyIDHeader.Visible = True
        Else
            Me.FamilyIDHeader.Visible = False
        End If
    End Sub

    Private Sub DetailTypeFooter_Format(sender As Object, e As EventArgs) Handles DetailTypeFooter.Format
        For Each ctl As Object In Me.DetailTypeFooter.Controls
            ' Uses the same bit-mask test as the detail section, but against txtDetailTypeFooter,
            ' so footer controls follow their own detail type.
            If CInt(ReplaceValue(GetTag(ctl.Tag, "DetailType"), "", 0)) And txtDetailTypeFooter.Value Then
                ctl.Visible = True
            Else
                ctl.Visible = False
            End If
        Next
    End Sub

End Class
