''' <summary>
''' Builds an ActiveReports food program eligibility listing. Three calculated fields are registered
''' before data binds and filled for each fetched record from report parameters and bound columns.
''' Each detail row joins its non-null ethnicity columns into one text, and before printing, every
''' detail text box is stretched to the tallest one.
''' </summary>
Public Class FoodProgramEligibilityReport

    Private Sub FoodProgramEligibilityReport_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        ' These fields are registered here so that FetchData can assign them on each record.
        Me.Fields.Add("DateRange")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("EligibilityStatusDisplay")
    End Sub

    Private Sub FoodProgramEligibilityReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Dim startDate As String = ""
        ' A missing or empty parameter leaves its date blank, so a report with only a stop date
        ' shows " - " followed by that date.
        If Me.Parameters("@criStartDate").Value IsNot Nothing And Me.Parameters("@criStartDate").Value <> "" Then
            startDate = Convert.ToDateTime(Me.Parameters("@criStartDate").Value).ToShortDateString
        End If
        Dim stopDate As String = ""
        If Me.Parameters("@criStopDate").Value IsNot Nothing And Me.Parameters("@criStopDate").Value <> "" Then
            stopDate = Convert.ToDateTime(Me.Parameters("@criStopDate").Value).ToShortDateString
        End If
        Me.Fields("DateRange").Value = String.Format("{0} - {1}", startDate, stopDate)
        ' The sort-by parameter is converted to a byte and passed to FixName along with the first
        ' and last names.
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, Convert.ToByte(Me.Parameters("@criSortBy").Value))
        ' Only the first character of the status is shown, and an empty status shows nothing.
        Me.Fields("EligibilityStatusDisplay").Value = Left(Me.Fields("EligibilityStatus").Value, 1)
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The text is cleared on each row so values never carry over from the previous record. A
        ' comma goes in only when text already exists, so non-null values A and C give "A, C".
        Me.txtEthnicity.Value = ""
        If Not IsDBNull(Indian.Value) Then
            Me.txtEthnicity.Value = Indian.Value
        End If
        If Not IsDBNull(Asian.Value) Then
            If Len(Me.txtEthnicity.Value) > 0 Then
                Me.txtEthnicity.Value = Me.txtEthnicity.Value + ", " + Asian.Value
            Else
                Me.txtEthnicity.Value = Me.txtEthnicity.Value + Asian.Value
            End If
        End If
        If Not IsDBNull(Black.Value) Then
            If Len(Me.txtEthnicity.Value) > 0 Then
                Me.txtEthnicity.Value = Me.txtEthnicity.Value + ", " + Black.Value
            Else
                Me.txtEthnicity.Value = Me.txtEthnicity.Value + Black.Value
            End If
        End If
        If Not IsDBNull(Hawaiian.Value) Then
            If Len(Me.txtEthnicity.Value) > 0 Then
                Me.txtEthnicity.Value = Me.txtEthnicity.Value + ", " + Hawaiian.Value
            Else
                Me.txtEthnicity.Value = Me.txtEthnicity.Value + Hawaiian.Value
            End If
        End If
        If Not IsDBNull(Caucasian.Value) Then
            If Len(Me.txtEthnicity.Value) > 0 Then
                Me.txtEthnicity.Value = Me.txtEthnicity.Value + ", " + Caucasian.Value
            Else
                Me.txtEthnicity.Value = Me.txtEthnicity.Value + Caucasian.Value
            End If
        End If
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint
        Dim barHeight As Double = 0
        ' The first pass finds the tallest text box, and the second pass gives every text box that
        ' height, so the whole row prints at one height.
        For Each c In Detail.Controls
            If TypeOf c Is GrapeCity.ActiveReports.SectionReportModel.TextBox Then
                If c.Height > barHeight Then barHeight = c.Height
            End If
        Next
        For Each c In Detail.Controls
            If TypeOf c Is GrapeCity.ActiveReports.SectionReportModel.TextBox Then c.Height = barHeight
        Next
    End Sub

End Class
