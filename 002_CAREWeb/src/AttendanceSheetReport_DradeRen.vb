' Builds an attendance sheet section report whose computed text fields are registered when data
' initializes and then recomputed for every record fetched. The FetchData handler derives display
' values from raw fields through Utilities helpers: a formatted phone number, combined names, a
' city-state-zip line, a joined provider address and a due-date sentence. ReportStart shows the
' provider ID header only when the _PrintSlipSheet parameter is set. Each detail row is shaded
' gray for days without service or holidays.
#Region "Namespaces"
Imports CAREWeb.Utilities
#End Region

Public Class AttendanceSheetReport_DradeRen
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Registers only the fields that FetchData writes computed values into; the raw fields it
    ''' reads are not added here.
    ''' </summary>
    Private Sub AttendanceSheetReport_DradeRen_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("AgencyCityStateZip")
        Me.Fields.Add("ReceivedBy")
        Me.Fields.Add("ProviderAddress")
    End Sub
#Region "Fetch data"
    Private Sub AttendanceSheetReport_DradeRen_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' Format phone number
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")

        ' Form name fields
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)

        ' Form City, ST Zip
        Me.Fields("AgencyCityStateZip").Value =
            Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)

        Me.Fields("ProviderAddress").Value = Utilities.DefaultIfEmpty(Me.Fields("ProviderAddress1").Value, "") _
         + " " + Utilities.DefaultIfEmpty(Me.Fields("ProviderAddress2").Value, "") + " " _
         + Utilities.DefaultIfEmpty(Me.Fields("ProviderCity").Value, "") + " " _
         + Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")

        ' If the _DueDate parameter is Nothing, DueDate stays empty and the ReceivedBy text ends
        ' right after "on ".
        Dim DueDate As String = ""
        If (Me.Parameters("_DueDate").Value Is Nothing) = False Then
            DueDate = Me.Parameters("_DueDate").Value.ToString()
        End If
        Me.Fields("ReceivedBy").Value = "Due by 10:00 am on " + DueDate
    End Sub
#End Region

#Region "Report start"
    Private Sub AttendanceSheetReport_DradeRen_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ProviderIDHeader.Visible = Parameters("_PrintSlipSheet").Value
    End Sub
#End Region
#Region "Detail_Format"
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Or does not short-circuit, so IsHoliday is called even when txtHasService is 0.
        If txtHasService.Value = 0 Or IsHoliday(txtCalendardate.Value) = True Then
            Me.Detail.BackColor = System.Drawing.Color.LightGray
        Else
            ' The Detail section is formatted again for each record, so the color must be reset
            ' here or gray would carry over to later rows.
            Me.Detail.BackColor = System.Drawing.Color.White
        End If

    End Sub
#End Region

    Private Sub FamilyFeeFooter_Format(sender As Object, e As EventArgs) Handles FamilyFeeFooter.Format

    End Sub
End Class
