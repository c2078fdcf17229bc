' Runs on each data fetch, filling the report's display fields: it copies the county contact
' parameters straight across, then uses the criteria parameters to choose the subtitle and form
' label, format the report month, and tick either the Initial or the Revised box.
Partial Public Class CW115Report
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub CW115Report_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Me.Fields("CountyName").Value = Me.Parameters("_CountyName").Value
        Me.Fields("ContactPerson").Value = Me.Parameters("_ContactPerson").Value
        Me.Fields("Title").Value = Me.Parameters("_Title").Value
        Me.Fields("PhoneNumber").Value = Me.Parameters("_PhoneNumber").Value
        Me.Fields("Extension").Value = Me.Parameters("_Extension").Value
        Me.Fields("EMail").Value = Me.Parameters("_EMail").Value
        Me.Fields("FaxNumber").Value = Me.Parameters("_FaxNumber").Value
        Me.Fields("DateCompleted").Value = Me.Parameters("_DateCompleted").Value

        ' The same @criTwoParent flag drives both this subtitle and the footer form label, so the
        ' two always match.
        Me.Fields("ReportSubtitle").Value = IIf(
            Not CBool(Me.Parameters("@criTwoParent").Value),
            "CalWORKs Families",
            "Two-Parent Families")

        Me.Fields("ReportFooterDescription").Value = IIf(
            Not CBool(Me.Parameters("@criTwoParent").Value),
            "CW 115 (10/06)",
            "CW 115A (10/06)")

        ' The month is not zero-padded, so a March start gives "3/" followed by the four-digit
        ' year.
        Me.Fields("ReportMonthYear").Value = (String.Format("{0}/{1}", DatePart(DateInterval.Month, Convert.ToDateTime(Me.Parameters("@criStart").Value)).ToString(), DatePart(DateInterval.Year, Convert.ToDateTime(Me.Parameters("@criStart").Value)).ToString()))

        ' Any value other than the two cases leaves both boxes unmarked; a non-numeric or
        ' out-of-range value makes Convert.ToByte throw.
        Select Case Convert.ToByte(Me.Parameters("_InitialRevised").Value)
            Case DocInitialRevised.Initial
                Me.Fields("Initial").Value = "X"
            Case DocInitialRevised.Revised
                Me.Fields("Revised").Value = "X"
        End Select

    End Sub

End Class
