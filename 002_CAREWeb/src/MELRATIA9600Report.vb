' Declares the controls of an ActiveReports section report that lays out one family's case record.
' The record covers the agency, case number, family ID, initial service date, the primary and
' secondary parents with their home and other phones, and a street, city, state, ZIP and FIPS
' county code address. The text boxes carry the record's values, the labels act as captions, and
' the Line controls draw rules between blocks. Several SubReport slots embed child reports for
' eligibility, need status and related detail. Because the class is Partial and marked
' DesignerGenerated, these declarations combine with the rest of the class's members in one type.
Imports System.Data.SqlClient
Imports CAREWeb.Utilities
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports
Imports CAREWeb.Utilities.DataUtils

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated>
Partial Public Class MELRATIA9600Report
    Inherits SectionReport


#Region " Fields "



    ''' <summary>
    ''' Every control is declared WithEvents, so a method with a Handles clause naming one of these
    ''' fields can subscribe to its events. Removing the keyword from a field would make any such
    ''' clause fail to compile. Friend scope lets other code in the same assembly read or set the
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Label205 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label207 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox fields, named with a txt prefix, hold per-record values, while Label fields hold
    ''' caption text; the numeric suffixes on the labels are simply identifiers.
    ''' </summary>
    Friend WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtInitialServiceDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The secondary-parent fields mirror the primary-parent ones, so a change to one side's layout
    ''' usually needs the matching change on the other.
    ''' </summary>
    Friend WithEvents txtSecondaryParent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPrimaryParent As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txtCity, txtAddress, txtZipCode, txtState and txtFIPSCountyCode together make up the address
    ''' block, even though their declarations are not contiguous.
    ''' </summary>
    Friend WithEvents txtCity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The four phone boxes form two pairs, home and other, for each parent, and each box is an
    ''' independent control.
    ''' </summary>
    Friend WithEvents txtSecondaryOtherPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSecondaryHomePhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrimaryOtherPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrimaryHomePhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFIPSCountyCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtState As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label181 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text182 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line controls only draw rules on the page; they carry no data and need no values at run
    ''' time.
    ''' </summary>
    Friend WithEvents Line183 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label226 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label269 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label221 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label211 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label213 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label218 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label222 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txtPrimaryParentName is a separate control from txtPrimaryParent, so assigning text to one
    ''' leaves the other unchanged.
    ''' </summary>
    Friend WithEvents txtPrimaryParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line239 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label274 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line275 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label276 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line278 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Each SubReport control renders whatever report is assigned to its Report property, using
    ''' that report's own data source. This applies to subEligibility, subNeedStatus,
    ''' subEmploymentSchool1, subEmploymentSchool2, subIncomeSource and subChild.
    ''' </summary>
    Friend WithEvents subEligibility As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' subNeedStatus is a separate SubReport control from subEligibility, so each one needs its own
    ''' Report assigned.
    ''' </summary>
    Friend WithEvents subNeedStatus As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Friend WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label177 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label123 is the last control declared in the Fields region, so any new control added to the
    ''' layout should be declared in this region alongside the others.
    ''' </summary>
    Friend WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

End Class
