' Lays out an attendance sheet report on the ActiveReports section engine and fills in its
' computed fields. At report start, the logo of every agency is read once from a stored procedure
' into AllAgencyLogo, keyed by agency ID, and the slip-sheet header is shown or hidden from a
' parameter. DataInitialize registers the calculated fields. FetchData then fills them for each
' record from the raw name, date and address columns. PageStart uses the current record's AgencyID
' to pick that agency's cached logo for the page.
Imports System.Drawing
Imports System.IO

Partial Public Class AttendanceSheetReport_NORRARA
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label586 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label670 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text671 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label602 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label613 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label611 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label607 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label608 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line606 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line622 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line623 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line624 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line625 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line626 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Box593 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Calculated fields must be registered before records are fetched, because FetchData writes to
    ''' these five names. The other field names it reads are expected to come straight from the data
    ''' source columns.
    ''' </summary>
    Private Sub AttendanceSheetReport_NORRARA_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("FamilyName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("DayOfMonth")
        Me.Fields.Add("AgencyCityStateZip")

    End Sub
    ''' <summary>
    ''' Runs once per record, so in-place rewrites such as the phone and zip formatting act on that
    ''' record's freshly fetched value rather than on an already formatted one.
    ''' </summary>
    Private Sub AttendanceSheetReport_NORRARA_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")
        ' Family and child names are built with mode 2 and the specialist name with mode 0.
        ' Changing the third argument changes how each of these names prints.
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("FamilyFirstName").Value, Me.Fields("FamilyLastName").Value, 2)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 2)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)
        ' Only the day number is kept, so a calendar date on the 15th of any month yields 15.
        Me.Fields("DayOfMonth").Value = DatePart(DateInterval.Day, Me.Fields("CalendarDate").Value)
        ' The agency's city, state and zip are combined into one field, with False passed through
        ' to FixCityStateZip. For the provider address, only the zip code is formatted here.
        Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)
        Me.Fields("ProviderZipCode").Value = Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")

    End Sub
    Private Sub AttendanceSheetReport_NORRARA_PageStart(sender As Object, e As EventArgs) Handles Me.PageStart
        Dim LogoAgencyID As Integer

        ' Reads the record that is current when the page starts. An empty AgencyID falls back to
        ' 0, and that value is then used as the lookup key into the cached logos.
        LogoAgencyID = Utilities.DefaultIfEmpty(Me.Fields("AgencyID").Value, 0)
        Dim LogoImageBytes = AllAgencyLogo(LogoAgencyID)

        ' Arrays of zero or one byte are treated as having no logo. When skipped, the picture
        ' is cleared.
        If LogoImageBytes.Length > 1 Then
            ' convert byte array to the image
            Dim ImageFromByteArray = Image.FromStream(New MemoryStream(LogoImageBytes))
            ' The MemoryStream is handed to Image.FromStream, which can need the stream for the
            ' image's lifetime, so it is left open here.
            LogoImage.Image = ImageFromByteArray
        Else
            ' Clearing the picture keeps a logo shown on a previous page from carrying over to a
            ' page whose agency has no logo.
            LogoImage.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Runs before any record or page is processed, so the logo cache is filled before the first
    ''' PageStart looks it up.
    ''' </summary>
    Private Sub AttendanceSheetReport_NORRARA_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The slip-sheet parameter switches the provider ID header on or off for the whole run.
        Me.ProviderIDHeader.Visible = Me.Parameters("_PrintSlipSheet").Value

        ' One call loads the logos of all agencies up front instead of querying on each page. Only
        ' the first table of the result is read.
        Dim sqlResults = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptTimeSheet_AllAgencyLogo")

        For Each row As DataRow In sqlResults.Tables(0).Rows
            Dim AgencyID As Integer
            Dim ImageBytes As [Byte]()

            ' Columns are matched by name, so the order in which the procedure returns them does
            ' not matter, and any other columns are ignored.
            For Each col As DataColumn In sqlResults.Tables(0).Columns
                If col.ColumnName = "AgencyID" Then
                    AgencyID = row.Item(col.ColumnName)
                End If

                If col.ColumnName = "Image" Then
                    ImageBytes = row.Item(col.ColumnName)
                End If
            Next

            ' Each row adds one entry keyed by its AgencyID, with its Image bytes as the value
            ' that PageStart later retrieves.
            AllAgencyLogo.Add(AgencyID, ImageBytes)
        Next
    End Sub
End Class
