' Defines a section report that computes display values for each record as it is read. When data
' initialization starts, it registers an extra calculated field, ReportMonthEnding. For each
' record it then fills that field from the month and day fields, and sets each cumulative text box
' to the record's prior plus current amounts. Everything goes through the report's shared Fields
' collection, so the field must be added before any record is fetched.
Imports GrapeCity.ActiveReports
Partial Public Class FENVARIO9500APReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls are declared WithEvents so the class can attach handlers to them with
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents Label170 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label173 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label177 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label185 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtComments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' These twelve month text boxes are declared here, but neither handler below assigns them. Any
    ''' value they show comes from data binding or other class code, not from FetchData.
    ''' </summary>
    Private WithEvents txtStage2ChildrenTimeOutReportMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStage2ChildrenTimeOutMonth12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box186 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label187 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label188 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label189 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label191 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label195 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label196 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label198 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' DataInitialize fires once, before any record is read. Adding ReportMonthEnding here creates
    ''' a calculated field that FetchData can assign for each record; without it, the Fields lookup
    ''' in FetchData would not find that name.
    ''' </summary>
    Private Sub FENVARIO9500APReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ReportMonthEnding")
    End Sub
    ''' <summary>
    ''' FetchData fires once per data record, after that record's values are in Fields, so every
    ''' read below sees the current row.
    ''' </summary>
    Private Sub FENVARIO9500APReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' The month and the day must both be non-empty. If either is missing, ReportMonthEnding is
        ' set to empty for this record, so a partial date such as "6/" is never produced.
        If Utilities.DefaultIfEmpty(Fields("ReportMonth").Value, "").ToString() <> "" And Utilities.DefaultIfEmpty(Fields("ReportDay").Value, "").ToString() <> "" Then
            ' The & operator joins the values as text, so numeric values are converted to strings
            ' first. For example, ReportMonth 6 and ReportDay 30 give "6/30".
            Fields("ReportMonthEnding").Value = Fields("ReportMonth").Value & "/" & Fields("ReportDay").Value
        Else
            Fields("ReportMonthEnding").Value = ""
        End If

        ' Each cumulative total is the prior amount plus the current amount, for example 1200 +
        ' 300 = 1500. The + works late-bound on Object values, so two String values would be
        ' joined as text rather than added.
        txtStage2ServicesStateCumulative.Value = Fields("Stage2ServicesStatePrior").Value + Fields("Stage2ServicesStateCurrent").Value
        txtStage2ServicesFederalCumulative.Value = Fields("Stage2ServicesFederalPrior").Value + Fields("Stage2ServicesFederalCurrent").Value
        txtStage2TransferFromStage1Cumulative.Value = Fields("Stage2TransferFromStage1Prior").Value + Fields("Stage2TransferFromStage1Current").Value
        txtStage2NonTransferFromStage1Cumulative.Value = Fields("Stage2NonTransferFromStage1Prior").Value + Fields("Stage2NonTransferFromStage1Current").Value
        txtStage2PaymentChildrenCumulative.Value = Fields("Stage2PaymentChildrenPrior").Value + Fields("Stage2PaymentChildrenCurrent").Value
        txtStage2PaymentCumulative.Value = Fields("Stage2PaymentPrior").Value + Fields("Stage2PaymentCurrent").Value
        ' The Stage 3 totals follow the same prior-plus-current rule. Each text box reads only its
        ' own pair of fields and no other text box, so these assignments do not depend on their
        ' order.
        txtStage3ServicesStateCumulative.Value = Fields("Stage3ServicesStatePrior").Value + Fields("Stage3ServicesStateCurrent").Value
        txtStage3ServicesFederalCumulative.Value = Fields("Stage3ServicesFederalPrior").Value + Fields("Stage3ServicesFederalCurrent").Value
        txtStage3PaymentCumulative.Value = Fields("Stage3PaymentPrior").Value + Fields("Stage3PaymentCurrent").Value
        txtStage3PaymentChildrenCumulative.Value = Fields("Stage3PaymentChildrenPrior").Value + Fields("Stage3PaymentChildrenCurrent").Value

    End Sub


End Class
