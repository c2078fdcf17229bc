' Declares, as fields of a partial section report class, the labels, shapes, lines, check boxes
' and text boxes of a Spanish-language food program application report. Nothing in these lines
' creates a control, so each field holds Nothing until code of the class assigns it, and any use
' before then throws a NullReferenceException. The Imports bring the ActiveReports document and
' section model namespaces into scope, but every field still names its type in full. The fields
' share only their class, and no order of calls is fixed here.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FoodProgramApplicationReport_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport
    ''' <summary>
    ''' Every control is a Private WithEvents field. Only code in this class can reach these
    ''' controls, and a method here can bind to a control's events with a Handles clause. Assigning
    ''' a new control to a field moves those handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Private WithEvents Label408 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Shape6 is declared as a Shape, the same type used by every Box field such as Box472 and
    ''' Box473, so the Box and Shape prefixes do not mark different control types.
    ''' </summary>
    Private WithEvents Shape6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' The check box fields are not in number order: CheckBox7 down to CheckBox3, then CheckBox1,
    ''' with CheckBox2 and CheckBox8 declared later and CheckBox9 to CheckBox15 after those. Find a
    ''' given box by its number, not by its position in this list.
    ''' </summary>
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label161 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label159 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label160 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label406 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label407 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label411 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Box472 and Box473 are declared as Shape, not as a separate box type, so they expose the same
    ''' members as Shape6.
    ''' </summary>
    Private WithEvents Box472 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box473 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label459 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The identification number text box is Private like the other fields, so code outside this
    ''' class cannot set it directly.
    ''' </summary>
    Private WithEvents txtPrimarySSN As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label177 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box474 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Line475 is of the Line type, as are Line1 to Line8 and Line498, which are separate from the
    ''' Shape fields.
    ''' </summary>
    Private WithEvents Line475 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label162 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label179 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label484 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' Line1 and Line3 to Line8 are declared together, while Line2 sits further down next to
    ''' Label220. A search for every line field has to cover both places.
    ''' </summary>
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box445 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label415 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label486 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box491 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label492 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label221 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box494 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label222 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The total household income and family size are held in two separate TextBox fields. Setting
    ''' one does not change the other, so code that fills in the household figures must assign each
    ''' field on its own.
    ''' </summary>
    Private WithEvents txtTotalHouseHoldIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilySize As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box495 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label416 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box496 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label417 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box497 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label236 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line498 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' CheckBox9 to CheckBox15 are seven separate fields. Each box has to be set on its own,
    ''' because nothing here groups them into a collection.
    ''' </summary>
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Shape7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txtChildName and txtChildLastNameTop are independent TextBox fields. A value written to one
    ''' does not appear in the other, so code that shows the child's name must set both.
    ''' </summary>
    Private WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Box507 and Box499 are Shape fields like the Box fields that follow. Their numbers do not
    ''' follow declaration order.
    ''' </summary>
    Private WithEvents Box507 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box499 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents txtChildLastNameTop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box518 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box517 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box508 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box516 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Box515 is the last field declared. A control added to the layout needs its own field,
    ''' declared the same way, before code can refer to it by name or bind to its events with a
    ''' Handles clause, since Handles requires a WithEvents field.
    ''' </summary>
    Private WithEvents Box515 As GrapeCity.ActiveReports.SectionReportModel.Shape
End Class
