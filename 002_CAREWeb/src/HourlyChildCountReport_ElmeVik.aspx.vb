' Fills and formats an ActiveReports section report of child counts per half-hour slot. The report
' raises ReportStart once, then FetchData for each record, then Detail.Format as each detail row
' is laid out. FetchData rewrites the underscore-prefixed fields and adds the EnrollmentDifference
' field from each record's values. Detail.Format shades 24 slot boxes from flag controls in the
' same row. The handlers share only the report's Fields collection and its controls.
Imports GrapeCity.ActiveReports
Imports System.Drawing
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class HourlyChildCountReport_ElmeVik
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' This runs once per record. The difference keeps its sign, so the direction is kept. For
    ''' example, 18 children with a maximum of 20 gives 2, and 22 children with a maximum of 20
    ''' gives -2.
    ''' </summary>
    Private Sub HourlyChildCountReport_ElmeVik_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        'Replace null values in Time Variables with blank string for display on report
        For Each Field In Fields
            ' Only names beginning with an underscore are passed through Utilities.ReplaceValue;
            ' every other field keeps its fetched value.
            If Left(Field.Name, 1) = "_" Then
                ' The result is written back through the Fields indexer by name, so controls bound
                ' to that field show the replaced value rather than the fetched one.
                Fields(Field.Name).Value = Utilities.ReplaceValue(Field.Value, "", Nothing)
            End If
        Next

        'This field used in the vertical moving average line chart
        Fields("EnrollmentDifference").Value = Fields("MaximumEnrollment").Value - Fields("ChildCount").Value

    End Sub

    ''' <summary>
    ''' The 24 flag controls map in order onto txt1 to txt24, one per half hour from 6:30 to 18:00;
    ''' for example txtHasService_900 drives txt6. A flag equal to 1 paints its box white, and any
    ''' other value paints it gray. Because both branches set a color, every box gets a fresh color
    ''' on every row instead of keeping the previous row's shading.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If txtHasService_630.Value = 1 Then
            txt1.BackColor = Color.White
        Else
            txt1.BackColor = Color.Gray
        End If
        If txtHasService_700.Value = 1 Then
            txt2.BackColor = Color.White
        Else
            txt2.BackColor = Color.Gray
        End If
        If txtHasService_730.Value = 1 Then
            txt3.BackColor = Color.White
        Else
            txt3.BackColor = Color.Gray
        End If
        If txtHasService_800.Value = 1 Then
            txt4.BackColor = Color.White
        Else
            txt4.BackColor = Color.Gray
        End If
        If txtHasService_830.Value = 1 Then
            txt5.BackColor = Color.White
        Else
            txt5.BackColor = Color.Gray
        End If
        If txtHasService_900.Value = 1 Then
            txt6.BackColor = Color.White
        Else
            txt6.BackColor = Color.Gray
        End If
        If txtHasService_930.Value = 1 Then
            txt7.BackColor = Color.White
        Else
            txt7.BackColor = Color.Gray
        End If
        If txtHasService_1000.Value = 1 Then
            txt8.BackColor = Color.White
        Else
            txt8.BackColor = Color.Gray
        End If
        If txtHasService_1030.Value = 1 Then
            txt9.BackColor = Color.White
        Else
            txt9.BackColor = Color.Gray
        End If
        If txtHasService_1100.Value = 1 Then
            txt10.BackColor = Color.White
        Else
            txt10.BackColor = Color.Gray
        End If
        If txtHasService_1130.Value = 1 Then
            txt11.BackColor = Color.White
        Else
            txt11.BackColor = Color.Gray
        End If
        If txtHasService_1200.Value = 1 Then
            txt12.BackColor = Color.White
        Else
            txt12.BackColor = Color.Gray
        End If
        ' Slot 12:30 is the thirteenth half hour after 6:30, so its box is txt13.
        If txtHasService_1230.Value = 1 Then
            txt13.BackColor = Color.White
        Else
            txt13.BackColor = Color.Gray
        End If
        If txtHasService_1300.Value = 1 Then
            txt14.BackColor = Color.White
        Else
            txt14.BackColor = Color.Gray
        End If
        If txtHasService_1330.Value = 1 Then
            txt15.BackColor = Color.White
        Else
            txt15.BackColor = Color.Gray
        End If
        If txtHasService_1400.Value = 1 Then
            txt16.BackColor = Color.White
        Else
            txt16.BackColor = Color.Gray
        End If
        If txtHasService_1430.Value = 1 Then
            txt17.BackColor = Color.White
        Else
            txt17.BackColor = Color.Gray
        End If
        If txtHasService_1500.Value = 1 Then
            txt18.BackColor = Color.White
        Else
            txt18.BackColor = Color.Gray
        End If
        If txtHasService_1530.Value = 1 Then
            txt19.BackColor = Color.White
        Else
            txt19.BackColor = Color.Gray
        End If
        If txtHasService_1600.Value = 1 Then
            txt20.BackColor = Color.White
        Else
            txt20.BackColor = Color.Gray
        End If
        If txtHasService_1630.Value = 1 Then
            txt21.BackColor = Color.White
        Else
            txt21.BackColor = Color.Gray
        End If
        If txtHasService_1700.Value = 1 Then
            txt22.BackColor = Color.White
        Else
            txt22.BackColor = Color.Gray
        End If
        If txtHasService_1730.Value = 1 Then
            txt23.BackColor = Color.White
        Else
            txt23.BackColor = Color.Gray
        End If
        ' The last slot, 18:00, ends the mapping at txt24; adding a slot needs both a new flag
        ' control and a new box placed in the same order.
        If txtHasService_1800.Value = 1 Then
            txt24.BackColor = Color.White
        Else
            txt24.BackColor = Color.Gray
        End If
    End Sub

    ''' <summary>
    ''' Runs once, before any record is fetched, so the printer name is already set when the pages
    ''' are produced.
    ''' </summary>
    Private Sub HourlyChildCountReport_ElmeVik_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Document.Printer.PrinterName = ""
    End Sub

End Class
