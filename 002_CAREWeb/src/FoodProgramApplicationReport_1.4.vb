' Declares the controls of a food program application section report and registers its extra data
' fields. The controls come in a Spanish set and an English set that share names for the child
' name, income, counter and box controls. They are WithEvents fields, so handlers in other parts
' of this partial class can attach to their events with Handles clauses. The DataInitialize
' handler adds fourteen field names to the report's Fields collection before records are read.
' Those names exist by the time values are assigned and bound controls render.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.PageReportModel

Partial Public Class FoodProgramApplicationReport_1
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Spanish set. Box499, Box507, Box508 and Box515 to Box518, plus the child name, work, other,
    ''' social security and child support income and counter text boxes, each reappear below with an
    ''' English suffix. A layout change to one of these usually needs the same change to its twin.
    ''' </summary>
    Private WithEvents Line6Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8Spanish As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12Spanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildNameSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box507Spanish As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box499Spanish As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtChildFirstNameTopSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildLastNameTopSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box518Spanish As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box517Spanish As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box508Spanish As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box516Spanish As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box515Spanish As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Breaks the naming pattern with an _S suffix instead of Spanish; its English twin is
    ''' txtDetailTypeDetailEnglish.
    ''' </summary>
    Private WithEvents txtDetailTypeDetail_S As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWorkIncomeSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCounterSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOtherIncomeSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSSIncomeSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildSupportIncomeSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Also uses the _S suffix. On the Spanish side the foster child answer has both this text box
    ''' and chkFosterChildSpanish, while the English side declares only txtFosterChildEnglish.
    ''' </summary>
    Private WithEvents txtAllFosterChild_S As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkFosterChildSpanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' English set. Shape3English, Shape4English, Label8English to Label10English and
    ''' txtChildMInitialTopEnglish have no Spanish control of the same base name.
    ''' </summary>
    Private WithEvents Shape3English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtSSIncomeEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box499English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtDetailTypeEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box517English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtChildLastNameTopEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildNameEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOtherIncomeEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildSupportIncomeEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box515English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtChildFirstNameTopEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box516English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtWorkIncomeEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape4English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box508English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box518English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtDetailTypeDetailEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCounterEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11English As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtChildMInitialTopEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box507English As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtFosterChildEnglish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' These controls carry no language suffix. They include the family ID footer box and four text
    ''' boxes for the free, reduced, ineligible and waived eligibility outcomes.
    ''' </summary>
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtFamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFoodProgramFree As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFoodProgramReduced As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFoodProgramIneligible As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtWaiveFoodProgramEligibility As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' These are a group header and footer named for page three. As WithEvents fields, their
    ''' section events such as Format can be handled by name.
    ''' </summary>
    Private WithEvents gfPageThreeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents gfPageThreeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    ''' <summary>
    ''' DataInitialize is raised before the report reads data. Fields added here do not come from
    ''' the data source; their values are set in code, and a control shows one when its DataField
    ''' string equals the field name. Because that match is by string, renaming a field here
    ''' silently unbinds any control or code that still uses the old name.
    ''' </summary>
    Private Sub FoodProgramApplicationReport_1_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Each answer has separate Yes and No fields, so code can set the two independently and
        ' each can feed its own control on the form.
        Me.Fields.Add("CategoricallyFreeYes")
        Me.Fields.Add("CategoricallyFreeNo")
        Me.Fields.Add("FosterChildYes")
        Me.Fields.Add("FosterChildEligibilityNo")
        Me.Fields.Add("FosterChildEligibilityYes")
        ' These are the eligibility outcome fields Free and ReducedPrice, plus Base.
        Me.Fields.Add("Free")
        Me.Fields.Add("ReducedPrice")
        Me.Fields.Add("Base")
        ' Center contact details and the program year come last; nothing in this handler requires
        ' this order.
        Me.Fields.Add("PhoneNumber")
        Me.Fields.Add("CenterName")
        Me.Fields.Add("Address")
        Me.Fields.Add("City")
        Me.Fields.Add("ZipCode")
        Me.Fields.Add("ProgramYear")
    End Sub

End Class
