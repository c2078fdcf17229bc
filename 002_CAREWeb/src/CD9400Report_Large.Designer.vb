Partial Class CD9400Report_Large
    Inherits GrapeCity.ActiveReports.SectionReport

    Private tSunday1 As Object = 0
    Private tMonday1 As Object = 0
    Private tTuesday1 As Object = 0
    Private tWednesday1 As Object = 0
    Private tThursday1 As Object = 0
    Private tFriday1 As Object = 0
    Private tSaturday1 As Object = 0
    Private tSunday2 As Object = 0
    Private tMonday2 As Object = 0
    Private tTuesday2 As Object = 0
    Private tWednesday2 As Object = 0
    Private tThursday2 As Object = 0
    Private tFriday2 As Object = 0
    Private tSaturday2 As Object = 0
    Private tSunday3 As Object = 0
    Private tMonday3 As Object = 0
    Private tTuesday3 As Object = 0
    Private tWednesday3 As Object = 0
    Private tThursday3 As Object = 0
    Private tFriday3 As Object = 0
    Private tSaturday3 As Object = 0
    Private tSunday4 As Object = 0
    Private tMonday4 As Object = 0
    Private tTuesday4 As Object = 0
    Private tWednesday4 As Object = 0
    Private tThursday4 As Object = 0
    Private tFriday4 As Object = 0
    Private tSaturday4 As Object = 0
    Private tSunday5 As Object = 0
    Private tMonday5 As Object = 0
    Private tTuesday5 As Object = 0
    Private tWednesday5 As Object = 0
    Private tThursday5 As Object = 0
    Private tFriday5 As Object = 0
    Private tSaturday5 As Object = 0
    Private tSunday6 As Object = 0
    Private tMonday6 As Object = 0
    Private tTuesday6 As Object = 0
    Private tWednesday6 As Object = 0
    Private tThursday6 As Object = 0
    Private tFriday6 As Object = 0
    Private tSaturday6 As Object = 0
    Private gtSunday1 As Object = 0
    Private gtMonday1 As Object = 0
    Private gtTuesday1 As Object = 0
    Private gtWednesday1 As Object = 0
    Private gtThursday1 As Object = 0
    Private gtFriday1 As Object = 0
    Private gtSaturday1 As Object = 0
    Private gtSunday2 As Object = 0
    Private gtMonday2 As Object = 0
    Private gtTuesday2 As Object = 0
    Private gtWednesday2 As Object = 0
    Private gtThursday2 As Object = 0
    Private gtFriday2 As Object = 0
    Private gtSaturday2 As Object = 0
    Private gtSunday3 As Object = 0
    Private gtMonday3 As Object = 0
    Private gtTuesday3 As Object = 0
    Private gtWednesday3 As Object = 0
    Private gtThursday3 As Object = 0
    Private gtFriday3 As Object = 0
    Private gtSaturday3 As Object = 0
    Private gtSunday4 As Object = 0
    Private gtMonday4 As Object = 0
    Private gtTuesday4 As Object = 0
    Private gtWednesday4 As Object = 0
    Private gtThursday4 As Object = 0
    Private gtFriday4 As Object = 0
    Private gtSaturday4 As Object = 0
    Private gtSunday5 As Object = 0
    Private gtMonday5 As Object = 0
    Private gtTuesday5 As Object = 0
    Private gtWednesday5 As Object = 0
    Private gtThursday5 As Object = 0
    Private gtFriday5 As Object = 0
    Private gtSaturday5 As Object = 0
    Private gtSunday6 As Object = 0
    Private gtMonday6 As Object = 0
    Private gtTuesday6 As Object = 0
    Private gtWednesday6 As Object = 0
    Private gtThursday6 As Object = 0
    Private gtFriday6 As Object = 0
    Private gtSaturday6 As Object = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class
