Imports CAREWeb.ReportViewModels

Partial Public Class FoodProgramApplicationReport_1
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Designer Generated Code"

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
#End Region

#Region "Event Handlers"
    ''' <summary>
    ''' Runs once per record before formatting. It normalizes flags, masks the SSN, formats phones
    ''' and derives the checkbox and header values from the fetched fields.
    ''' </summary>
    Private Sub FoodProgramApplicationReport_1_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'PURPOSE: When report is run, set the values of a few fields to display in the report

        'Ensure the value is not negative
        Fields("AllFosterChild").Value = Math.Abs(Convert.ToInt32(Fields("AllFosterChild").Value))

        'Only keep last 4 digits of SSN
        Fields("PrimarySSN").Value = IIf(Len(Utilities.FormatField(Fields("PrimarySSN").Value, "SSN")) > 4, Right(Utilities.FormatField(Fields("PrimarySSN").Value, "SSN"), 4), "")

        'Phone Numbers
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Fields("WorkPhone").Value = Utilities.FormatField(Fields("WorkPhone").Value, "PhoneNumber")

        'Foster Children
        'Yes: if Family has Foster Children
        Fields("FosterChildYes").Value = IIf(Math.Abs(Convert.ToInt32(Utilities.DefaultIfEmpty(Fields("FosterChild").Value, 0))) = 1, "Yes", "")

        'Yes/No: if Family has Foster Children who are not eligible 
        Fields("FosterChildEligibilityYes").Value = CBool(IIf(Math.Abs(Convert.ToInt32(Fields("HasFosterChild").Value)) = 1, 1, 0))
        Fields("FosterChildEligibilityNo").Value = CBool(IIf(Math.Abs(Convert.ToInt32(Fields("HasFosterChild").Value)) = 1, 0, 1))

        'Fields needed for Free/Reduced/Base checkboxes
        'Note: Condition for if no case number is entered affects these checkboxes as well
        If chkSpanish_S.Checked Then
            ' Read the fields bound to the text boxes of the chosen language. It is true only when all
            ' three ID fields are DBNull, so an empty string counts as entered.
            noCaseNumberEntered = (IsDBNull(Fields(txtFDPIRIDSpanish.DataField).Value) And IsDBNull(Fields(txtCalWORKsIDSpanish.DataField).Value) And IsDBNull(Fields(txtCaseNumberSpanish.DataField).Value))
        Else
            noCaseNumberEntered = (IsDBNull(Fields(txtFDPIRIDEnglish.DataField).Value) And IsDBNull(Fields(txtCalWORKsIDEnglish.DataField).Value) And IsDBNull(Fields(txtCaseNumberEnglish.DataField).Value))
        End If

        'Yes/No (0/1) / No Opinion (2) checking 
        Dim waived As Boolean = Math.Abs(Convert.ToInt32(IIf(IsDBNull(Fields("WaiveFoodProgramEligibility").Value), 0, Fields("WaiveFoodProgramEligibility").Value))) = 1
        ' With a waiver, Yes is always false and No always true. Otherwise Yes means at least one
        ' of the three case or ID numbers is present.
        Fields("CategoricallyFreeYes").Value = CBool(IIf(waived, 0, Not noCaseNumberEntered))
        Fields("CategoricallyFreeNo").Value = CBool(IIf(waived, 1, noCaseNumberEntered))

        ' Any nonzero flag, including -1, counts as eligible. Empty defaults to 0.
        Dim freeEligible As Boolean = Math.Abs(Convert.ToInt32(DefaultIfEmpty(Fields("FoodProgramFree").Value, 0))) <> 0
        Dim reducedEligible As Boolean = Math.Abs(Convert.ToInt32(DefaultIfEmpty(Fields("FoodProgramReduced").Value, 0))) <> 0
        Dim baseEligible As Boolean = Math.Abs(Convert.ToInt32(DefaultIfEmpty(Fields("FoodProgramIneligible").Value, 0))) <> 0
        ' Truth table for these three boxes. Waived: Free and Reduced off and Base on. Case number
        ' present and not waived: Free on, Reduced and Base off. No case number: each box takes its
        ' stored flag.
        Fields("Free").Value = CBool(IIf(waived, 0, IIf(noCaseNumberEntered, freeEligible, 1)))
        Fields("ReducedPrice").Value = CBool(IIf(waived, 0, IIf(noCaseNumberEntered, reducedEligible, 0)))
        Fields("Base").Value = CBool(IIf(waived, 1, IIf(noCaseNumberEntered, baseEligible, 0)))

        'Multiply Total Household by 12 (display yearly amount)
        If Fields("TotalHouseHoldIncome").Value IsNot DBNull.Value Then
            ' Monthly total to yearly: 2,500.00 becomes 30,000.00. A null total stays null and is
            ' not multiplied.
            Fields("TotalHouseHoldIncome").Value = DefaultIfEmpty(Fields("TotalHouseHoldIncome").Value, 0.0) * 12.0
        End If

        'Program Year
        Fields("ProgramYear").Value = "Program Year " & Fields("ReportYear").Value

        'Set Header Data for CACFP Logo for English
        txtCenterPhoneEnglish.Value = Utilities.FixPhoneFormat(Fields("HDR_PhoneNumber").Value)
        ' Both English and Spanish header boxes are filled for every record. The language checkbox
        ' decides which set is visible.
        txtCenterNameEnglish.Value = Fields("HDR_CenterName").Value
        txtCenterAddressEnglish.Value = Fields("HDR_Address").Value & " " & Fields("HDR_City").Value & " " & Utilities.FormatField(Fields("HDR_ZipCode").Value, "ZipCode")

        'For Spanish
        txtPhoneNumberSpanish.Value = Utilities.FixPhoneFormat(Fields("HDR_PhoneNumber").Value)
        txtCenterNameSpanish.Value = Fields("HDR_CenterName").Value
        txtAddressSpanish.Value = Fields("HDR_Address").Value & " " & Fields("HDR_City").Value & " " & Utilities.FormatField(Fields("HDR_ZipCode").Value, "ZipCode")


    End Sub

    ''' <summary>
    ''' Shows the detail controls for the chosen language and detail type. It then either hides the
    ''' income lines or fills them with monthly amounts.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        'english/spanish fields matching

        Dim DetailTypeValue As Integer
        If chkSpanish_S.Checked Then

            'Fields that are written in Spanish
            For Each obj In Detail.Controls
                'Visible = True if field is written in Spanish
                Select Case Right(obj.Name, 7)
                    Case "English"
                        obj.Visible = Not (chkSpanish_S.Checked)
                    Case "Spanish"
                        obj.Visible = chkSpanish_S.Checked
                    Case Else
                        obj.Visible = False
                End Select


                'Display the Detail Type if the value matches the Detail Type of the field
                DetailTypeValue = ReplaceValue(GetTag(obj.Tag, "DetailType"), "", 0)
                ' Bitwise And: a control shows when its DetailType tag shares a bit with this
                ' row's detail type. For example, tag 6 with type 2 shows and tag 4 with type 2
                ' does not. A tag of 0 never matches.
                If DetailTypeValue And txtDetailTypeDetail_S.Value Then
                    obj.Visible = True
                Else
                    obj.Visible = False
                End If
            Next

            'Check if any fields are being displayed on the detail section
            If (Not IsDBNull(txtFDPIRIDSpanish.Value) Or Not IsDBNull(txtCalWORKsIDSpanish.Value) Or Not IsDBNull(txtCaseNumberSpanish.Value)) Or txtAllFosterChild_S.Value = 1 Then

                'If not fields are displaying on detail, set all fields on the detail section to invisible
                '(except the header fields---detail type and count) 
                txtWorkIncomeSpanish.Visible = False
                txtChildSupportIncomeSpanish.Visible = False
                txtSSIncomeSpanish.Visible = False
                txtOtherIncomeSpanish.Visible = False
                txtChildNameSpanish.Visible = False
                txtCounterSpanish.Visible = False
            Else

                If Fields("WorkerIncome").Value IsNot DBNull.Value Then
                    If Fields("WorkerIncome").Value <> 0 Then
                        ' Positive amounts print as "1,234.50/monthly" and negatives in
                        ' parentheses, for example "(50.00)/monthly". Zero and null print blank.
                        txtWorkIncomeSpanish.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("WorkerIncome").Value, "/monthly")
                    Else
                        txtWorkIncomeSpanish.Value = ""
                    End If
                Else
                    txtWorkIncomeSpanish.Value = ""
                End If

                If Fields("ChildSupportIncome").Value IsNot DBNull.Value Then
                    If Fields("ChildSupportIncome").Value <> 0 Then
                        txtChildSupportIncomeSpanish.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("ChildSupportIncome").Value, "/monthly")
                    Else
                        txtChildSupportIncomeSpanish.Value = ""
                    End If
                Else
                    txtChildSupportIncomeSpanish.Value = ""
                End If

                If Fields("SSIncome").Value IsNot DBNull.Value Then
                    If Fields("SSIncome").Value <> 0 Then
                        txtSSIncomeSpanish.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("SSIncome").Value, "/monthly")
                    Else
                        txtSSIncomeSpanish.Value = ""
                    End If
                Else
                    txtSSIncomeSpanish.Value = ""
                End If

                If Fields("OtherIncome").Value IsNot DBNull.Value Then
                    If Fields("OtherIncome").Value <> 0 Then
                        txtOtherIncomeSpanish.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("OtherIncome").Value, "/monthly")
                    Else
                        txtOtherIncomeSpanish.Value = ""
                    End If
                Else
                    txtOtherIncomeSpanish.Value = ""
                End If
            End If

        Else

            'English
            For Each obj In Detail.Controls
                DetailTypeValue = ReplaceValue(GetTag(obj.Tag, "DetailType_E"), "", 0)
                Select Case Right(obj.Name, 7)
                    Case "English"
                        obj.Visible = Not (chkSpanish_S.Checked)
                    Case "Spanish"
                        obj.Visible = chkSpanish_S.Checked
                    Case Else
                        obj.Visible = False
                End Select

                'Display the Detail Type if the value matches the Detail Type of the field
                If DetailTypeValue And txtDetailTypeDetailEnglish.Value Then
                    obj.Visible = True
                Else
                    obj.Visible = False
                End If
            Next

            'Check if any fields are being displayed on the detail section
            If (Not IsDBNull(txtFDPIRIDEnglish.Value) Or Not IsDBNull(txtCalWORKsIDEnglish.Value) Or Not IsDBNull(txtCaseNumberEnglish.Value)) Or txtAllFosterChild_S.Value = 1 Then

                'If not fields are displaying on detail, set all fields on the detail section to invisible
                '(except the header fields---detail type and count)
                txtWorkIncomeEnglish.Visible = False
                txtChildSupportIncomeEnglish.Visible = False
                txtSSIncomeEnglish.Visible = False
                txtOtherIncomeEnglish.Visible = False
                txtChildNameEnglish.Visible = False
                txtCounterEnglish.Visible = False
            Else
                If Fields("WorkerIncome").Value IsNot DBNull.Value Then
                    If Fields("WorkerIncome").Value <> 0 Then
                        txtWorkIncomeEnglish.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("WorkerIncome").Value, "/monthly")
                    Else
                        txtWorkIncomeEnglish.Value = ""
                    End If
                Else
                    txtWorkIncomeEnglish.Value = ""
                End If

                If Fields("ChildSupportIncome").Value IsNot DBNull.Value Then
                    If Fields("ChildSupportIncome").Value <> 0 Then
                        txtChildSupportIncomeEnglish.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("ChildSupportIncome").Value, "/monthly")
                    Else
                        txtChildSupportIncomeEnglish.Value = ""
                    End If
                Else
                    txtChildSupportIncomeEnglish.Value = ""
                End If

                If Fields("SSIncome").Value IsNot DBNull.Value Then
                    If Fields("SSIncome").Value <> 0 Then
                        txtSSIncomeEnglish.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("SSIncome").Value, "/monthly")
                    Else
                        txtSSIncomeEnglish.Value = ""
                    End If
                Else
                    txtSSIncomeEnglish.Value = ""
                End If

                If Fields("OtherIncome").Value IsNot DBNull.Value Then
                    If Fields("OtherIncome").Value <> 0 Then
                        txtOtherIncomeEnglish.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("OtherIncome").Value, "/monthly")
                    Else
                        txtOtherIncomeEnglish.Value = ""
                    End If
                Else
                    txtOtherIncomeEnglish.Value = ""
                End If
            End If

        End If
    End Sub

    Private Sub FamilyIDHeader_Format(sender As Object, e As EventArgs) Handles FamilyIDHeader.Format
        'PURPOSE: to switch English/spanish fields before running the report
        'Visible = True if field is written in Spanish
        FamilyIDHeader.Visible = txtFamilyIDHeader_E.Value = 1
        For Each obj In FamilyIDHeader.Controls
            ' Right(name, 7) matches only names ending in the full word "English" or "Spanish".
            ' Controls ending in "_E" or "_S", such as chkSpanish_S, fall to Case Else and are
            ' hidden.
            Select Case Right(obj.Name, 7)
                Case "English"
                    obj.Visible = Not (chkSpanish_S.Checked)
                Case "Spanish"
                    obj.Visible = chkSpanish_S.Checked
                Case Else
                    obj.Visible = False
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Shows only the footer controls whose DetailType tag matches the footer's detail type.
    ''' </summary>
    Private Sub DetailTypeFooter_Format(sender As Object, e As EventArgs) Handles DetailTypeFooter.Format
        'Purpose: Check if the field has a DetailType in its tag that
        'matches the page's DetailType. If so, show that section.
        Dim DetailTypeValue As Integer

        For Each Section In DetailTypeFooter.Controls
            DetailTypeValue = ReplaceValue(GetTag(Section.Tag, "DetailType"), "", 0)
            ' Same bit test as the detail section. Each footer control shows only when its
            ' DetailType tag shares a bit with txtDetailTypeFooter.
            If DetailTypeValue And txtDetailTypeFooter.Value Then
                Section.Visible = True
            Else
                Section.Visible = False
            End If
        Next
    End Sub

#End Region


End Class
