' Defines a report class derived from the ActiveReports SectionReport and declares, as private
' fields, the controls it lays out: lines, text boxes, labels, one shape and three check boxes.
' Every field is declared WithEvents, so a method in the class can bind to a control's events with
' a Handles clause naming that field. No field has an initializer, so each stays Nothing until
' code assigns a control to it.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports CAREData
Imports log4net
Imports CAREWeb.Models
Imports GrapeCity.ActiveReports.Data
Imports System.Web
Imports System.Drawing.Drawing2D


Partial Public Class FamilyNOAReport_DALLAFEN_Default_ST111
    Inherits SectionReport

    ''' <summary>
    ''' Line controls draw straight rules on the page, and being private they can be reached only
    ''' from inside this class.
    ''' </summary>
    Private WithEvents Line29 As Line
    Private WithEvents Line30 As Line
    Private WithEvents Line31 As Line
    Private WithEvents Line32 As Line
    Private WithEvents Line33 As Line
    Private WithEvents Text295 As TextBox
    ''' <summary>
    ''' Unlike the numbered Text fields, these text boxes have descriptive names, so code that fills
    ''' them can address each one by name.
    ''' </summary>
    Private WithEvents txtPrimaryParentName As TextBox
    Private WithEvents txtFamilyID As TextBox
    Private WithEvents txtSpecialist As TextBox
    Private WithEvents txtAgencyPhone As TextBox
    Private WithEvents txtAgencyAddress As TextBox
    Private WithEvents txtAgencyCityStateZip As TextBox
    Private WithEvents Text236 As TextBox
    Private WithEvents txtPrimaryParentAddress As TextBox
    Private WithEvents txtPrimaryParentCityStateZip As TextBox
    Private WithEvents Line298 As Line
    ''' <summary>
    ''' Label numbers are not in order here, so a label's name does not show its position or text.
    ''' </summary>
    Private WithEvents Label302 As Label
    Private WithEvents Label303 As Label
    Private WithEvents Label327 As Label
    Private WithEvents Line328 As Line
    Private WithEvents Label300 As Label
    Private WithEvents Text335 As TextBox
    Private WithEvents Label4 As Label
    Private WithEvents Label22 As Label
    Private WithEvents Label301 As Label
    Private WithEvents Line15 As Line
    Private WithEvents Line17 As Line
    Private WithEvents Label8 As Label
    Private WithEvents Line16 As Line
    Private WithEvents Line18 As Line
    Private WithEvents Label45 As Label
    ''' <summary>
    ''' Box11 is the only field typed Shape rather than Line, Label, TextBox or CheckBox.
    ''' </summary>
    Private WithEvents Box11 As Shape
    Private WithEvents Label55 As Label
    Private WithEvents Label50 As Label
    Private WithEvents Label48 As Label
    Private WithEvents Label7 As Label
    Private WithEvents Label304 As Label
    Private WithEvents Label305 As Label
    Private WithEvents Label306 As Label
    Private WithEvents Label307 As Label
    Private WithEvents Label17 As Label
    Private WithEvents Label308 As Label
    Private WithEvents Label309 As Label
    Private WithEvents Label23 As Label
    Private WithEvents Label310 As Label
    Private WithEvents Label27 As Label
    Private WithEvents Label29 As Label
    Private WithEvents Label30 As Label
    Private WithEvents Label31 As Label
    Private WithEvents Label32 As Label
    Private WithEvents Label33 As Label
    Private WithEvents Label311 As Label
    Private WithEvents Label288 As Label
    Private WithEvents Label35 As Label
    Private WithEvents Label38 As Label
    Private WithEvents Label290 As Label
    Private WithEvents Label36 As Label
    Private WithEvents Label41 As Label
    Private WithEvents Label292 As Label
    Private WithEvents Label312 As Label
    Private WithEvents Label313 As Label
    Private WithEvents Label49 As Label
    Private WithEvents Label52 As Label
    Private WithEvents Label58 As Label
    Private WithEvents Label59 As Label
    Private WithEvents Label60 As Label
    Private WithEvents Label61 As Label
    ''' <summary>
    ''' These three check boxes, numbered 10 to 12, are the only CheckBox fields declared.
    ''' </summary>
    Private WithEvents CheckBox10 As CheckBox
    Private WithEvents CheckBox11 As CheckBox
    Private WithEvents CheckBox12 As CheckBox
    Private WithEvents Label37 As Label
    Private WithEvents Label109 As Label
    Private WithEvents Label62 As Label
    Private WithEvents Label63 As Label
    ''' <summary>
    ''' Code can refer to a control by name only if it has a field here, so a new control needs its
    ''' own WithEvents field.
    ''' </summary>
    Private WithEvents Label66 As Label
End Class
