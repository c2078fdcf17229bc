' Builds an attendance sheet report that shows one agency logo per data row. ReportStart runs once
' and loads every agency's logo bytes into AllAgencyLogo, keyed by agency ID. For each row,
' FetchData then fills the display fields registered in DataInitialize. It also picks that row's
' logo from the map. FetchData depends on ReportStart having filled the map first.
Imports System.Drawing
Imports CAREData

Partial Public Class AttendanceSheetReport_PELRELIA
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Text1725 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1726 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1727 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1728 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1729 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1730 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1731 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1732 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1733 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1734 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1735 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1736 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1737 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1738 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1739 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1740 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1741 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1742 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1743 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1744 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text1745 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1747 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1748 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box1749 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line1753 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label672 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text1751 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture

#Region "Private Vars"

#End Region

#Region "Events"

    ''' <summary>
    ''' These four names are the fields FetchData writes on each row. The other fields it reads,
    ''' such as FamilyFirstName, ProviderCity and AgencyID, must come from the data source.
    ''' </summary>
    Private Sub AttendanceSheetReport_PELRELIA_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("ChildName")
        Fields.Add("ProviderPhone")
        Fields.Add("ProviderAddress")
    End Sub

    Private Sub AttendanceSheetReport_PELRELIA_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData


        ' The phone field is replaced by its formatted value. Anything later in the row that reads
        ' ProviderPhone sees the formatted text, not the raw value.
        Fields("ProviderPhone").Value = Utilities.FormatField(Fields("ProviderPhone").Value, "PhoneNumber")
        ' Family and child names are both built the same way, from first and last name with the
        ' argument 2.
        Fields("FamilyName").Value = Utilities.FixName(Fields("FamilyFirstName").Value, Fields("FamilyLastName").Value, 2)
        Fields("ChildName").Value = Utilities.FixName(Fields("ChildFirstName").Value, Fields("ChildLastName").Value, 2)
        Fields("ProviderAddress").Value = Fields("ProviderAddress1").Value & " " & Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, False)


        ' An empty AgencyID falls back to 0, so such rows look up key 0 in the logo map.
        Dim AgencyID = CType(Utilities.DefaultIfEmpty(Fields("AgencyID").Value, 0), Integer)
        ' Clearing the picture first keeps the previous row's logo from showing on a row whose
        ' agency has no logo.
        LogoImage.Image = Nothing
        If AllAgencyLogo.ContainsKey(AgencyID) Then
            Dim bytLogo() As Byte = AllAgencyLogo(AgencyID)
            Dim image As Image
            ' A logo of zero or one byte is treated as no logo. When nothing matches, the picture
            ' stays cleared for this row.
            If bytLogo.Length > 1 Then
                ' GDI+ needs the source stream to stay open while the image is in use. The
                ' MemoryStream is therefore left undisposed here.
                image = Image.FromStream(New IO.MemoryStream(bytLogo))
                LogoImage.Image = image
            End If
        End If
    End Sub

    Private Sub AttendanceSheetReport_PELRELIA_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim databaseUtilities As DatabaseUtilities = New DatabaseUtilities()
        ' The procedure runs once per report run. Only its first result table is read.
        Dim dsAllAgencyLogo As DataSet = databaseUtilities.ExecuteProcedureReturnDataSet("srptTimeSheet_AllAgencyLogo")
        For Each row As DataRow In dsAllAgencyLogo.Tables(0).Rows
            Dim AgencyID As Integer
            Dim LogoImage() As Byte
            ' Each column is checked by exact name. Only the AgencyID and Image columns are used;
            ' any others are ignored.
            For Each column As DataColumn In dsAllAgencyLogo.Tables(0).Columns
                If column.ColumnName = "AgencyID" Then
                    ' The cell value is converted implicitly to Integer. A DBNull in this column
                    ' would fail the conversion and stop the report start.
                    AgencyID = row.Item(column.ColumnName)
                End If
                If column.ColumnName = "Image" Then
                    LogoImage = row.Item(column.ColumnName)
                End If
            Next
            ' The keys are the integer agency IDs that FetchData later passes to ContainsKey.
            AllAgencyLogo.Add(AgencyID, LogoImage)
        Next
    End Sub

#End Region

End Class
