' Declares the controls of a GrapeCity ActiveReports section report, which it gets by inheriting
' SectionReport, along with a few working variables for the report instance. Every control is a
' Friend WithEvents field typed as a SectionReportModel Shape, Label, TextBox or Line. Code in the
' same assembly can therefore set their properties, and handlers can bind to their events through
' Handles clauses. No field has an initialiser, so each control stays Nothing until a control
' object is assigned to it, and each working variable holds its type's default until it is set.
Imports GrapeCity.ActiveReports.Document.Section

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_ZENLELIX
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' BoxC2 through BoxE7 are eighteen Shape fields, one for each pairing of the letters C, D and
    ''' E with the digits 2 through 7. They are WithEvents, so assigning a new Shape to one of them
    ''' moves any Handles-bound event handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents BoxC2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxC3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxC4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxC5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxC6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxC7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxD2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxD3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxD4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxD5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxD6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxD7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxE2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxE3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxE4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxE5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxE6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxE7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label352 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txtMemo is a TextBox, so its Text or DataField can be set at run time; Label controls are
    ''' usually given fixed captions instead.
    ''' </summary>
    Friend WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box363 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents BoxA4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents lblVariable As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAgency As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyCityStZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblPeriod As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The start and stop text boxes are separate controls, so each of the two values can be filled
    ''' or formatted on its own.
    ''' </summary>
    Friend WithEvents txtPeriodStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPeriodStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtReferralStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label370 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label372 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label373 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line374 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line375 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line376 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Box377 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box378 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box379 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box380 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents lblPaidDirectly As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The two fee text boxes have separate labels for their captions, so setting a fee's Text
    ''' leaves its caption unchanged.
    ''' </summary>
    Friend WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblFullTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblAnd As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblPartTime As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label531 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label536 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line537 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line538 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label539 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label540 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label542 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The identifier text boxes are Friend, so any code in the assembly can write their Text
    ''' directly without a data binding.
    ''' </summary>
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label382 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label383 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderNameSlip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderAddressSlip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderCityStateZipSlip As GrapeCity.ActiveReports.SectionReportModel.TextBox

#Region "Report variables"

    ''' <summary>
    ''' These variables are instance fields, not locals. Their values persist between event handler
    ''' calls on the same report object and are not reset between runs. A Dim at class level is
    ''' Private, so only this class can reach them.
    ''' </summary>
    Dim strRow As String
    ''' <summary>
    ''' The two integers start at 0 until they are assigned. Any arithmetic that relies on them
    ''' before assignment works from zero.
    ''' </summary>
    Dim intCol As Integer
    Dim intColStart As Integer
    Dim intDay As Integer
    ''' <summary>
    ''' Each DateTime field starts at DateTime.MinValue, not Nothing. A comparison against an unset
    ''' field therefore always treats it as earlier than any real date.
    ''' </summary>
    Dim dteDate As DateTime
    Dim dteFirstOfMonth As DateTime
    Dim dteLastOfMonth As DateTime
    ''' <summary>
    ''' intRegVac is an Integer, so it starts at 0 and can hold only whole numbers.
    ''' </summary>
    Dim intRegVac As Integer
#End Region

End Class
