' Declares the controls of a section-based report layout: labels, shapes and lines, each held in a
' private WithEvents field typed from the SectionReportModel namespace. The class inherits
' SectionReport, so rendering, paging and section events come from the library base class. Because
' the class is Partial, these fields belong to the one CCB18Report type together with any other
' declaration of it in the project. No field is assigned in this declaration, so each starts as
' Nothing, and any access before its control is created and placed must expect that.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.ComponentModel
Imports System.Drawing

Partial Public Class CCB18Report
    Inherits GrapeCity.ActiveReports.SectionReport


#Region " ActiveReport Designer generated code "

    ''' <summary>
    ''' WithEvents lets methods of this class attach to a control's events with a Handles clause
    ''' that names the field. If a new object is assigned to the field, Visual Basic unhooks those
    ''' handlers from the old object and hooks them to the new one.
    ''' </summary>
    Private WithEvents Label890 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label892 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label893 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label894 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label895 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Being Private, these fields can be read or set only from inside CCB18Report, including its
    ''' other partial declarations. Code outside the class cannot change the controls through them.
    ''' </summary>
    Private WithEvents lblDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label897 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label898 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label511 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label594 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label546 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label728 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The numeric suffixes in these Shape names follow no sequence in this list, so the order of
    ''' declaration says nothing about where a control sits on the page.
    ''' </summary>
    Private WithEvents Shape7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape18 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape17 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape16 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape13 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape15 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape10 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape12 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape8 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape11 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape9 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape14 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape19 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape20 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape21 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape25 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape24 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape23 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape22 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape28 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape30 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape27 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Renaming any of these fields means every reference to it inside the class must change as
    ''' well, including any Handles clause or assignment that uses the old name.
    ''' </summary>
    Private WithEvents lblCounty As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVersion As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblQuarter As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblYear As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblContactName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTelePhone As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblExtension As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblEmail As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line controls are drawn between two end points, rather than filling a bounding box as the
    ''' labels and shapes do.
    ''' </summary>
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Shapes and labels are separate controls. A label drawn over a shape is not owned by that
    ''' shape, so moving or resizing one leaves the other where it was.
    ''' </summary>
    Private WithEvents Shape29 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape31 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape32 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape26 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' A field declared here does not put anything on the page by itself. The control must also be
    ''' created and added to a report section before it renders.
    ''' </summary>
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label

#End Region

End Class
