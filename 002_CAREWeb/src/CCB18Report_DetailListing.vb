''' <summary>
''' Defines a section report whose computed fields must be registered in DataInitialize before
''' FetchData assigns them for each record. FetchData sets a fixed title and joins each record's
''' FirstName and LastName into Name. ReportStart uses a report parameter to show or hide the
''' criteria header.
''' </summary>
Public Class CCB18Report_DetailListing

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub CCB18Report_DetailListing_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' You can register the fields you added as below
        Me.Fields.Add("ReportTitleAbbreviation")
        Me.Fields.Add("ReportTitle")
        Me.Fields.Add("Name")
    End Sub

    Private Sub CCB18Report_DetailListing_Detail_FetchData(ByVal sender As System.Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("ReportTitleAbbreviation").Value = "CCB 18"
        ' Reads the abbreviation just set on the line above, so the title is always "CCB 18 Detail
        ' Listing".
        Me.Fields("ReportTitle").Value = Me.Fields("ReportTitleAbbreviation").Value & " Detail Listing"

        'pull name fields together
        Me.Fields("Name").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 2)
    End Sub

    Private Sub CCB18Report_DetailListing_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The "_ShowCriteria" parameter must be supplied before the report runs.
        CriteriaHeader.Visible = Me.Parameters("_ShowCriteria").Value
    End Sub

    Private Sub Item_SubCategoryHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item_SubCategoryHeader.Format
    End Sub

    Private Sub Item_SubSubCategoryHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item_SubSubCategoryHeader.Format
    End Sub
End Class
