' Decides which labels and marks print on a bilingual food program application as each report
' section formats. Each handler reads chkSpanish_S: controls whose names end in "English" show
' when it is unchecked, those ending in "Spanish" show when it is checked, and all others hide.
' The page three footer then overrides that result for the income total and the eligibility marks.
' The detail type header and the message footer add their own rules for showing the whole section.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.PageReportModel

Partial Public Class FoodProgramApplicationReport_1
    Inherits SectionReport

    Private Sub gfPageThreeFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles gfPageThreeFooter.Format
        For Each ctl In gfPageThreeFooter.Controls
            ' Right takes the last seven characters, which is the length of both "English" and
            ' "Spanish". So "txtFreeEnglish" gives "English", while a shorter name such as
            ' "lblNote" comes back whole and falls to Case Else.
            Select Case Right(ctl.Name, 7)
                Case "English"
                    ctl.Visible = Not chkSpanish_S.Checked
                Case "Spanish"
                    ctl.Visible = chkSpanish_S.Checked
                Case Else
                    ctl.Visible = False
            End Select
        Next

        ' This must come after the loop, which has just reset every control by suffix. A non-null
        ' value in any of the three ID fields hides the income total; otherwise it keeps the
        ' visibility the loop gave it.
        If (Not IsDBNull(txtFDPIRIDEnglish.Value) Or Not IsDBNull(txtCalWORKsIDEnglish.Value) _
            Or Not IsDBNull(txtCaseNumberEnglish.Value)) Then
            txtTotalHouseHoldIncomeEnglish.Visible = False
        End If

        ' When Spanish is checked, the English marks keep the visibility the loop gave them.
        If Not chkSpanish_S.Checked Then
            ' Assigning to Visible turns the value, or the 0 fallback, into a Boolean, so 0 hides
            ' the mark and any other number shows it. txtCategoricallyFreeNo has no suffix, so the
            ' loop hid it and this line alone decides it.
            txtCategoricallyFreeYesEnglish.Visible = Utilities.DefaultIfEmpty(Me.Fields("CategoricallyFreeYes").Value, 0)
            txtCategoricallyFreeNo.Visible = Utilities.DefaultIfEmpty(Me.Fields("CategoricallyFreeNo").Value, 0)
            txtFosterChildYesEnglish.Visible = Utilities.DefaultIfEmpty(Me.Fields("FosterChildEligibilityYes").Value, 0)
            txtFosterChildNoEnglish.Visible = Utilities.DefaultIfEmpty(Me.Fields("FosterChildEligibilityNo").Value, 0)

            ' Math.Abs lets both 1 and -1 count as a waiver, so a stored -1 gives 1 and True,
            ' while 2 gives False.
            Dim isWaiveFPEligibility As Boolean = Math.Abs(Convert.ToInt32(IIf(IsDBNull(txtWaiveFoodProgramEligibility.Value), 0,
                                                             txtWaiveFoodProgramEligibility.Value))) = 1
            ' Unlike the waiver, any nonzero value counts as set here.
            Dim isFree As Boolean =
                Math.Abs(Convert.ToInt32(Utilities.DefaultIfEmpty(txtFoodProgramFree.Value, 0))) <> 0
            Dim isReduced As Boolean =
                Math.Abs(Convert.ToInt32(Utilities.DefaultIfEmpty(txtFoodProgramReduced.Value, 0))) <> 0
            Dim isIneligible As Boolean =
                Math.Abs(Convert.ToInt32(Utilities.DefaultIfEmpty(txtFoodProgramIneligible.Value, 0))) <> 0

            ' IIf evaluates every branch, and its 0 or 1 result becomes a Boolean. A waiver hides
            ' Free and Reduced and shows Base. Without a waiver and with noCaseNumberEntered False, Free shows
            ' and Reduced and Base hide. Otherwise each mark follows its own field.
            Dim isFreeNoInfo As Boolean = IIf(isWaiveFPEligibility, 0,
                                             IIf(noCaseNumberEntered, isFree, 1))
            Dim isReducedNoInfo As Boolean = IIf(isWaiveFPEligibility, 0, IIf(noCaseNumberEntered, isReduced, 0))
            Dim isBaseNoInfo As Boolean = IIf(isWaiveFPEligibility, 1,
                                             IIf(noCaseNumberEntered, (isIneligible), 0))

            txtFreeEnglish.Visible = isFreeNoInfo
            txtReducedPriceEnglish.Visible = isReducedNoInfo
            txtBaseEnglish.Visible = isBaseNoInfo
        End If

    End Sub

    Private Sub DetailTypeHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailTypeHeader.Format
        ' The section prints only when txtDetailTypeHeader_E holds 2, and the loop still sets its
        ' controls by suffix.
        DetailTypeHeader.Visible = (txtDetailTypeHeader_E.Value = 2)

        For Each ctl In DetailTypeHeader.Controls
            Select Case Right(ctl.Name, 7)
                Case "English"
                    ctl.Visible = Not chkSpanish_S.Checked
                Case "Spanish"
                    ctl.Visible = chkSpanish_S.Checked
                Case Else
                    ctl.Visible = False
            End Select
        Next

    End Sub

    Private Sub MessageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessageFooter.Format
        ' The whole footer shows only on English applications.
        MessageFooter.Visible = Not chkSpanish_S.Checked
    End Sub

    Private Sub gfPageFour_Format(ByVal sender As Object, ByVal e As EventArgs) Handles gfPageFour.Format
        For Each ctl In gfPageFour.Controls
            Select Case Right(ctl.Name, 7)
                Case "English"
                    ctl.Visible = Not chkSpanish_S.Checked
                Case "Spanish"
                    ctl.Visible = chkSpanish_S.Checked
                Case Else
                    ctl.Visible = False
            End Select
        Next
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageHeader.Format

    End Sub
End Class
