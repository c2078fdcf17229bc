' Builds a child status report that adds display name fields and can highlight red-flag rows in
' yellow. ReportStart reads the report parameters first: it sets the highlight flag that
' Detail_Format checks for each detail row, and it picks the specialist grouping display and the
' page breaks. DataInitialize declares two computed fields, which FetchData fills for each record
' from the first and last name columns.
Imports System.Drawing
Imports GrapeCity.ActiveReports

Public Class ChildStatusReport
    ''' <summary>
    ''' Set once per run in ReportStart and read for every detail row.
    ''' </summary>
    Dim highlight As Boolean = False

    Private Sub ChildStatusReport_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("ChildName")
    End Sub

    Private Sub ChildStatusReport_FetchData(ByVal sender As System.Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 0)
    End Sub
    Private Sub ChildStatusReport_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        highlight = CBool(Me.Parameters("_HighlightRedFlag").Value)
        Dim bSort As Boolean = CBool(Parameters("@criSortBySpecialist").Value)
        Dim bPageBreak As Boolean = CBool(Parameters("_PageBreakByGroup").Value)
        ' Specialist grouping controls appear only when the report is sorted by specialist.
        Me.GroupNameHeader.Visible = bSort
        lblSpecialist.Visible = bSort
        txtSpecialist.Visible = bSort

        If bPageBreak = True Then
            ' The page break follows each specialist group when sorted that way, otherwise each
            ' child's footer.
            If bSort Then
                Me.GroupNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
            Else
                Me.ChildIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
            End If
        End If
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        If (highlight And txtRedFlagEntries.Value = "Yes") Then
            txtStatusStartDate.BackColor = Color.Yellow
            txtStatusStopDate.BackColor = Color.Yellow
            txtChildStatus.BackColor = Color.Yellow
            txtStatusMemo.BackColor = Color.Yellow
            txtRedFlagEntries.BackColor = Color.Yellow
        Else
            txtStatusStartDate.BackColor = Color.White
            txtStatusStopDate.BackColor = Color.White
            txtChildStatus.BackColor = Color.White
            txtStatusMemo.BackColor = Color.White
            txtRedFlagEntries.BackColor = Color.White
        End If
    End Sub

End Class
