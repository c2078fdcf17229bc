''' <summary>
''' Before each detail row prints, this report section sets all seven day boxes to the tallest one's
''' height, then sizes the days label and the enclosing box from that height.
''' </summary>
Public Class MELRATIA9600ReportSpanish_EmploymentSchoolHours2

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail1_BeforePrint(sender As Object, e As EventArgs) Handles Detail1.BeforePrint

        Dim HighestValue As Decimal

        ' If Monday is 0.2 and Friday 0.5 tall, all seven become 0.5.
        HighestValue = New Decimal() {txtMonday.Height, txtTuesday.Height, txtWednesday.Height, txtThursday.Height, txtFriday.Height, txtSaturday.Height, txtSunday.Height}.Max()
        txtMonday.Height = HighestValue
        txtTuesday.Height = HighestValue
        txtWednesday.Height = HighestValue
        txtThursday.Height = HighestValue
        txtFriday.Height = HighestValue
        txtSaturday.Height = HighestValue
        txtSunday.Height = HighestValue
        ' A tallest height of 0.5 gives the label and box 0.667.
        lblDays.Height = HighestValue + 0.167
        boxDates.Height = HighestValue + 0.167

    End Sub

End Class
