Partial Public Class NineDataElementsReport_Default_EmploymentSchoolHours2

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint
        Dim lblMaxHeight As Double = 0
        Dim txtMaxHeight As Double = 0
        Dim intDay As Integer
        Dim strDay As String = ""
        Dim intIncrease As Double = 0

        With Detail

            '- Find the max height of lbl days and txt days
            For intDay = 1 To 7
                ' The DayOfWeek value gives the English full day name whatever the current culture,
                ' which must match the control suffixes such as lblMonday. All seven days are visited.
                strDay = CType(intDay - 1, DayOfWeek).ToString()
                If .Controls("lbl" & strDay).Height > lblMaxHeight Then
                    lblMaxHeight = .Controls("lbl" & strDay).Height
                End If

                If .Controls("txt" & strDay).Height > txtMaxHeight Then
                    txtMaxHeight = .Controls("txt" & strDay).Height
                End If
            Next

            '- Apply that height to the label and textbox of all days
            For intDay = 1 To 7
                strDay = CType(intDay - 1, DayOfWeek).ToString()
                .Controls("lbl" & strDay).Height = lblMaxHeight
                .Controls("txt" & strDay).Height = txtMaxHeight
            Next

            ' The day header and hours rows stacked. At design size this is 0.1666667 + 0.125 =
            ' 0.2916667, the Detail height.
            intIncrease = lblMaxHeight + txtMaxHeight

            '- Increase the height of the days label and the dates box.
            .Controls("lblDays").Height = intIncrease
            .Controls("boxDates").Height = intIncrease

        End With

    End Sub

End Class
