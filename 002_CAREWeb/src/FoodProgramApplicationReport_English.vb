' Declares the section and control fields of an ActiveReports SectionReport: a page header, a page
' footer, and the labels, shapes and text boxes that make up the report layout. The class is
' Partial and marked DesignerGenerated, so these fields combine with the class's other partial
' declarations at compile time. Each field starts as Nothing, and reaching a member through one
' before it is assigned throws a NullReferenceException.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing
Imports System.Security.Permissions
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FoodProgramApplicationReport_English
    Inherits SectionReport

    ''' <summary>
    ''' Every section and control of the report is held in a Friend WithEvents field. Any method in
    ''' this class whose Handles clause names the field receives that object's events, and code
    ''' elsewhere in the same assembly can reach the field directly.
    ''' </summary>
    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' PageHeader and PageFooter repeat on every page of the rendered report, so anything placed in
    ''' them prints once per page rather than once per record.
    ''' </summary>
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents Label392English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label36English As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A Shape draws a rectangle, rounded rectangle or ellipse according to its Style property, so
    ''' the drawn form of each Box field comes from that property and not from its name.
    ''' </summary>
    Friend WithEvents Box468English As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' A TextBox, unlike a Label, can take its value from a data field through its DataField
    ''' property, so text boxes are the controls whose contents can change from one record to the
    ''' next.
    ''' </summary>
    Friend WithEvents txtCaseNumberEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label37English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box469English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtCalWORKsIDEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label38English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box470English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label47English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFDPIRIDEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Box71English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box70English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box69English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box56English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label76English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label78English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label80English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label79English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box54English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label55English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtDetailTypeFooterEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyIDEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildIDEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label459English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label161English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label159English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label160English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label406English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label407English As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txtPrimarySSNEnglish mirrors txtPrimarySSN. Both are ordinary TextBox fields and carry no
    ''' masking or formatting of their own in these declarations.
    ''' </summary>
    Friend WithEvents txtPrimarySSNEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Because these fields are Friend, renaming or removing one breaks every reference to it
    ''' elsewhere in the assembly, and a field named in a Handles clause must remain WithEvents to
    ''' compile.
    ''' </summary>
    Friend WithEvents Label177English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label162English As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label179English As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
