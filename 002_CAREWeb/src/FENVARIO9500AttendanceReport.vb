' Declares the controls of a GrapeCity ActiveReports section report: fixed-text labels, ruled
' lines, one shape, a run of text boxes and a single untyped Certified value. Because the class
' inherits SectionReport, these controls appear in output only after they are placed into the
' report's sections and the report runs. Declaring them does not lay them out. Every control field
' is Friend WithEvents, so other code in the same assembly can fill or restyle them, and handlers
' can attach through Handles clauses. The DesignerGenerated attribute marks these declarations as
' maintained by the report designer, so make layout changes through the designer rather than by
' editing this code.
Imports CAREWeb.Helper
Imports GrapeCity.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FENVARIO9500AttendanceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Label controls print fixed text and do not bind to data. Each field stays Nothing until a
    ''' control instance is assigned to it, so reading or setting a label before then throws
    ''' NullReferenceException. WithEvents wraps each field in a property. Its setter moves any
    ''' Handles-bound handlers from the old control to the newly assigned one, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line controls only draw rules between their X1/Y1 and X2/Y2 coordinates and hold no value,
    ''' so they need no data assigned before printing. Their placement depends entirely on the
    ''' coordinates set where the layout is built.
    ''' </summary>
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Label74 is another fixed-text label, and the same null and WithEvents rules apply to it as
    ''' to the labels above.
    ''' </summary>
    Friend WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line40 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Shape10 draws an outlined or filled area and, like the lines, shows no data. It is declared
    ''' once here and must be added to a section before it renders.
    ''' </summary>
    Friend WithEvents Shape10 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Label121 is another fixed-text label with the same Nothing-until-assigned rule.
    ''' </summary>
    Friend WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox controls, unlike Labels, can take their content from a bound DataField or from a
    ''' Text or Value set in code before their section prints. If nothing is assigned or bound, they
    ''' print empty. Friend access lets other classes in the assembly write to these boxes directly,
    ''' so a change to a box's name must also be made wherever that box is referenced.
    ''' </summary>
    Friend WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox42 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox43 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox45 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox46 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox47 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox53 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox54 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox55 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox56 is the last text box declared before the Certified field, and it follows the same
    ''' binding and Nothing-until-assigned rules as the text boxes above.
    ''' </summary>
    Friend WithEvents TextBox56 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Holds one value rather than a four-column set and is Nothing until assigned. Because it is
    ''' Object, a test such as If Certified Then converts it to Boolean at run time, and Nothing
    ''' converts to False.
    ''' </summary>
    Private Certified As Object

End Class
