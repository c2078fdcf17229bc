Partial Public Class FoodProgramApplicationReport_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtDetailTypeDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWorkIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOtherIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSSIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildSupportIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildFirstNameTop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAllFosterChild As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkFosterChild As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtDetailTypeHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        Dim C As Object

        'show only the right detail. (common detail, or the one that matches the income bool variable)
        For Each C In Detail.Controls
            ' And is bitwise on integers here, so a control shows when its DetailType tag shares a
            ' bit with the row's detail type. A tag of 3 shows for type 2 (3 And 2 = 2) and hides
            ' for type 4 (3 And 4 = 0). A tag that comes out as 0 never shows.
            If CInt(Utilities.ReplaceValue(Utilities.GetTag(C.Tag, "DetailType"), "", 0)) And txtDetailTypeDetail.Value Then
                C.Visible = True
            Else
                C.Visible = False
            End If
        Next

        ' A family with any benefit ID or only foster children lists no incomes. Exiting here also
        ' skips the income formatting below. The comparison to 1 relies on FetchData having turned
        ' -1 into 1.
        If Not IsDBNull(txtFDPIRID.Value) Or Not IsDBNull(txtCalWORKsID.Value) Or Not IsDBNull(txtCaseNumber.Value) Or txtAllFosterChild.Value = 1 Then
            txtWorkIncome.Visible = False
            txtChildSupportIncome.Visible = False
            txtSSIncome.Visible = False
            txtOtherIncome.Visible = False
            txtChildName.Visible = False
            txtCounter.Visible = False
            Exit Sub
        End If

        If Me.Fields("WorkerIncome").Value Is DBNull.Value = False Then
            If Fields("WorkerIncome").Value <> 0 Then
                ' Zero and null both leave the text empty, so no income line shows. 1234.5 prints
                ' as "1,234.50/mes" and -20 as "(20.00)/mes".
                txtWorkIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("WorkerIncome").Value, "/mes")
            Else
                txtWorkIncome.Value = ""
            End If
        Else
            txtWorkIncome.Value = ""
        End If

        If Me.Fields("ChildSupportIncome").Value Is DBNull.Value = False Then
            If Fields("ChildSupportIncome").Value <> 0 Then
                txtChildSupportIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("ChildSupportIncome").Value, "/mes")
            Else
                txtChildSupportIncome.Value = ""
            End If
        Else
            txtChildSupportIncome.Value = ""
        End If

        If Me.Fields("SSIncome").Value Is DBNull.Value = False Then
            If Fields("SSIncome").Value <> 0 Then
                txtSSIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("SSIncome").Value, "/mes")
            Else
                txtSSIncome.Value = ""
            End If
        Else
            txtSSIncome.Value = ""
        End If

        If Me.Fields("OtherIncome").Value Is DBNull.Value = False Then
            If Fields("OtherIncome").Value <> 0 Then
                txtOtherIncome.Value = String.Format("{0:#,##0.00;(#,##0.00);0.00}{1}", Fields("OtherIncome").Value, "/mes")
            Else
                txtOtherIncome.Value = ""
            End If
        Else
            txtOtherIncome.Value = ""
        End If

    End Sub

    Private Sub FamilyIDHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles FamilyIDHeader.Format
        ' The family header shows only when its bound value is exactly 1.
        FamilyIDHeader.Visible = txtFamilyIDHeader.Value = 1
    End Sub
    Private Sub DetailTypeFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles DetailTypeFooter.Format
        Dim C As Object

        For Each C In DetailTypeFooter.Controls
            ' This uses the same bit match as the detail section, against the footer's own detail
            ' type.
            If CInt(Utilities.ReplaceValue(Utilities.GetTag(C.Tag, "DetailType"), "", 0)) And txtDetailTypeFooter.Value Then
                C.Visible = True
            Else
                C.Visible = False
            End If
        Next
    End Sub

    Private Sub FamilyIDFooter_Format(ByVal sender As Object, ByVal e As EventArgs) Handles FamilyIDFooter.Format
        ' This uses the same test as Detail_Format, so totals hide for exactly the families whose
        ' income lines are hidden.
        txtTotalHouseHoldIncome.Visible = True
        txtFamilySize.Visible = True
        If Not IsDBNull(txtFDPIRID.Value) Or Not IsDBNull(txtCalWORKsID.Value) Or Not IsDBNull(txtCaseNumber.Value) Or txtAllFosterChild.Value = 1 Then
            txtTotalHouseHoldIncome.Visible = False
            txtFamilySize.Visible = False
            Exit Sub
        End If

    End Sub
    Private Sub DetailTypeHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles DetailTypeHeader.Format
        ' The detail type header shows only for detail type 2.
        DetailTypeHeader.Visible = txtDetailTypeHeader.Value = 2
    End Sub
    ''' <summary>
    ''' These unbound fields must exist before FetchData assigns them, and controls bind to them by
    ''' these exact names.
    ''' </summary>
    Private Sub FoodProgramApplicationReport_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize

        '*** Custom Fields Definitions ****
        Me.Fields.Add("CategoricallyFreeYes")
        Me.Fields.Add("CategoricallyFreeNo")
        Me.Fields.Add("FosterChildYes")
        Me.Fields.Add("FosterChildNo")
        Me.Fields.Add("Free")
        Me.Fields.Add("ReducedPrice")
        Me.Fields.Add("Base")
        Me.Fields.Add("PhoneNumber")
        Me.Fields.Add("CenterName")
        Me.Fields.Add("Address")
        Me.Fields.Add("City")
        Me.Fields.Add("ZipCode")

    End Sub

    Private Sub FoodProgramApplicationReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        'if value of AllFosterChild = -1 (True) then set to 1
        'With date report, fields are declare as boolean and passed as 0 (false), -1 (true). For ease of logic and usablity we want them to be 0 (false), 1 (true)
        Me.Fields("AllFosterChild").Value = Math.Abs(System.Convert.ToInt32(Me.Fields("AllFosterChild").Value))

        ' Only the last four characters of the formatted SSN are kept, and a formatted value of
        ' four or fewer characters is blanked.
        Me.Fields("PrimarySSN").Value = IIf(Len(Utilities.FormatField(Me.Fields("PrimarySSN").Value, "SSN")) > 4, Right(Utilities.FormatField(Me.Fields("PrimarySSN").Value, "SSN"), 4), "")

        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")

        Me.Fields("WorkPhone").Value = Utilities.FormatField(Me.Fields("WorkPhone").Value, "PhoneNumber")

        ' -1 and 1 both mean a foster child, and every other number means none. Convert.ToInt32
        ' throws on a null HasFosterChild.
        Me.Fields("FosterChildYes").Value = CBool(IIf(Math.Abs(System.Convert.ToInt32(Me.Fields("HasFosterChild").Value)) = 1, 1, 0))
        Me.Fields("FosterChildNo").Value = CBool(IIf(Math.Abs(System.Convert.ToInt32(Me.Fields("HasFosterChild").Value)) = 1, 0, 1))

        'We need to format this field as follows: Categorically Eligible ( )Yes Income Eligible ( )Yes AND display back
        'Once we can not determinate at SSN nevel if this person has Categorically Eligible program benefits here
        'we get the master conditiona: To show this, there is not any program benefits neither for family member 1 nor foster child and we need a value for WaiveFoodProgramEligibility to be true. If this value is null or set to false we can say this family has no Categorically Eligible.
        Dim HasCategoricallyFree As Boolean = IsDBNull(Fields(txtFDPIRID.DataField).Value) And _
                                              IsDBNull(Fields(txtCalWORKsID.DataField).Value) And _
                                              IsDBNull(Fields(txtCaseNumber.DataField).Value)

        ' A null waiver counts as 0. Both -1 and 1 count as set, and any other value does not.
        Dim CategoricallyFree As Boolean = Math.Abs(System.Convert.ToInt32(IIf(IsDBNull(Me.Fields("WaiveFoodProgramEligibility").Value), 0, Me.Fields("WaiveFoodProgramEligibility").Value))) = 1


        ' When WaiveFoodProgramEligibility is set, Yes is cleared and No is set whatever IDs
        ' exist. Otherwise Yes is marked exactly when at least one of the FDPIR, CalWORKs or case
        ' IDs is present, and No when all three are null. HasCategoricallyFree is true only when
        ' all three are null.
        Me.Fields("CategoricallyFreeYes").Value = CBool(IIf(CategoricallyFree, 0, Not HasCategoricallyFree))
        Me.Fields("CategoricallyFreeNo").Value = CBool(IIf(CategoricallyFree, 1, HasCategoricallyFree))

        'if there is no categorically free benefits then show the other options (as income eligible marked)
        'this is the case for adults that do not have categorically free benefits (DPIR,CalWORKs,FDPIR) 
        ' but their children may have it. In this case, we can only mark if the adult is income eligible
        Dim CanShowIncomeEligibility As Boolean = Math.Abs(System.Convert.ToInt32(Utilities.DefaultIfEmpty(Me.Fields("FoodProgramFree").Value, 0))) <> 0
        Dim CanShowIncomeEligibilityReducedValue As Boolean = Math.Abs(System.Convert.ToInt32(Utilities.DefaultIfEmpty(Me.Fields("FoodProgramReduced").Value, 0))) <> 0
        Dim CanShowIncomeEligibilityFullReduced As Boolean = Math.Abs(System.Convert.ToInt32(Utilities.DefaultIfEmpty(Me.Fields("FoodProgramIneligible").Value, 0))) <> 0


        ' With the waiver, Free is false. With no waiver and no IDs, Free follows FoodProgramFree.
        ' When an ID is present, Free is true.
        Me.Fields("Free").Value = CBool(IIf(CategoricallyFree, 0, IIf(HasCategoricallyFree, CanShowIncomeEligibility, 1)))
        ' With the waiver, ReducedPrice is false. With no IDs, ReducedPrice follows
        ' FoodProgramReduced. When an ID is present, ReducedPrice is false.
        Me.Fields("ReducedPrice").Value = CBool(IIf(CategoricallyFree, 0, IIf(HasCategoricallyFree, CanShowIncomeEligibilityReducedValue, 0)))
        ' With the waiver, Base is true. With no IDs, Base follows FoodProgramIneligible. When an
        ' ID is present, Base is false.
        Me.Fields("Base").Value = CBool(IIf(CategoricallyFree, 1, IIf(HasCategoricallyFree, CanShowIncomeEligibilityFullReduced, 0)))

        ' The monthly total becomes yearly and overwrites the field, so 2,500 becomes 30,000. An
        ' empty value counts as 0.
        Me.Fields("TotalHouseHoldIncome").Value = Utilities.DefaultIfEmpty(Me.Fields("TotalHouseHoldIncome").Value, 0.0) * 12.0
        ' These header values are rewritten on every fetched row, so the last row read sets what
        ' the controls hold.
        txtPhoneNumber.Value = Utilities.FixPhoneFormat(Fields("HDR_PhoneNumber").Value)
        txtCenterName.Value = Fields("HDR_CenterName").Value
        txtAddress.Value = Me.Fields("HDR_Address").Value & " " & Me.Fields("HDR_City").Value & " " & Utilities.FormatField(Me.Fields("HDR_ZipCode").Value, "ZipCode")
    End Sub

End Class
