' Builds a section report grouped by classroom, with a detail row that holds child text boxes,
' Monday to Friday text boxes and total text boxes. DataInitialize must first register the
' CalendarWeek field. For each record, FetchData then turns the WeekStart and WeekStop fields into
' a readable week-range string in CalendarWeek, and loads a logo from an Image byte field when one
' is present. Before each detail row prints, Detail_BeforePrint gives all of the row's text boxes
' one shared height.
Imports System.IO
Imports GrapeCity.ActiveReports

Partial Public Class MealCountReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls are declared WithEvents so the report can handle their events, and of these
    ''' private controls only LogoImage is changed in code, by FetchData.
    ''' </summary>
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line62 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ClassroomIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassroomIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Box56 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' These public text boxes make up the detail row, and Detail_BeforePrint reads and resets the
    ''' height of each one, so a cell added to the row must go into both its loop array and its list
    ''' of assignments to stay aligned.
    ''' </summary>
    Public WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtChildStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtMon_B As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtTot_B As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtMon_L As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtMon_S As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtTues_B As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtTues_L As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtTues_S As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtWed_B As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtWed_L As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtWed_S As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtThurs_B As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtThurs_L As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtThurs_S As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtFri_B As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtFri_L As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtFri_S As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtTot_L As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtTot_S As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' DataInitialize runs before records are fetched, and FetchData writes CalendarWeek on every
    ''' record, so the unbound field has to be added here first.
    ''' </summary>
    Private Sub MealCountReport_DataInitialize( sender As Object,  e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("CalendarWeek")

    End Sub

    ''' <summary>
    ''' Runs once per fetched record, so the week label and the logo are worked out again for every
    ''' record rather than once per report.
    ''' </summary>
    Private Sub MealCountReport_FetchData( sender As Object,  eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Both WeekStart and WeekStop must hold dates on every record, because a DBNull value
        ' cannot be converted to Date.
        Dim weekStart As Date = Fields("WeekStart").Value
        Dim weekStop As Date = Fields("WeekStop").Value
        ' The text is the month name, a space, the unpadded day, a comma and the year, with no
        ' space after the comma; a week from day 7 to day 11 of one month gives "<month> 7,<year>
        ' - <month> 11,<year>", with month names taken from the current culture.
        Dim strStart As String = MonthName(DatePart(DateInterval.Month, weekStart)) + " " + DatePart(DateInterval.Day, weekStart).ToString() + "," + DatePart(DateInterval.Year, weekStart).ToString()
        Dim strStop As String = MonthName(DatePart(DateInterval.Month, weekStop)) + " " + DatePart(DateInterval.Day, weekStop).ToString() + "," + DatePart(DateInterval.Year, weekStop).ToString()

        Fields("CalendarWeek").Value = strStart + " - " + strStop

        ' When there is no Image field, the picture is left untouched; a DBNull value clears it so
        ' a record without a logo shows none.
        If Not Fields("Image") Is Nothing Then
            If Not Fields("Image").Value Is DBNull.Value Then
                Dim imageByte() As Byte = Fields("Image").Value
                ' Arrays of zero or one byte are skipped, which leaves whatever picture was
                ' already set.
                If imageByte.Length > 1 Then
                    Dim imageStream As MemoryStream = New MemoryStream(imageByte)
                    Dim newImage As Drawing.Image = Drawing.Image.FromStream(imageStream)
                    LogoImage.Image = newImage
                End If
            Else
                LogoImage.Image = Nothing
            End If
        End If

    End Sub

    ''' <summary>
    ''' Gives every cell in the detail row the height of the tallest cell so the row's cells line up.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint
        ' Shorter cells are grown to the height of the tallest cell in the row.
        Dim dHeight As Single = txtChildStatus.Height
        ' txtChildStatus is not in the array because dHeight already starts at its height; with
        ' cell heights of 0.2 and 0.35, every cell ends at 0.35.
        For Each cell As SectionReportModel.TextBox In New SectionReportModel.TextBox() {txtChildName, txtChildID, txtMon_B, txtMon_L, txtMon_S, txtTues_B, txtTues_L, txtTues_S, txtWed_B, txtWed_L, txtWed_S, txtThurs_B, txtThurs_L, txtThurs_S, txtFri_B, txtFri_L, txtFri_S, txtTot_B, txtTot_L, txtTot_S}
            dHeight = Math.Max(dHeight, cell.Height)
        Next
        ' Each cell is set to the maximum, so no cell ends shorter than the tallest one, and the
        ' status cell is set along with the rest.
        txtChildName.Height = dHeight
        txtChildID.Height = dHeight
        txtChildStatus.Height = dHeight
        txtMon_B.Height = dHeight
        txtMon_L.Height = dHeight
        txtMon_S.Height = dHeight
        txtTues_B.Height = dHeight
        txtTues_L.Height = dHeight
        txtTues_S.Height = dHeight
        txtWed_B.Height = dHeight
        txtWed_L.Height = dHeight
        txtWed_S.Height = dHeight
        txtThurs_B.Height = dHeight
        txtThurs_L.Height = dHeight
        txtThurs_S.Height = dHeight
        txtFri_B.Height = dHeight
        txtFri_L.Height = dHeight
        txtFri_S.Height = dHeight
        txtTot_B.Height = dHeight
        txtTot_L.Height = dHeight
        txtTot_S.Height = dHeight
    End Sub

End Class
