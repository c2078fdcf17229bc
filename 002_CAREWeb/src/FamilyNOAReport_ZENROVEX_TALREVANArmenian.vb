' Declares the controls of a GrapeCity section report: labels, five lines and two text boxes, each
' as a Friend WithEvents field. WithEvents lets handlers attach to these controls with Handles
' clauses, and Friend scope lets other code in the same assembly read or set them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_TALREVANArmenian
    Inherits GrapeCity.ActiveReports.SectionReport
    Friend WithEvents Label321 As Label
    Friend WithEvents Label323 As Label
    Friend WithEvents Label325 As Label
    Friend WithEvents Label327 As Label
    ''' <summary>
    ''' Text332 is a TextBox, not a Label like most of its neighbours.
    ''' </summary>
    Friend WithEvents Text332 As TextBox
    Friend WithEvents Label334 As Label
    Friend WithEvents Label365 As Label
    ''' <summary>
    ''' These five Line fields draw rules and carry no text.
    ''' </summary>
    Friend WithEvents Line310 As Line
    Friend WithEvents Line311 As Line
    Friend WithEvents Line312 As Line
    Friend WithEvents Line313 As Line
    Friend WithEvents Line314 As Line
    Friend WithEvents Label383 As Label
    Friend WithEvents Label384 As Label
    Friend WithEvents Label385 As Label
    Friend WithEvents Label386 As Label
    Friend WithEvents Label387 As Label
    Friend WithEvents Label388 As Label
    Friend WithEvents Label389 As Label
    Friend WithEvents Label390 As Label
    Friend WithEvents Label391 As Label
    ''' <summary>
    ''' Friend scope lets assembly code set this text box's Text before rendering.
    ''' </summary>
    Friend WithEvents txtFamilySpecialist As TextBox
    Friend WithEvents Label322 As Label
    Friend WithEvents Label324 As Label
    Friend WithEvents Label326 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label328 As Label
End Class
