' Declares, as one part of a partial class, the controls of a GrapeCity ActiveReports section
' report: labels, lines and text boxes held as private fields. Because the class is Partial, the
' compiler merges these fields with every other part of the same class, so code in any part can
' read or set them by name. Each field is declared WithEvents, which lets methods in any part
' attach to a control's events through Handles clauses, and assigning a new object to a field
' moves those handlers to it. Every field holds Nothing until some code assigns it, and nothing
' here creates or places a control.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Report Controls"

    ''' <summary>
    ''' The numeric suffixes on these Label and Line fields are only names. Where a control appears
    ''' on the page comes from its own position and size properties, not from the order of
    ''' declaration, so reordering these lines changes no layout.
    ''' </summary>
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label361 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label364 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Each Line is a separate object with its own start and end points. Every rule that must be
    ''' moved, resized or hidden on its own needs its own field.
    ''' </summary>
    Private WithEvents Line365 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line366 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line367 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line369 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label373 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label375 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This is the first of two parallel sets of ten TextBox fields that differ only by their
    ''' trailing digit: 2 in this set and 3 in the set below. A field added to or renamed in one set
    ''' needs a twin with the other digit, or the two sets stop matching member for member.
    ''' </summary>
    Private WithEvents txtChildName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRate2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateUnits2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateTotal2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderCityState2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderZip2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateType2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderTypeCode2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label387 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label389 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label391 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label393 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label394 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' These five Line fields sit together in a row. Removing one breaks any Handles clause or
    ''' assignment that names it, and the merged class then fails to compile.
    ''' </summary>
    Private WithEvents Line395 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line396 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line397 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line398 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line399 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label400 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label401 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label402 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label403 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label404 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label405 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label406 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label407 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label408 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label409 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line410 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line411 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line412 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label413 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line414 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label416 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label418 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label420 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This is the second TextBox set, suffix 3. It has the same ten members in the same order as
    ''' the suffix 2 set, so code can address one field in each set by swapping only the digit.
    ''' </summary>
    Private WithEvents txtChildName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRate3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateUnits3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateTotal3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderCityState3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderZip3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRateType3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderTypeCode3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label432 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label434 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label436 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label438 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label25, Label261, Label262 and Line265 to Line268 break the numbering run of the fields
    ''' above. As Private members they are still visible to all parts of the class, so a rename must
    ''' be made everywhere they are referenced.
    ''' </summary>
    Private WithEvents Label261 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label262 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' These four Line fields close the declarations. Like every field here, each starts as Nothing
    ''' and needs an instance assigned before its properties can be set.
    ''' </summary>
    Private WithEvents Line265 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line266 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line267 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line268 As GrapeCity.ActiveReports.SectionReportModel.Line
#End Region

End Class
