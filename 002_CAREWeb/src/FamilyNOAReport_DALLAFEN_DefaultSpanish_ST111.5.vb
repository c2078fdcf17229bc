' Declares the group sections and the labels, check boxes, text boxes and drawn lines of an
' ActiveReports section report, each held in a private WithEvents field of a class that inherits
' SectionReport. The code here only declares these fields: it defines no method and gives no field
' an initial value. Every field uses its full GrapeCity type name, so these declarations still
' compile if the Imports above are removed.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_DefaultSpanish_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Every control field is WithEvents, so a method in this class can handle its events with a
    ''' Handles clause that names the field. Renaming or removing a field, or dropping WithEvents,
    ''' makes any such clause fail to compile. Reassigning a WithEvents field moves those handlers
    ''' from the old object to the new one. Until a field is assigned it holds Nothing, and reading
    ''' one of its properties before then throws a NullReferenceException.
    ''' </summary>
    Private WithEvents Header1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Footer1 is a GroupFooter, the same type as Footer2 and GroupFooter1. Nothing in these
    ''' declarations ties any footer to a particular header, so no pairing can be read from the
    ''' field order alone.
    ''' </summary>
    Private WithEvents Footer1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Despite its name, page3_Header is typed as a GroupHeader and not a PageHeader. Code that
    ''' treats it as a page header must go by this type.
    ''' </summary>
    Private WithEvents page3_Header As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' GroupHeader1 and GroupFooter1 are a third header and footer, with the same types as Header1
    ''' and Footer1.
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' The fields are Private, so only code inside this class can read or set these labels, check
    ''' boxes and text boxes. Any value printed on the letter has to be set from within the class.
    ''' </summary>
    Private WithEvents Label281 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' CheckBox fields expose a Boolean Checked state. What the printed box shows depends on what
    ''' code inside the class assigns to it.
    ''' </summary>
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txtEffectiveDate is a plain TextBox. Its type sets no date rule, so the output shows
    ''' whatever text or format it is given.
    ''' </summary>
    Private WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label277 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label318 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label271 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label275 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label289 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label291 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label328 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label332 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' CheckBox7 through CheckBox5 are separate controls with no shared group. Checking one does
    ''' nothing to the others unless code in the class does it.
    ''' </summary>
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label321 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox25 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox26 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' TextBox1, TextBox4, TextBox8 and TextBox9 have the same type as the txt-prefixed fields. The
    ''' only difference is their names.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line fields draw straight rules on the page and hold no data value. Changing them alters
    ''' only the layout of the output.
    ''' </summary>
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line26 through Line33 are eight separate Line controls, each its own field. A handler
    ''' written for one of them does not cover the others.
    ''' </summary>
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Text295 and Text236 are TextBox controls like the txt-prefixed fields, even though their
    ''' prefix is different.
    ''' </summary>
    Private WithEvents Text295 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The txt-prefixed text boxes from here to txtPrimaryParentAddress have only their names to
    ''' say what they show. Each one prints whatever text the class assigns to it.
    ''' </summary>
    Private WithEvents txtPrimaryParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialist As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text236 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPrimaryParentAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line298 is one more Line control, drawn like the ones above.
    ''' </summary>
    Private WithEvents Line298 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Label302 is the last control field. Any new control added to the class needs its own
    ''' WithEvents field before a Handles clause can refer to it.
    ''' </summary>
    Private WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
