' Declares the printable controls of an ActiveReports section report (labels, text boxes, lines
' and one shape) and registers the named data fields the report fills at run time. The controls
' are held in WithEvents fields, so any handler in the class can attach to their events with a
' Handles clause. The one handler runs on the report's DataInitialize event and adds seven names
' to the report's Fields collection. This gives text boxes a name to bind to, and gives
' record-level code a place to store values such as the totals, comments, statement period, date
' and address lines.
Partial Public Class FamilyFeeStatementReport_ValnoTia_RenroRio
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declaring a control WithEvents lets the class handle its events with Handles clauses instead
    ''' of AddHandler calls. A field that is still Nothing raises no events, and any code that reads
    ''' its properties before it is assigned throws a NullReferenceException.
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
    ''' <summary>
    ''' These two text boxes and the other controls below are typed as the general
    ''' SectionReportModel classes, so their text, position and binding are set through the same
    ''' properties as every other control on the report.
    ''' </summary>
    Private WithEvents txtPriorCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCharges_PPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    ''' The report raises DataInitialize once, before it fetches the first record. Adding fields
    ''' here means each name exists by the time bound controls are resolved and per-record code
    ''' assigns values. Adding them any later would leave controls bound to these names with nothing
    ''' to read on the first record.
    ''' </summary>
    Private Sub FamilyFeeStatementReport_ValnoTia_RenroRio_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Fields.Add creates an empty field under the given name. Controls and code reach it by
        ' that name, not by position, so the order of these calls has no effect on lookups. The
        ' spelling here must match the DataField of each control meant to show the value.
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("FinalTotalDue")
        Me.Fields.Add("Comments")
        ' This name is registered separately from FinalTotalDue. Assigning a value to one field
        ' therefore leaves the other unchanged, and a control bound to either name shows only that
        ' field's own value.
        Me.Fields.Add("FinalTotalDueRemit")
        Me.Fields.Add("StatementPeriod")
        ' Because the field name is a string, Date here does not clash with the Visual Basic Date
        ' type or keyword. It is read back as Fields("Date") like any other entry.
        Me.Fields.Add("Date")
        ' This is the last of the seven names added. A new bound control needs its field added in
        ' this handler, and added before the data is read, just like the names above.
        Me.Fields.Add("AgencyCityStZip")

    End Sub

End Class
