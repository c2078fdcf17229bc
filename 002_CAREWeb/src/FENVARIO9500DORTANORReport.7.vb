' Event handlers that run as report sections are formatted, setting label text, visibility and
' page breaks from flag values held in footer text boxes. One handler copies a footer's
' prior-period, current-period, fiscal and total values into a set of fields chosen by a section
' code. The Certified field is written by the non-certified enrollment footer and read by the
' certified enrollment, operation and attendance footers. Those footers therefore act on whatever
' flag value was last stored there.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FENVARIO9500DORTANORReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each section code picks one category's four fields to fill. A code such as "02" or an empty
    ''' value matches no case and assigns nothing, so values stored earlier stay in place.
    ''' </summary>
    Private Sub SectionFooter_Format(sender As Object, e As EventArgs)
        Dim x As Object = txtSectionFlag.Value

        Select Case x
            Case "00"
                ToddlerYrsPriorPeriod = txtPriorPeriod.Value
                ToddlerYrsCurrentPeriod = txtCurrentPeriod.Value
                ToddlerYrsFiscal = txtFiscalYear.Value
                ToddlerYrsTotal = txtTotal.Value
            Case "01"
                ThreeAnd4YrsPriorPeriod = txtPriorPeriod.Value
                ThreeAnd4YrsCurrentPeriod = txtCurrentPeriod.Value
                ThreeAnd4YrsFiscal = txtFiscalYear.Value
                ThreeAnd4YrsTotal = txtTotal.Value
            Case "05"
                ExceptNeedPriorPeriod = txtPriorPeriod.Value
                ExceptNeedCurrentPeriod = txtCurrentPeriod.Value
                ExceptNeedFiscal = txtFiscalYear.Value
                ExceptNeedTotal = txtTotal.Value
            Case "06"
                NonEngPriorPeriod = txtPriorPeriod.Value
                NonEngCurrentPeriod = txtCurrentPeriod.Value
                NonEngFiscal = txtFiscalYear.Value
                NonEngTotal = txtTotal.Value
            Case "07"
                RiskAndAbusePriorPeriod = txtPriorPeriod.Value
                RiskAndAbuseCurrentPeriod = txtCurrentPeriod.Value
                RiskAndAbuseFiscal = txtFiscalYear.Value
                RiskAndAbuseTotal = txtTotal.Value
            Case "08"
                DisablePriorPeriod = txtPriorPeriod.Value
                DisableCurrentPeriod = txtCurrentPeriod.Value
                DisableFiscal = txtFiscalYear.Value
                DisableTotal = txtTotal.Value
        End Select

    End Sub
    Private Sub NoNonCertifiedChildrenFooter_Format(sender As Object, e As EventArgs) Handles NoNonCertifiedChildrenFooter.Format

        ' On page 3 the text refers to mental health consultation recipients and pages 4-6. Every
        ' other page gets the general non-certified wording with pages 10-12 and 13.
        If Me.PageNumber = 3 Then
            Me.lblNoNonCertifiedChildren_First.Value = "NO MENTAL HEALTH CONSULTATION SERVICES RECIPIENT NON-CERTIFIED CHILDREN"
            Me.lblNoNonCertifiedChildren.Value = "  Check this box (omit pages 4-6)"
        Else
            Me.lblNoNonCertifiedChildren_First.Value = "NO NON-CERTIFIED CHILDREN"
            Me.lblNoNonCertifiedChildren.Value = "  Check this box (omit pages 10-12) and continue to Revenue Section on page 13. "
        End If

        ' The footer shows only when the flag value converts to True, so the "no children"
        ' checkbox appears just for groups the flag marks.
        NoNonCertifiedChildrenFooter.Visible = txtCertFlag_Footer.Value

    End Sub
    Private WithEvents NonCertifiedDaysOfEnrollmentFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private Sub NonCertifiedDaysOfEnrollmentFooter_Format(sender As Object, e As EventArgs) Handles NonCertifiedDaysOfEnrollmentFooter.Format

        ' Storing the flag in the shared field lets the certified footers below show or hide
        ' themselves from the same value.
        Certified = txtCertFlag_Footer.Value
        NonCertifiedDaysOfEnrollmentFooter.Visible = Not Certified

        ' The caption is chosen per group so the total is labelled by whether the group holds
        ' mental health consultation recipients.
        If txtMentalHealthCare_NonCertified_Footer.Value = True Then
            txtNonCertifiedTotal_FooterLabel.Value = "Non-Certified Children With Mental Health Consultant Services Recipient(s)"
            ' The else branch resets NewPage, so a page break set here applies only to this format
            ' of the footer.
            NonCertifiedDaysOfEnrollmentFooter.NewPage = NewPage.After
        Else
            txtNonCertifiedTotal_FooterLabel.Value = "Non-Certified Children"
            NonCertifiedDaysOfEnrollmentFooter.NewPage = NewPage.None
        End If

    End Sub
    Private Sub DaysOfEnrollmentFooter_Format(sender As Object, e As EventArgs) Handles DaysOfEnrollmentFooter.Format

        ' This reads the cached flag rather than a text box of its own, so the footer is visible
        ' exactly when the non-certified footer above is hidden.
        DaysOfEnrollmentFooter.Visible = Certified

        If txtMentalHealthCare_Certified_Footer.Value = True Then
            txtCertifiedTotal_FooterLabel.Value = "Days of Enrollment Certified Children in Classrooms With Mental Health Consultant Services Recipient(s)"
        Else
            txtCertifiedTotal_FooterLabel.Value = "Days of Enrollment Certified Children"
        End If
    End Sub

    Private Sub DaysOfOperationFooter_Format(sender As Object, e As EventArgs) Handles DaysOfOperationFooter.Format
        ' The shared flag keeps the operation footer's visibility in step with the enrollment
        ' footer.
        DaysOfOperationFooter.Visible = Certified
    End Sub

    Private Sub DaysOfAttendanceFooter_Format(sender As Object, e As EventArgs) Handles DaysOfAttendanceFooter.Format
        ' The attendance footer follows the same rule as the operation footer.
        DaysOfAttendanceFooter.Visible = Certified
    End Sub

End Class
