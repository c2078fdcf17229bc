' Lays out and fills a monthly attendance sheet as an ActiveReports section report, driven by its
' events. ReportStart runs first: it shows or hides the provider ID header from a parameter and
' loads an agency logo from the database into an image. DataInitialize registers calculated
' fields, and FetchData then fills them for each record while reformatting phone fields in place.
' Detail and header Format handlers run as sections render: they shade days without service and
' place the logo that ReportStart loaded.
Imports GrapeCity.ActiveReports

Partial Public Class AttendanceSheetReport_ZenvoTra
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls of the report, declared WithEvents so Handles clauses can bind to their
    ''' events.
    ''' </summary>
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents txtCityZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label183 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label184 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label185 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBirthDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label187 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line218 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents attendanceSheetTextSubreport As GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Registers the six calculated fields that FetchData assigns, so they exist before the first
    ''' record is fetched and can be bound to controls like source fields.
    ''' </summary>
    Private Sub AttendanceSheetReport_ZenvoTra_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("AgencyCityStateZip")
        Fields.Add("ProviderCityStateZip")
        Fields.Add("ProviderAddress")
        Fields.Add("MonthYear")
    End Sub

    ''' <summary>
    ''' Runs once per record; the phone fields are overwritten in place, so controls bound to them
    ''' show the formatted text rather than the raw value.
    ''' </summary>
    Private Sub AttendanceSheetReport_ZenvoTra_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Format Agency Phone Numbers.
        Me.Fields("AgencyPhone").Value = Utilities.FormatField(Me.Fields("AgencyPhone").Value, "PhoneNumber")
        ' Fax number goes through the same phone formatting as the agency phone above.
        Me.Fields("AgencyFaxNumber").Value = Utilities.FormatField(Me.Fields("AgencyFaxNumber").Value, "PhoneNumber")

        'Format Provider Phone Number
        Me.Fields("ProviderPhone").Value = Utilities.FormatField(Me.Fields("ProviderPhone").Value, "PhoneNumber")

        'Format Names
        Me.Fields("FamilyName").Value = Me.Fields("FamilyFirstName").Value + " " + Me.Fields("FamilyLastName").Value

        ' Child and family names are built the same way, first name then last name with one space
        ' between.
        Me.Fields("ChildName").Value = Me.Fields("ChildFirstName").Value + " " + Me.Fields("ChildLastName").Value

        'Format Agency City Line
        Me.Fields("AgencyCityStateZip").Value = Me.Fields("AgencyAddress").Value & " " & Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, False)

        'Format Provider City/State/Zip
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        ' Unlike the agency line, which goes through FixCityStateZip, the provider line joins city
        ' and state as they are and only formats the zip code. The provider address line above
        ' joins both address parts with a space whether or not the second part is empty.
        Me.Fields("ProviderCityStateZip").Value = Me.Fields("ProviderCity").Value & " " & Me.Fields("ProviderState").Value & " " & Utilities.FormatField(Me.Fields("ProviderZipCode").Value, "ZipCode")

        ' Year is converted with ToString before joining, so MonthYear becomes the full month
        ' name, a space, then the year.
        Me.Fields("MonthYear").Value = Me.Fields("FullMonthName").Value + " " + Me.Fields("ScheduleYear").Value.ToString
        ' Reads MonthYear back right after it is set, so these two lines must stay in this order.
        ' The header is that text in upper case followed by " ATTENDANCE SHEET".
        Me.txtHeader.Value = Me.Fields("MonthYear").Value.ToString.ToUpper + " ATTENDANCE SHEET"

    End Sub

    ''' <summary>
    ''' Runs once before any data is fetched; the _PrintSlipSheet parameter is converted with CBool
    ''' to decide whether ProviderIDHeader prints.
    ''' </summary>
    Private Sub AttendanceSheetReport_ZenvoTra_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        Me.ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)

        ' srptAgencyLogo is called with no parameters; only the first column of its first row is
        ' read, cast to a byte array, and an empty result leaves imageByte as it was.
        Dim db As New CAREData.DatabaseUtilities
        Dim ds As DataSet
        ds = db.ExecuteProcedureReturnDataSet("srptAgencyLogo", New System.Data.SqlClient.SqlParameter() {})
        If ds.Tables(0).Rows.Count > 0 Then
            imageByte = CType(ds.Tables(0).Rows(0).Item(0), Byte())
        End If

        ' An image is built only from a non-empty array of more than one byte; otherwise myimage
        ' is left unchanged and the header keeps its existing logo. The stream is not closed here,
        ' which fits Image.FromStream needing its stream to stay open while the image is used.
        If Not imageByte Is Nothing AndAlso imageByte.Length > 1 Then
            Dim ms As New IO.MemoryStream(imageByte)
            myimage = System.Drawing.Image.FromStream(ms)
        End If
    End Sub

    ''' <summary>
    ''' Runs for each detail row. Because the same Detail section is formatted again for every row,
    ''' the white branch is needed to reset the color; without it one gray day would leave every
    ''' later row gray.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' The purpose of this sub is to set the section background to gray for days without service.
        If Me.txtHasService.Value = 0 Then
            Me.Detail.BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Detail.BackColor = System.Drawing.Color.White
        End If

    End Sub

    ''' <summary>
    ''' Depends on ReportStart having run earlier; when no logo was loaded, the LogoImage control
    ''' keeps whatever image it already had.
    ''' </summary>
    Private Sub AttendanceSheetIDHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles AttendanceSheetIDHeader.Format
        If IsNothing(Me.myimage) = False Then
            Me.LogoImage.Image = myimage
        End If
    End Sub

End Class
