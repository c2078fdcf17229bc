' Declares the layout controls of a fee statement section report and, when the report's data is
' initialized, registers six extra named fields on its Fields collection. The control fields are
' declared WithEvents, so a Handles clause in the partial class can attach to their events. The
' one handler shown here attaches to the report's own DataInitialize event instead. ActiveReports
' raises DataInitialize before it fetches records, so the six field names exist by the time any
' record is processed, and any control whose DataField names one of them can bind to it.
Partial Public Class FamilyFeeStatementReport_TalviRex
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each of these fields holds a control placed in one of the report's sections. WithEvents lets
    ''' a method use Handles on a control without an AddHandler call. Renaming a field breaks any
    ''' Handles clause that names it.
    ''' </summary>
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPayments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAdjustments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAmountDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt222 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The txtStub boxes and the detail and page-header boxes below have descriptive names rather
    ''' than numbers, so code that sets or reads their values uses these names. Keep that code in
    ''' step if you rename any of them.
    ''' </summary>
    Private WithEvents txtFTDV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStubFamID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStubPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStubPaymentsSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStubAdjustmentsSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStubCurrentChargesSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDetailBalance As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPageHeaderFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Fields added here exist only in the report's Fields collection, not in the data source.
    ''' Their values therefore have to be assigned for each record, which in ActiveReports is done
    ''' in FetchData; otherwise they carry no value of their own. Adding them here, before records
    ''' are read, is what makes the names available to bound controls.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_TalviRex_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Field names are matched as strings. A control's DataField, or code that reads Me.Fields
        ' by name, must use exactly these spellings, and a misspelling gives no compile error.
        Me.Fields.Add("StatementPeriod")
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("Comments")
        Me.Fields.Add("AgencyCityStZipFormatted")
        Me.Fields.Add("PaymentPlanText")
        ' AgencyCityStZip and AgencyCityStZipFormatted are two separate fields, so a control can
        ' show either the plain value or the formatted one. Filling one does not fill the other.
        Me.Fields.Add("AgencyCityStZip")
    End Sub

End Class
