' Defines part of a GrapeCity ActiveReports section report: the controls of several group headers
' and footers, and setup of extra data fields. The fields declare checkboxes, address and fee text
' boxes, two nested subreports, labels, lines and boxes. The DataInitialize handler registers four
' named fields before any data is read, so controls bound to those names have a field to read
' from. Code that fills the fields' values must run after this handler.
Imports CAREBLLNOA
Imports CAREBLL
Imports GrapeCity.ActiveReports
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Extensibility.Rendering.Components.Pdf
Imports GrapeCity.ActiveReports.Export.Pdf

Partial Public Class FamilyNOAReport_ZENROVEX_DradaBex

    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declared WithEvents so that handlers in this class can attach to these controls with Handles
    ''' clauses. A declaration alone creates no control, so each field stays Nothing until it is
    ''' assigned.
    ''' </summary>
    Private WithEvents GroupFooter6 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    ''' <summary>
    ''' These text boxes hold the family's city and address. The trailing F separates them from
    ''' other address boxes the report may declare under similar names.
    ''' </summary>
    Private WithEvents txtFamilyCityF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyAddressF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each SubReport control embeds a separate report, one for the children schedule and one for
    ''' the provider. It shows that report's output only after a report object is assigned to it.
    ''' </summary>
    Private WithEvents SubNOAChildrenSchedule As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents SubFamilyNOA_Provider As GrapeCity.ActiveReports.SectionReportModel.SubReport
    ''' <summary>
    ''' Several sections each carry their own effective-date text box: eligibility here, and other,
    ''' hours and family fees further down. Each date can therefore differ per section.
    ''' </summary>
    Private WithEvents txtEligibilityEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label277 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label321 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label323 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label325 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label327 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label322 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label324 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label326 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label328 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This group header lays out the fee area. It includes full-time and part-time fee labels and
    ''' text boxes, a family fee label, other child care receipts, and the boxes and lines that
    ''' frame them.
    ''' </summary>
    Private WithEvents GroupHeader7 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Box171 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box172 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box176 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box177 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label186 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label187 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtOtherText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHoursText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOtherEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHoursEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFTFee As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label200 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box170 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Box175 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblFamilyFee As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPTFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFTFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOtherChildCareReceipts As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Box42 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line256 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line257 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblPTFee As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamFeesEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Group headers and footers come in pairs around the report's data. The pairs are numbered 7
    ''' and 8, and there is also footer 6.
    ''' </summary>
    Private WithEvents GroupFooter7 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader8 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter8 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' DataInitialize runs once before the report fetches data, which makes it the point where
    ''' extra fields can be registered. A bound control whose DataField names one of these fields
    ''' shows whatever value is later placed in Fields(name).Value.
    ''' </summary>
    Private Sub FamilyNOAReport_ZENROVEX_DradaBex_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' The fields are added by name only, so their values start empty until other code sets
        ' them.
        Me.Fields.Add("FamilyCityStateZip")
        Me.Fields.Add("FamilyStateZip")
        Me.Fields.Add("ActionName")
        Me.Fields.Add("AppealsContactPhone")
    End Sub

End Class
