' Defines the controls of a section report and, when the report initializes its data, registers
' seven unbound fields by name in the report's Fields collection. The control declarations are
' typed class fields, so code in this class can read or change each label, text box, line or shape
' at run time. The registered fields are only created here, not filled: any control whose
' DataField matches one of these names, or any code that assigns a field's Value, uses the same
' string key. Because fields and controls meet only by name, a field name must match exactly
' everywhere it is used.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class FamilyFeeStatementReport_Placer
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control is declared WithEvents, which lets methods of this class handle that control's
    ''' events through a Handles clause; removing the keyword from a control breaks any such clause
    ''' at compile time.
    ''' </summary>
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
    Private WithEvents txtPriorCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Shape1 is the only Shape in the list; every other control is a Label, Line or TextBox.
    ''' </summary>
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtAgencyNameStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddressStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStZipStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamIDStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPPDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPPDueDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramNameStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmount As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPPAmountLine As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtBalanceDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalTotalDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblAmountDue As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalCurrentCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFinalPriorCharges As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyNameStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddressStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCityStateZipStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCommentStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPayments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAdjustments As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDivisionStub As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAmountDue As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line129 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' ActiveReports raises DataInitialize before it begins fetching data, so fields added here
    ''' exist before the first record is processed. That makes this the point in the report's run
    ''' order where unbound fields are defined.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_Placer_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Each name is a string key, looked up in the Fields collection by bound controls and by
        ' any code that sets a value. Renaming one here means changing the same string wherever it
        ' is read or written.
        Fields.Add("FamilyCityStateZip")
        Fields.Add("FinalTotalDue")
        Fields.Add("Comments")
        ' FinalTotalDueRemit is a separate field from FinalTotalDue, so each holds its own value.
        ' Nothing in this handler assigns a value to either field.
        Fields.Add("FinalTotalDueRemit")
        Fields.Add("StatementPeriod")
        ' "Date" is only a string key, so it does not clash with the Visual Basic Date type.
        Fields.Add("Date")
        ' AgencyCityStZip is the seventh and last field added. The order of the Add calls only
        ' sets each field's position in the collection; lookups by name do not depend on it.
        Fields.Add("AgencyCityStZip")
    End Sub

End Class
