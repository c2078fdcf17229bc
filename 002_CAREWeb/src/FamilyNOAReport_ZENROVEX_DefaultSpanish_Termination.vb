' Holds the report controls (lines, labels, shapes, text boxes and a group header and footer) as
' fields of a class derived from the ActiveReports SectionReport. Each field is declared
' WithEvents, so methods of this partial class can bind to its events with Handles clauses. The
' fields start as Nothing and must be given control instances before any handler fires or any
' member is read.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination
  Inherits GrapeCity.ActiveReports.SectionReport
  ''' <summary>
  ''' Because these fields are WithEvents, assigning a different control to one moves every
  ''' Handles-bound handler from the old object to the new one, and setting it to Nothing detaches
  ''' them.
  ''' </summary>
  Private WithEvents Line611 As Line
  Private WithEvents Label702 As Label
  Private WithEvents Line703 As Line
  ''' <summary>
  ''' GroupHeader5 and GroupFooter5 are sections of the report, unlike the Label, Line, Shape and
  ''' TextBox fields, which are controls placed inside sections.
  ''' </summary>
  Private WithEvents GroupHeader5 As GroupHeader
  Private WithEvents GroupFooter5 As GroupFooter
  Private WithEvents Label277 As Label
  Private WithEvents Label279 As Label
  Private WithEvents Label447 As Label
  Private WithEvents Label448 As Label
  Private WithEvents Label449 As Label
  Private WithEvents Label450 As Label
  Private WithEvents Label453 As Label
  Private WithEvents Label389 As Label
  Private WithEvents Label280 As Label
  Private WithEvents Label281 As Label
  Private WithEvents Label283 As Label
  Private WithEvents Label285 As Label
  Private WithEvents Label287 As Label
  Private WithEvents Label288 As Label
  Private WithEvents Label289 As Label
  Private WithEvents Label297 As Label
  Private WithEvents Box298 As Shape
  Private WithEvents Label300 As Label
  Private WithEvents Label301 As Label
  Private WithEvents Label305 As Label
  Private WithEvents Label306 As Label
  Private WithEvents Label307 As Label
  Private WithEvents Label308 As Label
  Private WithEvents Label309 As Label
  ''' <summary>
  ''' The TextBox fields, such as this one, AppealsContactPhone and txtAgencyContact, are of the
  ''' control type that ActiveReports can bind to a data field through its DataField property.
  ''' </summary>
  Private WithEvents Text315 As TextBox
  Private WithEvents Text317 As TextBox
  Private WithEvents AppealsContactPhone As TextBox
  Private WithEvents Label321 As Label
  Private WithEvents Label322 As Label
  Private WithEvents Label323 As Label
  Private WithEvents Label324 As Label
  Private WithEvents Label325 As Label
  Private WithEvents Label326 As Label
  Private WithEvents Label327 As Label
  Private WithEvents Label328 As Label
  Private WithEvents Text332 As TextBox
  Private WithEvents Label334 As Label
  Private WithEvents Label365 As Label
  Private WithEvents Line310 As Line
  Private WithEvents Line311 As Line
  Private WithEvents Line312 As Line
  Private WithEvents Label383 As Label
  Private WithEvents Label384 As Label
  Private WithEvents Label385 As Label
  Private WithEvents Label386 As Label
  Private WithEvents Label387 As Label
  Private WithEvents Label388 As Label
  Private WithEvents Label390 As Label
  Private WithEvents txtAgencyContact As TextBox
  Private WithEvents Label434 As Label
  Private WithEvents Text435 As TextBox
  Private WithEvents Label454 As Label
  Private WithEvents Label455 As Label
  Private WithEvents Label456 As Label
  Private WithEvents Label457 As Label
  Private WithEvents Label458 As Label
  Private WithEvents Box459 As Shape
  Private WithEvents Label460 As Label
  Private WithEvents Label461 As Label
  Private WithEvents Line462 As Line
  Private WithEvents Label463 As Label
  Private WithEvents Label465 As Label
  Private WithEvents Label466 As Label
  Private WithEvents Label467 As Label
  Private WithEvents Label468 As Label
  Private WithEvents Label469 As Label
  Private WithEvents Label470 As Label
  Private WithEvents Label471 As Label
  Private WithEvents Label472 As Label
  ''' <summary>
  ''' Being Private, none of these fields is reachable outside this class, so code that fills or
  ''' changes them must live in the class itself.
  ''' </summary>
  Private WithEvents Label473 As Label
End Class
