' Declares the controls of a GrapeCity ActiveReports section report as private fields: a group
' header section, a group footer section, many text labels, one shape and several lines. Every
' field is declared WithEvents, so any method in the class can handle a control's events through a
' Handles clause. Assigning a new object to a field moves those handlers to the new object.
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' GroupHeader and GroupFooter are sections, not controls. In a section report, a group header
    ''' prints before the detail rows of each group, and the footer prints after them.
    ''' </summary>
    Private WithEvents NOAHeader As GroupHeader
    Private WithEvents NOAFooter As GroupFooter
    ''' <summary>
    ''' The Label fields are not in numeric order (Label109 comes before Label55, and Label309 sits
    ''' among the low numbers), so look a control up by its full name.
    ''' </summary>
    Private WithEvents Label109 As Label
    Private WithEvents Label55 As Label
    Private WithEvents Label50 As Label
    Private WithEvents Label48 As Label
    Private WithEvents Label7 As Label
    Private WithEvents Label5 As Label
    ''' <summary>
    ''' Box11 is typed as Shape, the control that draws a rectangle or ellipse. The Line fields
    ''' below each draw a single segment instead.
    ''' </summary>
    Private WithEvents Box11 As Shape
    Private WithEvents Label9 As Label
    Private WithEvents Label11 As Label
    Private WithEvents Label2 As Label
    Private WithEvents Label17 As Label
    Private WithEvents Label18 As Label
    Private WithEvents Label19 As Label
    Private WithEvents Label20 As Label
    Private WithEvents Label3 As Label
    Private WithEvents Label309 As Label
    Private WithEvents Label23 As Label
    Private WithEvents Label4 As Label
    Private WithEvents Label27 As Label
    Private WithEvents Label29 As Label
    Private WithEvents Label30 As Label
    Private WithEvents Label31 As Label
    Private WithEvents Label32 As Label
    Private WithEvents Label33 As Label
    Private WithEvents Label311 As Label
    Private WithEvents Label35 As Label
    Private WithEvents Label36 As Label
    Private WithEvents Label37 As Label
    Private WithEvents Label38 As Label
    Private WithEvents Label39 As Label
    Private WithEvents Label40 As Label
    Private WithEvents Label41 As Label
    Private WithEvents Label42 As Label
    Private WithEvents Label312 As Label
    Private WithEvents Label45 As Label
    Private WithEvents Label313 As Label
    Private WithEvents Label49 As Label
    Private WithEvents Label52 As Label
    Private WithEvents Label58 As Label
    Private WithEvents Label59 As Label
    Private WithEvents Label60 As Label
    Private WithEvents Label61 As Label
    Private WithEvents Label62 As Label
    Private WithEvents Label63 As Label
    Private WithEvents Label66 As Label
    Private WithEvents Label67 As Label
    Private WithEvents Label68 As Label
    Private WithEvents Label69 As Label
    Private WithEvents Label72 As Label
    Private WithEvents Label73 As Label
    Private WithEvents Label74 As Label
    Private WithEvents Label75 As Label
    Private WithEvents Label76 As Label
    Private WithEvents Label78 As Label
    Private WithEvents Label79 As Label
    Private WithEvents Label82 As Label
    ''' <summary>
    ''' Line fields are mixed in with the labels. Renaming or removing any field breaks every
    ''' Handles clause that names it.
    ''' </summary>
    Private WithEvents Line83 As Line
    Private WithEvents Label85 As Label
    Private WithEvents Label87 As Label
    Private WithEvents Label89 As Label
    Private WithEvents Label91 As Label
    Private WithEvents Line92 As Line
    Private WithEvents Label93 As Label
    Private WithEvents Line94 As Line
    Private WithEvents Line95 As Line
    Private WithEvents Line96 As Line
    Private WithEvents Line97 As Line
    Private WithEvents Line98 As Line
    Private WithEvents Line99 As Line
    Private WithEvents Label102 As Label
    Private WithEvents Label104 As Label
    Private WithEvents Label105 As Label
    Private WithEvents Line106 As Line
    Private WithEvents Line107 As Line
End Class
