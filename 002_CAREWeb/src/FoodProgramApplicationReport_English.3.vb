' Rewrites each fetched record's fields before binding: it keeps the last four SSN characters,
' formats phones, turns stored flags, three categorical ID fields and a waiver flag into
' eligibility checkbox fields, and annualizes household income. The Format handlers then read
' those derived fields and the bound text boxes to show or hide controls. Each Format handler
' serves a section and its English-named twin, so both layouts share one rule set. The Fields
' collection is the shared state: FetchData writes the eligibility fields and
' FamilyIDFooter_Format reads them back, so fetch must run before the footer formats.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class FoodProgramApplicationReport_English
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Private Sub FoodProgramApplicationReport_English_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Math.Abs maps a stored true of -1 to 1, so later checks can compare against 1 alone.
        Fields.Item("AllFosterChild").Value = Math.Abs(Convert.ToInt32(Fields.Item("AllFosterChild").Value))
        ' A formatted SSN longer than four characters is cut to its last four; a shorter or empty
        ' one prints blank.
        Fields.Item("PrimarySSN").Value = IIf(Len(Utilities.FormatField(Fields.Item("PrimarySSN").Value, "SSN")) > 4, Right(Utilities.FormatField(Fields.Item("PrimarySSN").Value, "SSN"), 4), "")
        Fields.Item("PrimaryHomePhone").Value = Utilities.FormatField(Fields.Item("PrimaryHomePhone").Value, "PhoneNumber")

        Fields.Item("WorkPhone").Value = Utilities.FormatField(Fields.Item("WorkPhone").Value, "PhoneNumber")

        ' A stored flag of 1 or -1 prints "Yes"; any other value prints nothing.
        Fields.Item("FosterChildYes").Value = IIf(Math.Abs(Convert.ToInt32(Utilities.DefaultIfEmpty(Fields.Item("FosterChild").Value, 0))) = 1, "Yes", "")

        ' These two fields are complements, so exactly one foster-child checkbox is made visible
        ' in the family footer.
        Fields.Item("FosterChildEligibilityYes").Value = CBool(IIf(Math.Abs(Convert.ToInt32(Fields.Item("HasFosterChild").Value)) = 1, 1, 0))
        Fields.Item("FosterChildEligibilityNo").Value = CBool(IIf(Math.Abs(Convert.ToInt32(Fields.Item("HasFosterChild").Value)) = 1, 0, 1))

        ' This is true only when all three ID fields are DBNull, meaning no categorical ID exists;
        ' it does not mean the family is free.
        Dim CategoricFreeBool As Boolean = IsDBNull(Fields(txtFDPIRID.DataField).Value) And IsDBNull(Fields(txtCalWORKsID.DataField).Value) And IsDBNull(Fields(txtCaseNumber.DataField).Value)
        ' A null waiver counts as 0, and a waiver stored as 1 or -1 counts as set.
        Dim IgnoreIncomeBool As Boolean = Math.Abs(Convert.ToInt32(IIf(IsDBNull(Fields("WaiveFoodProgramEligibility").Value), 0, Fields("WaiveFoodProgramEligibility").Value))) = 1
        ' With no waiver, Yes is checked when any ID is present; a waiver always checks No.
        Fields.Item("CategoricallyFreeYes").Value = CBool(IIf(IgnoreIncomeBool, 0, Not CategoricFreeBool))
        Fields.Item("CategoricallyFreeNo").Value = CBool(IIf(IgnoreIncomeBool, 1, CategoricFreeBool))

        ' Any nonzero flag counts as set, so -1, 1 and 2 all read true.
        Dim IsFree As Boolean = Math.Abs(Convert.ToInt32(Utilities.DefaultIfEmpty(Fields.Item("FoodProgramFree").Value, 0))) <> 0
        Dim IsReduced As Boolean = Math.Abs(Convert.ToInt32(Utilities.DefaultIfEmpty(Fields.Item("FoodProgramReduced").Value, 0))) <> 0
        Dim IsBase As Boolean = Math.Abs(Convert.ToInt32(Utilities.DefaultIfEmpty(Fields.Item("FoodProgramIneligible").Value, 0))) <> 0

        ' With any ID present and no waiver, Free is true and ReducedPrice and Base are false.
        ' With no ID, each follows its stored flag. A waiver always forces Free and ReducedPrice
        ' off and Base on.
        Fields.Item("Free").Value = CBool(IIf(IgnoreIncomeBool, 0, IIf(CategoricFreeBool, IsFree, 1)))
        Fields.Item("ReducedPrice").Value = CBool(IIf(IgnoreIncomeBool, 0, IIf(CategoricFreeBool, IsReduced, 0)))
        Fields.Item("Base").Value = CBool(IIf(IgnoreIncomeBool, 1, IIf(CategoricFreeBool, IsBase, 0)))

        ' Monthly income becomes annual, for example 2500 becomes 30000. A null stays null, so the
        ' total prints blank.
        If Fields.Item("TotalHouseHoldIncome").Value IsNot System.DBNull.Value Then
            Fields.Item("TotalHouseHoldIncome").Value = Utilities.DefaultIfEmpty(Fields.Item("TotalHouseHoldIncome").Value, 0.0) * 12.0
        End If

        Fields.Item("ProgramYear").Value = "Program Year " & Fields.Item("ReportYear").Value
        ' Header text boxes are refilled on every fetched record from that record's header
        ' columns.
        txtCenterPhone.Value = Utilities.FixPhoneFormat(Fields.Item("HDR_PhoneNumber").Value)
        txtCenterName.Value = Fields.Item("HDR_CenterName").Value
        txtCenterAddress.Value = Fields.Item("HDR_Address").Value & " " & Fields.Item("HDR_City").Value & " " & Utilities.FormatField(Fields("HDR_ZipCode").Value, "ZipCode")

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format, DetailEnglish.Format

        For Each ctl As Object In Detail.Controls
            ' And is bitwise here. A control tagged 3 shows for detail type 1 or 2, and one tagged
            ' 4 is hidden for type 1. An empty DetailType tag becomes 0, so that control is always
            ' hidden.
            If CInt(Utilities.ReplaceValue(Utilities.GetTag(ctl.Tag, "DetailType"), "", 0)) And txtDetailTypeDetail.Value Then
                ctl.Visible = True
            Else
                ctl.Visible = False
            End If
        Next

        ' This repeats the categorical test from FetchData using the bound text boxes: any ID
        ' hides the income lines, child name and counter.
        If Not IsDBNull(txtFDPIRID.Value) Or Not IsDBNull(txtCalWORKsID.Value) Or Not IsDBNull(txtCaseNumber.Value) Then
            txtWorkIncome.Visible = False
            txtChildSupportIncome.Visible = False
            txtSSIncome.Visible = False
            txtOtherIncome.Visible = False
            txtChildName.Visible = False
            txtCounter.Visible = False
        Else
            ' A null or zero income prints blank. A nonzero amount gets a monthly suffix, for
            ' example 1234.5 becomes "1,234.50/monthly" and -50 becomes "(50.00)/monthly".
            If Fields("WorkerIncome").Value IsNot System.DBNull.Value Then
                If Fields("WorkerIncome").Value <> 0 Then
                    txtWorkIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("WorkerIncome").Value, "/monthly")
                Else
                    txtWorkIncome.Value = ""
                End If
            Else
                txtWorkIncome.Value = ""
            End If

            If Fields("ChildSupportIncome").Value IsNot System.DBNull.Value Then
                If Fields("ChildSupportIncome").Value <> 0 Then
                    txtChildSupportIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("ChildSupportIncome").Value, "/monthly")
                Else
                    txtChildSupportIncome.Value = ""
                End If
            Else
                txtChildSupportIncome.Value = ""
            End If

            If Fields("SSIncome").Value IsNot System.DBNull.Value Then
                If Fields("SSIncome").Value <> 0 Then
                    txtSSIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("SSIncome").Value, "/monthly")
                Else
                    txtSSIncome.Value = ""
                End If
            Else
                txtSSIncome.Value = ""
            End If

            If Fields("OtherIncome").Value IsNot System.DBNull.Value Then
                If Fields("OtherIncome").Value <> 0 Then
                    txtOtherIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("OtherIncome").Value, "/monthly")
                Else
                    txtOtherIncome.Value = ""
                End If
            Else
                txtOtherIncome.Value = ""
            End If
        End If
    End Sub
    Private Sub FamilyIDHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles FamilyIDHeader.Format, FamilyIDHeaderEnglish.Format
        ' The family header prints only when its bound value equals 1.
        FamilyIDHeader.Visible = (txtFamilyIDHeader.Value = 1)
    End Sub

    Private Sub DetailTypeFooter_Format(sender As Object, e As EventArgs) Handles DetailTypeFooter.Format, DetailTypeFooterEnglish.Format
        For Each ctl As Object In DetailTypeFooter.Controls
            ' This uses the same bitwise tag match as the detail section, compared against the
            ' footer's own detail-type value.
            If CInt(Utilities.ReplaceValue(Utilities.GetTag(ctl.Tag, "DetailType"), "", 0)) And txtDetailTypeFooter.Value Then
                ctl.Visible = True
            Else
                ctl.Visible = False
            End If
        Next
    End Sub

    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format, FamilyIDFooterEnglish.Format
        ' When any categorical ID is present, the household total is hidden, so the annualized
        ' figure from FetchData is not shown.
        If Not IsDBNull(txtFDPIRID.Value) Or Not IsDBNull(txtCalWORKsID.Value) Or Not IsDBNull(txtCaseNumber.Value) Then
            txtTotalHouseHoldIncome.Visible = False
        Else
            txtTotalHouseHoldIncome.Visible = True
        End If
        ' Each checkbox's visibility comes from the Boolean fields set in FetchData; an empty
        ' field becomes 0 and hides the box.
        txtCategoricallyFreeYes.Visible = Utilities.DefaultIfEmpty(Fields("CategoricallyFreeYes").Value, 0)
        txtCategoricallyFreeNo.Visible = Utilities.DefaultIfEmpty(Fields("CategoricallyFreeNo").Value, 0)
        txtFosterChildYes.Visible = Utilities.DefaultIfEmpty(Fields("FosterChildEligibilityYes").Value, 0)
        txtFosterChildNo.Visible = Utilities.DefaultIfEmpty(Fields("FosterChildEligibilityNo").Value, 0)
        txtFree.Visible = Utilities.DefaultIfEmpty(Fields("Free").Value, 0)
        txtReducedPrice.Visible = Utilities.DefaultIfEmpty(Fields("ReducedPrice").Value, 0)
        txtBase.Visible = Utilities.DefaultIfEmpty(Fields("Base").Value, 0)
    End Sub

    Private Sub DetailTypeHeader_Format(sender As Object, e As EventArgs) Handles DetailTypeHeader.Format, DetailTypeHeaderEnglish.Format
        ' The detail-type header prints only for detail type 2.
        DetailTypeHeader.Visible = (txtDetailTypeHeader.Value = 2)
    End Sub
End Class
