' Builds a family fee statement on an ActiveReports section report, with each record's text shown
' in English or Spanish. DataInitialize adds three calculated fields, and FetchData fills two of
' them for every record: the statement period and a cleaned-up city, state and zip. FetchData also
' formats the agency phone and copies the due-date parameter into a textbox. When a section
' formats, ShowSpanish switches controls on or off by a language code in their tags. The payment
' plan footer stays hidden unless a start date and a plan date are both present and the start does
' not fall after the plan date; it then writes the plan sentence in the record's language.
Partial Public Class FamilyFeeStatementReport_DradeRen
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalCurrentCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTotalAmountDueSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblEnclosed As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPlanDueBy As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPDueBySpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Set on every record in FetchData from the report parameter "_DueDate", not from a data
    ''' field.
    ''' </summary>
    Private WithEvents txtBalanceDueDate_DradeRen As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTotalAmoutDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtComments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPPAmountLine As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFinalTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblMakePayable As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPPDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBalanceDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalTotalDueF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFinalPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblMakePayableSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPPAmountSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Its value is the language flag for the family ID header and also picks the language of the
    ''' payment plan sentence in the footer.
    ''' </summary>
    Private WithEvents txtSpanishIDHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpanishPageHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpanishFamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' These two carry the prior and current charge amounts, and the footer chooses between them
    ''' for the amount in the payment plan sentence.
    ''' </summary>
    Private WithEvents txtPriorCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCurrentCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox

#Region "Events"

    ''' <summary>
    ''' The three fields are calculated fields with no source column, so FetchData can assign them a
    ''' value for each record.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_DradeRen_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Fields.Add("StatementPeriod")
        Fields.Add("FamilyCityStateZip")
        ' PaymentPlanText is registered but not filled here; the footer writes its sentence
        ' straight into the txtPaymentPlanText control.
        Fields.Add("PaymentPlanText")

    End Sub

    ''' <summary>
    ''' Runs once per record, before the sections bind, so every value set here is what that
    ''' record's controls display.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_DradeRen_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' These may arrive as Nothing, as DBNull or as text that DateTime.Parse can read, and only
        ' the last case gets reformatted.
        Dim dtmStart As Object = Fields("StatementStart").Value
        Dim dtmStop As Object = Fields("StatementStop").Value

        '*** Set default date values if dates are not provided ***
        dtmStart = If(dtmStart Is Nothing Or dtmStart Is DBNull.Value, "", DateTime.Parse(dtmStart).ToShortDateString)
        ' Both dates become strings, so a missing date leaves a blank: with neither date the
        ' period reads "From  To ".
        dtmStop = If(dtmStop Is Nothing Or dtmStop Is DBNull.Value, "", DateTime.Parse(dtmStop).ToShortDateString)

        '*** Statement Period ***
        If DefaultIfEmpty(Fields("Spanish").Value, False) Then
            ' The Spanish flag falls back to False through DefaultIfEmpty, so a record without
            ' that value gets the English wording.
            Fields("StatementPeriod").Value = "De " & dtmStart & " A " & dtmStop
        Else
            Fields("StatementPeriod").Value = "From " & dtmStart & " To " & dtmStop
        End If

        '*** Fix the Family City, State, & Zip so there are no dangling commas ***
        Fields("FamilyCityStateZip").Value = FixCityStateZip(Fields("FamilyCity").Value, Fields("FamilyState").Value, Fields("FamilyZip").Value, True)

        '*** Balance Due Date ***
        txtBalanceDueDate_DradeRen.Value = Parameters("_DueDate").Value

        '*** Format the Agency Phone ***
        Fields("AgencyPhone").Value = FixPhoneFormat(Fields("AgencyPhone").Value)

    End Sub

    ''' <summary>
    ''' Each control's tag holds a "Spanish" code that is read through GetTag; a control whose code
    ''' is not 1 to 4 keeps its current visibility.
    ''' </summary>
    Private Sub ShowSpanish(strSection As String, booSpanish As Boolean)

        ' Visibility is set again on every call, so the caller has to run this each time the
        ' section formats for the current record's language to take effect.
        For Each ctl In Sections(strSection).Controls
            Select Case GetTag(ctl.Tag, "Spanish")
                Case "1"  '*** Show only Spanish ***
                    ctl.Visible = booSpanish
                Case "2"  '*** Show only English ***
                    ctl.Visible = Not booSpanish
                Case "3"  '*** Show both ***
                    ctl.Visible = True
                Case "4"  '*** Show neither ***
                    ctl.Visible = False
            End Select
        Next
    End Sub

    Private Sub PaymentPlanFooter_Format(sender As Object, e As EventArgs) Handles PaymentPlanFooter.Format
        ' Hiding first means a record that fails either test below does not inherit visibility
        ' left over from the previous record.
        Sections("PaymentPlanFooter").Visible = False 'Hidden unless a payment plan still applies
        ' Both values must be non-empty, because the date parse and the comparison below would
        ' otherwise work on blank input.
        If DefaultIfEmpty(txtPaymentPlanDate_Footer.Value, "").ToString <> "" And DefaultIfEmpty(txtStartDate.Value, "").ToString <> "" Then
            ' Only the date part of the start is compared, so a start on the plan date itself
            ' still shows the plan.
            If Date.Parse(txtStartDate.Value.ToString).Date <= txtPaymentPlanDate_Footer.Value Then
                PaymentPlanFooter.Visible = True
                Sections("PaymentPlanFooter").Visible = True
                If DefaultIfEmpty(txtSpanishIDHeader.Value, False) = False Then
                    ' The amount is the prior charges when they are above zero, otherwise the
                    ' current charges. For example, prior 0 and current 125.5 gives "$125.50",
                    ' while 0.5 gives "$.50" because the # in the format drops the leading zero.
                    txtPaymentPlanText.Text = "You agreed to the following payment plan to bring your delinquent family fee amount of " & Format(IIf(DefaultIfEmpty(txtPriorCharges_PPlan.Value, 0) > 0, DefaultIfEmpty(txtPriorCharges_PPlan.Value, 0), DefaultIfEmpty(txtCurrentCharges_PPlan.Value, 0)), "$#.00") & " to $0 by " & DefaultIfEmpty(txtPaymentPlanDate.Value, "") & "."
                Else
                    ' Same amount rule and format as the English sentence above, only the wording
                    ' differs.
                    txtPaymentPlanText.Text = "Usted aceptó pagar su cuenta familiar según el siguiente plan para que su balance disminuya de los " & Format(IIf(DefaultIfEmpty(txtPriorCharges_PPlan.Value, 0) > 0, DefaultIfEmpty(txtPriorCharges_PPlan.Value, 0), DefaultIfEmpty(txtCurrentCharges_PPlan.Value, 0)), "$#.00") & " a los $0 por el día " & DefaultIfEmpty(txtPaymentPlanDate.Value, "") & "."
                End If
            End If
        End If
    End Sub

    Private Sub FamilyIDHeader_Format(sender As Object, e As EventArgs)
        ' Uses the header's own flag, so the controls in this section follow the same language as
        ' the payment plan sentence.
        ShowSpanish("FamilyIDHeader", CBool(txtSpanishIDHeader.Value))
    End Sub

    Private Sub hdrPageHeader_Format(sender As Object, e As EventArgs) Handles hdrPageHeader.Format
        ' Nothing is passed as the fallback; if that reaches the Boolean parameter, it arrives as
        ' False and the English controls are shown.
        ShowSpanish("hdrPageHeader", DefaultIfEmpty(txtSpanishPageHeader.Value, Nothing))
    End Sub

#End Region

End Class
