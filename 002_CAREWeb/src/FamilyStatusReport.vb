' Builds a family status section report. ReportStart reads the highlight, sort and page-break
' parameters once. DataInitialize adds two calculated name fields, which FetchData fills for each
' record from first and last name fields. Detail.Format then colours each detail row using the
' highlight flag, the only state kept between events.
Imports GrapeCity.ActiveReports

Public Class FamilyStatusReport
    Dim highlight As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The calculated fields must exist before FetchData assigns to them.
    ''' </summary>
    Private Sub FamilyStatusReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("FamilyName")
    End Sub

    ''' <summary>
    ''' Each combined name comes from its first and last name fields via Utilities.FixName, passing
    ''' 0 as the third argument.
    ''' </summary>
    Private Sub FamilyStatusReport_FetchData(ByVal sender As System.Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, 0)

    End Sub

    Private Sub FamilyStatusReport_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        highlight = Me.Parameters("_HighlightRedFlag").Value
        Dim listspecialist As Boolean = Me.Parameters("@criSortBySpecialist").Value
        Dim pagebreak As Boolean = Me.Parameters("_PageBreakByGroup").Value

        ' The group header shows only when sorting by specialist; otherwise the per-row specialist
        ' label and text show instead.
        Me.GroupNameHeader.Visible = listspecialist
        Me.lblSpecialist.Visible = Not listspecialist
        Me.txtSpecialist.Visible = Not listspecialist

        ' The page break goes after the footer of whichever grouping is active.
        If pagebreak Then
            If listspecialist Then
                Me.GroupNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
            Else
                Me.FamilyIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
            End If

        End If

    End Sub

    ''' <summary>
    ''' Both branches set every colour, because detail controls are reused for each row and a yellow
    ''' row would otherwise leave its colour on later rows.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        If highlight And txtRedFlagEntries.Value = "Yes" Then
            txtStatusStartDate.BackColor = System.Drawing.Color.Yellow
            txtStatusStopDate.BackColor = System.Drawing.Color.Yellow
            txtStatus.BackColor = System.Drawing.Color.Yellow
            txtStatusMemo.BackColor = System.Drawing.Color.Yellow
            txtRedFlagEntries.BackColor = System.Drawing.Color.Yellow
        Else
            txtStatusStartDate.BackColor = System.Drawing.Color.White
            txtStatusStopDate.BackColor = System.Drawing.Color.White
            txtStatus.BackColor = System.Drawing.Color.White
            txtStatusMemo.BackColor = System.Drawing.Color.White
            txtRedFlagEntries.BackColor = System.Drawing.Color.White
        End If
    End Sub

End Class
