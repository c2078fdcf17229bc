' Prepares the attendance sheet's data and adjusts its layout while the section report runs.
' DataInitialize registers calculated fields, and FetchData then fills them for each source row
' from the raw name, date and address fields, so registration must come first. ReportStart sets
' ProviderIDHeader's visibility from the _PrintSlipSheet parameter before any section prints. The
' format handlers shade detail rows and switch the month header and footer between Spanish and
' English controls using txtSpanishSpeaking.
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Extensibility.Rendering

Partial Public Class AttendanceSheetReport_Evvavik
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ScheduleIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProgramDisplayHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramDisplayFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ScheduleYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ScheduleYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode

    ''' <summary>
    ''' None of these names has a source column of its own; FetchData computes each one for every
    ''' row.
    ''' </summary>
    Private Sub AttendanceSheetReport_Evvavik_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' This places a list of available fields that can be bound to
        ' report controls into the report's user interface.
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("DayOfMonth")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("ProviderAddress")

    End Sub

    ''' <summary>
    ''' The phone fields are overwritten in place, so controls bound to them show the formatted
    ''' value instead of the raw one.
    ''' </summary>
    Private Sub AttendanceSheetReport_Evvavik_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData

        ' This event happens once for every row in the data source.

        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")

        ' Some fields require formatting

        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)
        ' DatePart keeps only the day number, so a CalendarDate on the 15th of any month gives 15.
        Me.Fields("DayOfMonth").Value = DatePart(DateInterval.Day, Me.Fields("CalendarDate").Value)

        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
        ' Both address lines and the city/state/zip text are joined with single spaces into one
        ' field.
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value & " " & Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)


    End Sub

    Private Sub AttendanceSheetReport_Evvavik_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Assigning the parameter to Visible converts it to Boolean, so the header prints only
        ' when _PrintSlipSheet is true.
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value

        Document.Printer.PrinterName = ""

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The same Detail section formats every row, so the Else branch resets the color and a
        ' grey row doesn't carry over to the next one.
        If txtHasService.Value = 0 Then
            Detail.BackColor = Color.Silver
        Else
            Detail.BackColor = Color.White
        End If
    End Sub

    Private Sub ScheduleMonthHeader_Format(sender As System.Object, eArgs As System.EventArgs) Handles ScheduleMonthHeader.Format
        ' A nonzero txtSpanishSpeaking shows the controls whose Spanish tag value is "1" and hides
        ' those with "0"; a zero value does the reverse.
        For Each ctl As Object In ScheduleMonthHeader.Controls
            If Utilities.GetTag(ctl.Tag, "Spanish") = "1" And txtSpanishSpeaking.Value <> 0 Then
                ctl.Visible = True
            End If
            If Utilities.GetTag(ctl.Tag, "Spanish") = "1" And txtSpanishSpeaking.Value = 0 Then
                ctl.Visible = False
            End If
            ' For the "0" rules, the InStr test limits changes to controls whose tag contains
            ' Spanish, so other controls keep their designed visibility.
            If Utilities.GetTag(ctl.Tag, "Spanish") = "0" And txtSpanishSpeaking.Value <> 0 And InStr(1, ctl.Tag, "Spanish") > 0 Then  'For Spanish speaking in English 
                ctl.Visible = False
            End If
            If Utilities.GetTag(ctl.Tag, "Spanish") = "0" And txtSpanishSpeaking.Value = 0 And InStr(1, ctl.Tag, "Spanish") > 0 Then  'For English speaking in English 
                ctl.Visible = True
            End If
        Next
    End Sub

    Private Sub ScheduleMonthFooter_Format(sender As System.Object, eArgs As System.EventArgs) Handles ScheduleMonthFooter.Format
        ' The rules match the month header's; keep the two handlers identical so the header and
        ' footer switch language together.
        For Each ctl As Object In ScheduleMonthFooter.Controls
            If Utilities.GetTag(ctl.Tag, "Spanish") = "1" And txtSpanishSpeaking.Value <> 0 Then
                ctl.Visible = True
            End If
            If Utilities.GetTag(ctl.Tag, "Spanish") = "1" And txtSpanishSpeaking.Value = 0 Then
                ctl.Visible = False
            End If
            If Utilities.GetTag(ctl.Tag, "Spanish") = "0" And txtSpanishSpeaking.Value <> 0 And InStr(1, ctl.Tag, "Spanish") > 0 Then  'For Spanish speaking in English 
                ctl.Visible = False
            End If
            If Utilities.GetTag(ctl.Tag, "Spanish") = "0" And txtSpanishSpeaking.Value = 0 And InStr(1, ctl.Tag, "Spanish") > 0 Then  'For English speaking in English 
                ctl.Visible = True
            End If
        Next
    End Sub

End Class
