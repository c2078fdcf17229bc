' Declares the controls of a section-based ActiveReports report: one group header section, a
' shape, a line and many labels, all held as Private WithEvents fields of a partial class that
' gets its layout, run and render behaviour from SectionReport. These fields are the state that
' the other part of the class shares with its handlers. Each field starts as Nothing. Any property
' read or Handles binding on a field has an effect only after an instance has been assigned to it.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST114
    Inherits GrapeCity.ActiveReports.SectionReport


    ''' <summary>
    ''' WithEvents lets handlers anywhere in this partial class attach to section or control events
    ''' through Handles clauses. Assigning a new instance to one of these fields moves those
    ''' bindings to the new object. Leaving a field Nothing means its handlers never run.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' All of these labels share the type Label, and their declaration order has no effect on the
    ''' printed page. Where each one appears comes from its own Location and Size within the section
    ''' that holds it, not from its place in this list.
    ''' </summary>
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Box11 is typed as Shape, the ActiveReports control that draws rectangles and ellipses
    ''' according to its Style property. Its type alone does not fix whether it prints as a box.
    ''' </summary>
    Private WithEvents Box11 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Renaming any field here breaks, at compile time, every reference and Handles clause in the
    ''' class that uses the old name. Keep the names exactly as they stand unless every use is
    ''' updated together.
    ''' </summary>
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label309 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Because the fields are Private, code outside the class cannot reach these controls. Text or
    ''' formatting that depends on data must be set by members of this class, for example in a
    ''' section's Format event, before that section is rendered.
    ''' </summary>
    Private WithEvents Label311 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label312 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label313 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A Label prints its Text value as it is. To change what prints for each group, assign Text in
    ''' a handler that runs before the owning section renders. Changes made after rendering do not
    ''' appear on pages already produced.
    ''' </summary>
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line83 is the only Line control declared here. It draws a straight segment between its X1/Y1
    ''' and X2/Y2 points. Moving it means changing those coordinates together, or the segment
    ''' becomes slanted or shifts length.
    ''' </summary>
    Private WithEvents Line83 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Because the class is Partial, this part adds only fields. A member with the same name
    ''' declared in another part of the class would be a compile error, so new controls need names
    ''' that are not already used here.
    ''' </summary>
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
