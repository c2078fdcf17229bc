' Builds the detail layout of a care food program report in ActiveReports, deciding which labels,
' names and counts appear for each numbered section. FetchData turns each record into proper-cased
' "Name (ID)" strings and adds up the meal sub-section counts. The group header and detail Format
' handlers then show or hide controls and copy the matching count into the total boxes.
' GroupHeader1_Format and PageStart share the Section10Repeat flag so that the section 10 meal
' totals print once and are hidden when that header repeats on later pages. DetailCounter is reset
' by GroupHeader3 and advanced by each Detail row.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class ChildAdultCareFoodProgramReport_Detail
    ''' <summary>
    ''' Becomes True once a section 10 header has been formatted, and goes back to False for section
    ''' 6 and for any section other than 10. The repeat check and PageStart read it to hide the meal
    ''' totals.
    ''' </summary>
    Dim Section10Repeat As Boolean = False

    ''' <summary>
    ''' Registers unbound calculated fields before binding. Their values come only from FetchData
    ''' and the Format handlers, not from the data source.
    ''' </summary>
    Private Sub ChildAdultCareFoodProgramReport_Detail_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("ChildNameAndID") 'Child Name (ID)
        Me.Fields.Add("ProviderNameAndID") 'Provider Name (ID)
        Me.Fields.Add("FamilyNameAndID") 'Family Name (ID)
        Me.Fields.Add("SectionID") 'Section ID
        Me.Fields.Add("SectionRecordCount") 'Record Count for Section
        Me.Fields.Add("DetailCounter") 'Detail Record Counter
        Me.Fields.Add("BreakfastTotal")
        Me.Fields.Add("LunchTotal")
        Me.Fields.Add("SnackTotal")
        Me.Fields.Add("DinnerTotal")

    End Sub

    Private Sub ChildAdultCareFoodProgramReport_Detail_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The raw name is cast to a string and proper-cased before the ID is appended, so "ABC
        ' CARE" with ID 42 becomes "Abc Care (42)".
        Me.Fields("ChildNameAndID").Value = StrConv(CStr(Utilities.DefaultIfEmpty(Me.Fields("ChildName").Value, Nothing)), VbStrConv.ProperCase) + " (" & Utilities.DefaultIfEmpty(Me.Fields("ChildID").Value, Nothing) & ")" 'Child Name (ID)
        Me.Fields("ProviderNameAndID").Value = StrConv(CStr(Utilities.DefaultIfEmpty(Me.Fields("ProviderName").Value, Nothing)), VbStrConv.ProperCase) + " (" & Utilities.DefaultIfEmpty(Me.Fields("ProviderID").Value, Nothing) & ")" 'Provider Name (ID)
        Me.Fields("FamilyNameAndID").Value = StrConv(CStr(Utilities.DefaultIfEmpty(Me.Fields("FamilyName").Value, Nothing)), VbStrConv.ProperCase) + " (" & Utilities.DefaultIfEmpty(Me.Fields("FamilyID").Value, Nothing) & ")" 'Family Name (ID)
        ' Stores the section number with a trailing ". ", so section 6 displays as "6. ".
        Me.Fields("SectionID").Value = Me.Fields("SectionID").Value & ". "
        ' Sub-sections 1–3 form breakfast, 4–6 lunch, 7–9 snack and 10–12 dinner, the same
        ' numbering GroupHeader2 uses. Counts of 2, 0 and 5 give a BreakfastTotal of 7.
        Me.Fields("BreakfastTotal").Value = Me.Fields("Section10SubSection1Count").Value + Me.Fields("Section10SubSection2Count").Value + Me.Fields("Section10SubSection3Count").Value
        Me.Fields("LunchTotal").Value = Me.Fields("Section10SubSection4Count").Value + Me.Fields("Section10SubSection5Count").Value + Me.Fields("Section10SubSection6Count").Value
        Me.Fields("SnackTotal").Value = Me.Fields("Section10SubSection7Count").Value + Me.Fields("Section10SubSection8Count").Value + Me.Fields("Section10SubSection9Count").Value
        Me.Fields("DinnerTotal").Value = Me.Fields("Section10SubSection10Count").Value + Me.Fields("Section10SubSection11Count").Value + Me.Fields("Section10SubSection12Count").Value


    End Sub


    ''' <summary>
    ''' Runs for each section group and chooses which controls that section shows.
    ''' </summary>
    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format

        ' Only sections 6, 7, 8 and 10 have a count field. For any other ID, txtSectionTotal keeps
        ' the value left by the previous group.
        If (txtSectionID.Value = 6) Then
            txtSectionTotal.Value = Me.Fields("Section6Count").Value
        ElseIf (txtSectionID.Value = 7) Then
            txtSectionTotal.Value = Me.Fields("Section7Count").Value
        ElseIf (txtSectionID.Value = 8) Then
            txtSectionTotal.Value = Me.Fields("Section8Count").Value
        ElseIf (txtSectionID.Value = 10) Then
            txtSectionTotal.Value = Me.Fields("Section10Count").Value
        End If
        Dim i As Integer = Utilities.Nz(txtSectionID.Value, 0)
        ' These sections are turned back on at every header, so a section 7 group hidden by the
        ' parameter branch below does not stay hidden for the next group.
        txtSectionTotal.Visible = True
        GroupHeader1.Visible = True
        GroupHeader3.Visible = True
        Detail.Visible = True

        ' Section 6 lists providers rather than children. The child, family, date and meal-total
        ' controls are hidden, and no sub-section header or footers are printed.
        If (i = 6) Then


            GroupHeader2.Visible = False
            GroupFooter3.Visible = False
            GroupFooter1.Visible = False

            'Detail Labels
            lblChildName.Visible = False
            txtChildName.Visible = False
            lblFamilyName.Visible = False
            txtFamilyName.Visible = False
            lblCalendarDate.Visible = False
            txtCalendarDate.Visible = False
            lblProviderName.Visible = True
            txtProviderName.Visible = True
            txtSectionTotal.Visible = True

            txtBreakfastTotal.Visible = False
            txtLunchTotal.Visible = False
            txtDinnerTotal.Visible = False
            txtSnackTotal.Visible = False

            lblBreakfastTotal.Visible = False
            lblLunchTotal.Visible = False
            lblDinnerTotal.Visible = False
            lblSnackTotal.Visible = False
            lblSectionTotal.Visible = False
            ' Clears the flag so a later section 10 header is treated as a first printing.
            Section10Repeat = False
        ElseIf (i = 7 And CBool(Me.Parameters("_HideEnrollmentCounts").Value)) Then
            GroupHeader1.Visible = False
            GroupHeader3.Visible = False
            Detail.Visible = False

        Else


            ' Every other section shows child and family controls, and uses GroupHeader2 to print
            ' sub-section counts.
            GroupHeader2.Visible = True
            GroupFooter3.Visible = False
            GroupFooter1.Visible = False

            lblProviderName.Visible = False
            txtProviderName.Visible = False
            lblChildName.Visible = True
            txtChildName.Visible = True
            lblFamilyName.Visible = True
            txtFamilyName.Visible = True
            lblSectionTotal.Visible = False

            If (i = 10) Then
                lblCalendarDate.Visible = True
                txtCalendarDate.Visible = True

                txtBreakfastTotal.Visible = True
                txtLunchTotal.Visible = True
                txtDinnerTotal.Visible = True
                txtSnackTotal.Visible = True

                lblBreakfastTotal.Visible = True
                lblLunchTotal.Visible = True
                lblDinnerTotal.Visible = True
                lblSnackTotal.Visible = True

                lblSectionTotal.Visible = True
                txtSectionTotal.Visible = True
                ' Section 10's header is reprinted at the top of each page its group spans.
                GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage

                ' On a repeated printing after the first, hides each header control whose tag
                ' reads "1" for the Sec10Totals key, so the meal totals appear only once.
                If (Section10Repeat And GroupHeader1.IsRepeating) Then
                    Dim objs As Object
                    For Each objs In Me.Sections("GroupHeader1").Controls
                        Dim ctl As Object
                        ctl = objs
                        If Utilities.GetTag(ctl.Tag, "Sec10Totals") = "1" Then
                            ctl.Visible = False
                        End If
                    Next
                End If


                ' Set after the first section 10 header so that repeats and PageStart know the
                ' totals have already printed.
                Section10Repeat = True

            Else
                lblCalendarDate.Visible = False
                txtCalendarDate.Visible = False

                lblBreakfastTotal.Visible = False
                lblLunchTotal.Visible = False
                lblDinnerTotal.Visible = False
                lblSnackTotal.Visible = False


                txtBreakfastTotal.Visible = False
                txtLunchTotal.Visible = False
                txtDinnerTotal.Visible = False
                txtSnackTotal.Visible = False

                txtSectionTotal.Visible = True
                lblSectionTotal.Visible = False

                ' RepeatStyle stays on the section between groups, so sections after a section 10
                ' group must turn repeating off again.
                GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.None
                Section10Repeat = False

            End If


        End If


    End Sub


    Private Sub GroupHeader3_Format(sender As Object, e As EventArgs) Handles GroupHeader3.Format
        ' Restarts the counter at the start of each inner group. The value is stored with its
        ' period and read back as a number by Detail_Format.
        Me.Fields("DetailCounter").Value = "1."
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Late-bound + parses the stored string as a number before adding, so "1." becomes 2 and
        ' is stored again as "2.".
        Me.Fields("DetailCounter").Value = (Me.Fields("DetailCounter").Value + 1).ToString + "."
    End Sub


    ''' <summary>
    ''' When a page starts after a section 10 header has printed, hides the meal-total labels and
    ''' boxes. GroupHeader1_Format makes them visible again for the next first printing.
    ''' </summary>
    Private Sub ChildAdultCareFoodProgramReport_Detail_PageStart(sender As Object, e As EventArgs) Handles Me.PageStart
        If (Section10Repeat) Then
            lblBreakfastTotal.Visible = False
            lblLunchTotal.Visible = False
            lblDinnerTotal.Visible = False
            lblSnackTotal.Visible = False

            txtBreakfastTotal.Visible = False
            txtLunchTotal.Visible = False
            txtDinnerTotal.Visible = False
            txtSnackTotal.Visible = False
        End If
    End Sub

    Private Sub GroupHeader2_Format(sender As Object, e As EventArgs) Handles GroupHeader2.Format
        ' Groups with no sub-section ID leave txtSubSectionTotal unchanged.
        If (txtSubSectionID2.Value IsNot DBNull.Value) Then


            ' Maps section 7 sub-sections 1–3 and section 10 sub-sections 1–12 to their count
            ' fields. Any other pair keeps the previous group's total.
            If (txtSectionID.Value = 7 And txtSubSectionID2.Value = 1) Then
                txtSubSectionTotal.Value = Me.Fields("Section7SubSection1Count").Value
            ElseIf (txtSectionID.Value = 7 And txtSubSectionID2.Value = 2) Then
                txtSubSectionTotal.Value = Me.Fields("Section7SubSection2Count").Value
            ElseIf (txtSectionID.Value = 7 And txtSubSectionID2.Value = 3) Then
                txtSubSectionTotal.Value = Me.Fields("Section7SubSection3Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 1) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection1Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 2) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection2Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 3) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection3Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 4) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection4Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 5) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection5Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 6) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection6Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 7) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection7Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 8) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection8Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 9) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection9Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 10) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection10Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 11) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection11Count").Value
            ElseIf (txtSectionID.Value = 10 And txtSubSectionID2.Value = 12) Then
                txtSubSectionTotal.Value = Me.Fields("Section10SubSection12Count").Value
            End If
        End If

    End Sub
End Class
