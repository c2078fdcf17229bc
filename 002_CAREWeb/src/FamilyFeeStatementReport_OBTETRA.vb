' Builds one family fee statement by filling and formatting an ActiveReports section report as its
' events fire. DataInitialize adds the computed fields, and FetchData then runs once per fetched
' record, reading bound fields and the "_DueDate" and "_Comments" parameters to fill those fields
' and some controls. FinalCurrentCharges is only ever added to, so it accumulates over all records
' fetched. When each header section formats, its handler passes a Spanish flag held in a text box
' in that section to ShowSpanish, which shows or hides the section's tagged controls.
Partial Public Class FamilyFeeStatementReport_OBTETRA
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtFinalCurrentCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmountSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPPDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPPDueBySpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmountLine As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtBalanceDueDate_DradeRen As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblBalanceDueBy As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPlanDueBy As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblPPAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblMakePayable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCommentsStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPVerbageSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPPVerbage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPPlanSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPlan As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents chkSpanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtSpanishFIH As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txthdrPageHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txthdrPPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCurrentCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBalance_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Adds these as unbound fields so that FetchData can assign them on every record; they must
    ''' exist before the first FetchData call writes to them.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_OBTETRA_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("CurrentBalance")
        Me.Fields.Add("Total")
        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FinalCurrentCharges")
        Me.Fields.Add("FinalTotalDue")
        Me.Fields.Add("FinalTotalDueF")
    End Sub

    Private Sub FamilyFeeStatementReport_OBTETRA_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' The due date comes from a report parameter rather than a field, so every record gets the
        ' same value, with "" passed to DefaultIfEmpty as the fallback before ToString.
        Dim strBalanceDueDateDradeRen As String = Utilities.DefaultIfEmpty(Me.Parameters("_DueDate").Value, "").ToString

        Me.Fields("FamilyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZip").Value, True)
        txtCommentsStub.Value = Me.Parameters("_Comments").Value
        txtBalanceDueDate_DradeRen.Value = strBalanceDueDateDradeRen
        ' An empty Spanish value is replaced with False, so later code reading it as a Boolean
        ' gets a usable value.
        Me.Fields("Spanish").Value = Utilities.DefaultIfEmpty(Me.Fields("Spanish").Value, False)

        'add together current charges
        If Me.Fields("InvoiceDate").Value IsNot DBNull.Value AndAlso
            (Me.Fields("InvoiceDate").Value >=
            Me.Fields("StatementStart").Value And
            Me.Fields("Charges").Value IsNot DBNull.Value) Then

            ' This adds into a report-level field that FetchData never resets, so the value is a
            ' running sum over the records fetched so far.
            Me.Fields("FinalCurrentCharges").Value += Me.Fields("Charges").Value


        End If

        'total is current balance (Subtotal in Legacycares / Total in CARE)
        If Utilities.DefaultIfEmpty(Me.Fields("Balance").Value, "").ToString <> "" Then
            ' Balance is copied as is when it is present; otherwise Total becomes 0, so Total is
            ' never left empty.
            Me.Fields("Total").Value = Me.Fields("Balance").Value
        Else
            Me.Fields("Total").Value = 0

        End If

        Me.Fields("AgencyPhone").Value = Utilities.FixPhoneFormat(Me.Fields("AgencyPhone").Value)
        Me.Fields("AppealsContactPhone").Value = Utilities.FixPhoneFormat(Me.Fields("AppealsContactPhone").Value)

        'turn dates into short strings so the group header doesn't print times
        Dim sDateStart As Object = Me.Fields("StatementStart").Value
        Dim sDateStop As Object = Me.Fields("StatementStop").Value

        ' A Nothing or DBNull date becomes "", giving text such as "From  To " plus the stop date;
        ' any other value is parsed and shortened to its date part, so no time of day prints.
        sDateStart = If(sDateStart Is Nothing Or sDateStart Is DBNull.Value, "", Date.Parse(sDateStart).ToShortDateString)
        sDateStop = If(sDateStop Is Nothing Or sDateStop Is DBNull.Value, "", Date.Parse(sDateStop).ToShortDateString)

        Me.Fields("StatementPeriod").Value = "From " & sDateStart & " To " & sDateStop
        ' The Spanish period text uses the raw StatementStart and StatementStop values, not the
        ' shortened strings built above, so it can show a time portion the English text drops.
        txtStatementPeriodSpanish.Value = "De " & Utilities.DefaultIfEmpty(Me.Fields("StatementStart").Value, "") _
                                          & " A " & Utilities.DefaultIfEmpty(Me.Fields("StatementStop").Value, "")

        ' A PriorCharges that is empty or equal to zero is written back as numeric 0, so the field
        ' holds a number instead of a null.
        If Utilities.DefaultIfEmpty(Me.Fields("PriorCharges").Value, 0) = 0 Then
            Me.Fields("PriorCharges").Value = 0
        End If
    End Sub
    ''' <summary>
    ''' The Spanish flag for this group header is read from the txtSpanishFIH text box in that
    ''' header, not from the Spanish field.
    ''' </summary>
    Private Sub FamilyIDHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles FamilyIDHeader.Format
        ShowSpanish("FamilyIDHeader", txtSpanishFIH.Value)
    End Sub
    ''' <summary>
    ''' Reads each control's "Spanish" tag code in the named section. Code 1 shows the control only
    ''' for Spanish and 2 only for English; 3 always shows it and 4 always hides it. Any other code
    ''' leaves the control's visibility as it was. For example, with booSpanish True, a control
    ''' tagged 2 is hidden.
    ''' </summary>
    Private Sub ShowSpanish(ByVal strSection As String, ByVal booSpanish As Boolean)
        For Each cntlControl In Me.Sections.Item(strSection).Controls
            Dim strCntlTag As Object = Utilities.GetTag(cntlControl.Tag, "Spanish")
            If strCntlTag = "1" Then
                cntlControl.Visible = booSpanish
            ElseIf strCntlTag = "2" Then
                cntlControl.Visible = Not booSpanish
            ElseIf strCntlTag = "3" Then
                cntlControl.Visible = True
            ElseIf strCntlTag = "4" Then
                cntlControl.Visible = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' The page header takes its flag from its own txthdrPageHeader text box, so its language can
    ''' differ from the group header's.
    ''' </summary>
    Private Sub hdrPageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles hdrPageHeader.Format
        ShowSpanish("hdrPageHeader", txthdrPageHeader.Value)
    End Sub
    ''' <summary>
    ''' The page footer's Format handler is empty, so the footer gets no language switching.
    ''' </summary>
    Private Sub ftrPageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftrPageFooter.Format
    End Sub

End Class
