' Declares the controls of a section-based ActiveReports report: two grouping levels of header and
' footer sections, a set of labels, one shape and two lines. Each is a WithEvents field of a class
' that derives from SectionReport, so the class holds them and can handle their events through
' Handles clauses. No data binding, values or layout appear here. Every member is a typed
' reference that holds Nothing until it is assigned.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST113
    Inherits GrapeCity.ActiveReports.SectionReport


#Region " ActiveReports Designer generated code "


    ''' <summary>
    ''' A SectionReport pairs each GroupHeader with a GroupFooter, so the two header and footer
    ''' pairs here form two grouping levels.
    ''' </summary>
    Private WithEvents GroupHeader1 As GroupHeader
    ''' <summary>
    ''' These sections are WithEvents fields, so assigning a new section object to one moves any
    ''' Handles-clause handlers to the new object, and the event wiring survives the reassignment.
    ''' </summary>
    Private WithEvents GroupFooter1 As GroupFooter
    Private WithEvents GroupHeader2 As GroupHeader
    Private WithEvents GroupFooter2 As GroupFooter
    ''' <summary>
    ''' These labels, Box11 and the lines are Private, so only this class can change their text or
    ''' layout at run time.
    ''' </summary>
    Private WithEvents Label109 As Label
    Private WithEvents Label55 As Label
    Private WithEvents Label50 As Label
    Private WithEvents Label48 As Label
    Private WithEvents Label7 As Label
    Private WithEvents Label1 As Label
    ''' <summary>
    ''' A Shape control draws an outline whose form, such as a rectangle or an ellipse, comes from
    ''' its Style property and not from the field's name.
    ''' </summary>
    Private WithEvents Box11 As Shape
    Private WithEvents Label3 As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label9 As Label
    Private WithEvents Label17 As Label
    Private WithEvents Label18 As Label
    Private WithEvents Label19 As Label
    Private WithEvents Label20 As Label
    Private WithEvents Label11 As Label
    Private WithEvents Label309 As Label
    Private WithEvents Label23 As Label
    Private WithEvents Label13 As Label
    Private WithEvents Label27 As Label
    Private WithEvents Label29 As Label
    Private WithEvents Label30 As Label
    Private WithEvents Label31 As Label
    Private WithEvents Label32 As Label
    Private WithEvents Label33 As Label
    Private WithEvents Label311 As Label
    Private WithEvents Label15 As Label
    Private WithEvents Label24 As Label
    Private WithEvents Label25 As Label
    Private WithEvents Label38 As Label
    Private WithEvents Label26 As Label
    Private WithEvents Label28 As Label
    Private WithEvents Label41 As Label
    Private WithEvents Label35 As Label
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
    ''' A Line control draws a straight segment between its start and end points and holds no text
    ''' or data.
    ''' </summary>
    Private WithEvents Line83 As Line
    Private WithEvents Label85 As Label
    Private WithEvents Label87 As Label
    Private WithEvents Label89 As Label
    Private WithEvents Label91 As Label
    ''' <summary>
    ''' Like every field above, this one stays Nothing until it is assigned, so using it before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Private WithEvents Line92 As Line
#End Region

End Class
