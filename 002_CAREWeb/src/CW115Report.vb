' Declares the controls of a GrapeCity section report as fields, so report code can reach each
' text box, label, shape and line by name. Most text boxes come in rows split by age band, such as
' 0To10 and 11To12, and each is followed by a caption label. Some rows also have a Box shape.
' Every field is Friend, so code in the same assembly can read or set it. Every field is also
' WithEvents, so a method can handle its events through a Handles clause. Each field holds Nothing
' until a control object is assigned to it.
Imports Microsoft.VisualBasic
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CW115Report
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each text box whose name ends in an age band holds the value for that band. Renaming a field
    ''' also breaks any Handles clause or code that refers to it by that name.
    ''' </summary>
    Friend WithEvents txtStage1CareNotAvailable0To10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label418 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Box fields are Shape controls and carry no text. They appear beside only some rows, not
    ''' beside every text box.
    ''' </summary>
    Friend WithEvents Box419 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtNoCare0To10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label421 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box422 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtNoCare11To12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label424 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box425 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtNoFunding0To10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label427 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtNoFunding11To12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label430 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The no-provider rows split ages differently from the other rows: under 2, 2 to 10 and 11 to
    ''' 12, rather than the two bands 0 to 10 and 11 to 12.
    ''' </summary>
    Friend WithEvents txtNoProviderUnder2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label433 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box434 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtNoProvider2To10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label436 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtNoProvider11To12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label439 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The Untraditional rows keep the same two-band split as the other rows, 0 to 10 and 11 to 12.
    ''' </summary>
    Friend WithEvents txtNoProviderUntraditional0To10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label442 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtNoProviderUntraditional11To12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label445 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtNoTransportation0To10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label448 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtNoTransportation11To12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label451 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtOther0To10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label454 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtOther11To12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label457 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label459 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label460 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label461 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line468 and Line469 are Line controls, drawn rules with no text of their own.
    ''' </summary>
    Friend WithEvents Line468 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line469 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label465 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label467 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label94 is declared as a TextBox despite its name. Code that uses it must work with TextBox
    ''' members, and a cast to Label would fail.
    ''' </summary>
    Friend WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text471 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text473 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label472 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label474 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txtCountyName and txtReportFamilies are the only txt-prefixed text boxes here that have no
    ''' age band. Boxes named Text plus a number, such as Text10 or Text471, give no hint of their
    ''' content in the name.
    ''' </summary>
    Friend WithEvents txtCountyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtReportFamilies As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Text475 and Text478 are text boxes placed next to Label476 and Label477. Their numbers alone
    ''' do not show which label goes with which box.
    ''' </summary>
    Friend WithEvents Text475 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text478 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label477 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label476 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
