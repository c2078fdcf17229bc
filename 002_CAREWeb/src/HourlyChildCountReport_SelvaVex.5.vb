' Part of a section report that prints hourly counts of children or teachers in 22 columns.
' DataInitialize adds a companion field named Count plus the field name for each bound field whose
' name starts with an underscore, and FetchData refills those companions on every record. The
' TypeID header switches between child and teacher labels. The classroom footer prints each
' column's maximum enrollment minus its total.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Collections.Generic

Partial Public Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The group sections are held WithEvents so that handlers in this class can bind to their
    ''' events.
    ''' </summary>
    Private WithEvents CalendarDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CalendarDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DayDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DayDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private Sub ClassroomIDFooter_Format(sender As Object, e As EventArgs) Handles ClassroomIDFooter.Format
        ' There are 22 columns, indexed 0 to 21. Each index needs controls named txtDifferenceN
        ' and txtMaximumEnrollmentN in this footer and totN in TypeIDFooter; a missing name makes
        ' the lookup return Nothing.
        For i = 0 To 21
            Dim txtDifference As TextBox = ClassroomIDFooter.Controls(String.Format("txtDifference{0}", i))
            Dim calcCount As TextBox = TypeIDFooter.Controls(String.Format("tot{0}", i))
            Dim txtMaxEnrolled As TextBox = ClassroomIDFooter.Controls(String.Format("txtMaximumEnrollment{0}", i))

            ' The difference keeps its sign: 8 children against a maximum of 10 print 2, and 12
            ' against 10 print -2.
            txtDifference.Value = txtMaxEnrolled.Value - calcCount.Value

        Next i
    End Sub

    ''' <summary>
    ''' Exactly one set of four controls is visible at a time, so each group prints either child or
    ''' teacher captions, never both.
    ''' </summary>
    Private Sub TypeIDHeader_Format(sender As Object, e As EventArgs) Handles TypeIDHeader.Format
        'TypeID 0 is Children; any other TypeID is Teachers
        If txtTypeID.Value = 0 Then
            lblChildName.Visible = True
            lblChildren.Visible = True
            txtChildTeacherName.Visible = True
            lblHourlyChildrenEnrolled.Visible = True

            lblTeacher.Visible = False
            lblTeacherName.Visible = False
            txtTeacherName.Visible = False
            lblTeachersEnrolled.Visible = False
        Else
            lblChildName.Visible = False
            lblChildren.Visible = False
            txtChildTeacherName.Visible = False
            lblHourlyChildrenEnrolled.Visible = False

            lblTeacher.Visible = True
            lblTeacherName.Visible = True
            txtTeacherName.Visible = True
            lblTeachersEnrolled.Visible = True
        End If

    End Sub

    Private Sub HourlyChildCountReport_SelvaVex_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The fields are copied into a list first, so that adding new fields below does not change
        ' the collection being enumerated.
        Dim thisClassFields As New List(Of GrapeCity.ActiveReports.Data.Field)
        For Each d As Object In Fields
            thisClassFields.Add(d)
        Next

        For Each f As GrapeCity.ActiveReports.Data.Field In thisClassFields
            ' For example, a field named _7 gets a companion named Count_7.
            If (Left(f.Name, 1) = "_") Then
                Me.Fields.Add(String.Format("Count{0}", f.Name))
            End If
        Next
    End Sub

    Private Sub HourlyChildCountReport_SelvaVex_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' This runs for each record and relies on DataInitialize having already created every
        ' Count companion that the name lookup expects.
        For Each d In Fields
            If (Left(d.Name, 1) = "_") Then
                Fields.Item(String.Format("Count{0}", d.Name)).Value = Utilities.ReplaceValue(d.Value, "", DBNull.Value)
            End If
        Next
    End Sub

    Private Sub HourlyChildCountReport_SelvaVex_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' ReportStart runs once, before any records are fetched.
        Document.Printer.PrinterName = ""
    End Sub
End Class
