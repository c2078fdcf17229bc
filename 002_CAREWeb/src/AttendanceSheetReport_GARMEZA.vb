' Lays out an ActiveReports attendance sheet with one shaded or white row per record.
' DataInitialize adds two calculated fields, and FetchData fills them for each record, builds the
' child's name and a dated title, and formats the phone number. Detail_Format sizes the row's
' shapes and alternates the row shading using the shadeNextRow flag, which carries over from one
' row to the next. The page header stores the current provider ID in provPrev.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports DDCssLib

Public Class AttendanceSheetReport_GARMEZA
    ''' <summary>
    ''' Starts False, so the first detail row is white and rows then alternate; it is never reset
    ''' for a new group or page.
    ''' </summary>
    Private shadeNextRow As Boolean
    Private provPrev As Integer = -1

    Private Sub AttendanceSheetReport_GARMEZA_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Unbound fields must be added here, before FetchData assigns their values.
        Me.Fields.Add("ChildName")
        Me.Fields.Add("AttendanceSheetDate")
    End Sub

    Private Sub AttendanceSheetReport_GARMEZA_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Description:  Formats the FirstName and LastName field
        '   update: October 2, 2009, using "2" as FixName style parameter
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '-------------
        Me.Fields("Phone").Value = Utilities.FormatField(Me.Fields("Phone").Value, "PhoneNumber")
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        ' CalendarDate is parsed from its string form and shown as a short date in the current
        ' culture's format.
        Me.Fields("AttendanceSheetDate").Value = String.Format("{0} Attendance Sheet", Convert.ToDateTime(Me.Fields("CalendarDate").Value.ToString).ToShortDateString())
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim intX As Integer = 0
        Dim maxheight As Double = 0
        ' First pass: find the tallest TextBox, e.g. heights 0.2 and 0.35 give 0.35.
        For intX = 0 To Me.Detail.Controls.Count - 1
            With Me.Detail.Controls(intX)
                If TypeOf (Me.Detail.Controls(intX)) Is TextBox Then
                    If .Height > maxheight Then
                        maxheight = .Height
                    End If
                End If
            End With
        Next intX

        ' loop through all controls on detail and set the Shape height
        ' to the maximum textbox height
        For intX = 0 To Me.Detail.Controls.Count - 1
            With Me.Detail.Controls(intX)

                ' Shapes are stretched to that height so they span the full row.
                If TypeOf (Me.Detail.Controls(intX)) Is Shape Then
                    .Height = maxheight
                End If
            End With
        Next intX

        If shadeNextRow Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.LightGray
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White()
        End If

        ' Toggled after each row, so the next row gets the other color.
        shadeNextRow = Not shadeNextRow
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        ' -1 is passed as the fallback, matching provPrev's starting value.
        Dim provTemp = Utilities.DefaultIfEmpty(Me.Fields("ProviderID").Value, -1)

        If provTemp <> provPrev Then
            provPrev = provTemp
        End If
    End Sub

    Private Sub ClassroomIDHeader_Format(sender As Object, e As EventArgs) Handles ClassroomIDHeader.Format
        ' This sets the footer's format so it shows the current {PageNumber}.
        Me.ReportInfo1.FormatString = "Page {PageNumber}"
    End Sub

End Class
