' Lays out a section report of provider and child rows, adding computed name fields per record and
' hiding provider columns on a detail row whose rate ID matches the value saved from the row
' before.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class HourlyFTRateReport
    ''' <summary>
    ''' ThreadStatic gives each thread its own copy, and the initializer runs only on the first
    ''' thread, so DataInitialize resets it for each run.
    ''' </summary>
    <System.ThreadStatic()> Public Shared tempRMRID As String = ""

    Private Sub HourlyFTRateReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        tempRMRID = ""
        ' These unbound fields are added here so FetchData can assign them for every record.
        Fields.Add("ChildName")
        Fields.Add("FamilyName")
    End Sub

    Private Sub HourlyFTRateReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Fields("ProviderName").Value = Utilities.Proper(Fields().Item("ProviderName").Value)
        Fields("ChildName").Value = Utilities.Proper(Utilities.FixName(Fields().Item("ChildFirstName").Value, Fields().Item("ChildLastName").Value, 0))
        Fields("FamilyName").Value = Utilities.FixName(Fields().Item("PrimaryFirstName").Value, Fields().Item("PrimaryLastName").Value, 0)
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' Compares the value saved from the previous detail row with this row's
        ' RegionalMarketRateID text, hiding both provider columns on a match.
        If tempRMRID = RegionalMarketRateID.Value.ToString() Then
            Me.txtProviderName.Visible = False
            Me.RegionalMarketRateID.Visible = False
        Else
            Me.txtProviderName.Visible = True
            Me.RegionalMarketRateID.Visible = True
        End If
        ' Saved after the visibility check, so the next row compares against this one.
        tempRMRID = Utilities.DefaultIfEmpty(Me.Fields("ProviderID").Value, "").ToString
    End Sub

End Class
