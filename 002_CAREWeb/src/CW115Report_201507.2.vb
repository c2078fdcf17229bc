' Builds a monthly form report whose values come from report parameters rather than from a data
' source. DataInitialize registers unbound fields, and FetchData copies or derives each field's
' value from the report's Parameters collection. The same layout serves two variants: the
' @criTwoParent flag switches the form abbreviation and subtitle. The reporting month and year
' come from the @criStart date. The _InitialRevised code sets one of two Boolean fields.
Imports GrapeCity.ActiveReports

Partial Public Class CW115Report_201507
    Inherits GrapeCity.ActiveReports.SectionReport

	''' <summary>
	''' Report controls are held as WithEvents fields so that event handlers can be attached to
	''' them. Label624 is declared as a TextBox even though its name says label.
	''' </summary>
	Private WithEvents Text793 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label794 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text795 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label796 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text797 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label798 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text799 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label800 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text801 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label802 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text803 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label804 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text805 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label806 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text807 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label808 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text809 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label810 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text812 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label813 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text814 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label815 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text816 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label817 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text818 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label819 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text820 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label821 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Text822 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label823 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line824 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line825 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label826 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label827 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label828 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label829 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label830 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label831 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label832 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label833 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label834 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label835 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label836 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label837 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label838 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label839 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label840 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label841 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label842 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label843 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label844 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label845 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txtReportFamilies As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label622 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label623 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label624 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    ''' <summary>
    ''' Registers every unbound field name before any data is fetched, so that FetchData can assign
    ''' the fields by name. A field that is not added here cannot be read or written through
    ''' Me.Fields later.
    ''' </summary>
    Private Sub CW115Report_201507_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The contact and completion values are passed through unchanged from parameters whose
        ' names start with an underscore.
        Me.Fields.Add("CountyName")
        Me.Fields.Add("ContactPerson")
        Me.Fields.Add("Title")
        Me.Fields.Add("PhoneNumber")
        Me.Fields.Add("Extension")
        Me.Fields.Add("EMail")
        Me.Fields.Add("FaxNumber")
        Me.Fields.Add("DateCompleted")

        ' These fields are computed in FetchData rather than copied. They hold the form title,
        ' subtitle, footer text, period and the initial or revised marks.
        Me.Fields.Add("ReportTitleAbbreviation")
        Me.Fields.Add("ReportSubtitle")
        Me.Fields.Add("ReportFooterDescription")
        Me.Fields.Add("ReportMonth")
        Me.Fields.Add("ReportYear")
        Me.Fields.Add("Initial")
        Me.Fields.Add("Revised")
    End Sub

    ''' <summary>
    ''' Fills every registered field from the current parameter values each time the report asks for
    ''' a row.
    ''' </summary>
    Private Sub CW115Report_201507_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' Each assignment copies the parameter's Value object as is, with no conversion or check
        ' for empty values.
        Me.Fields("CountyName").Value = Me.Parameters("_CountyName").Value
        Me.Fields("ContactPerson").Value = Me.Parameters("_ContactPerson").Value
        Me.Fields("Title").Value = Me.Parameters("_Title").Value
        Me.Fields("PhoneNumber").Value = Me.Parameters("_PhoneNumber").Value
        Me.Fields("Extension").Value = Me.Parameters("_Extension").Value
        Me.Fields("EMail").Value = Me.Parameters("_EMail").Value
        Me.Fields("FaxNumber").Value = Me.Parameters("_FaxNumber").Value
        Me.Fields("DateCompleted").Value = Me.Parameters("_DateCompleted").Value

        ' When @criTwoParent is False the result is "CW 115" with "CalWORKs Families"; when it is
        ' True the result is "CW 115A" with "Two-Parent Families". If the parameter value is
        ' Nothing, CType converts it to False, so the CW 115 variant is chosen.
        Me.Fields("ReportTitleAbbreviation").Value = IIf(Not CType(Me.Parameters("@criTwoParent").Value, Boolean), "CW 115", "CW 115A")
        Me.Fields("ReportSubtitle").Value = IIf(Not CType(Me.Parameters("@criTwoParent").Value, Boolean), "CalWORKs Families", "Two-Parent Families")
        ' This line reads the abbreviation assigned two lines above, so it must stay after that
        ' assignment. For example, a False flag produces "CW 115 (7/15)".
        Me.Fields("ReportFooterDescription").Value = Me.Fields("ReportTitleAbbreviation").Value & " (7/15)"
        ' For a @criStart of 2015-07-01, ReportMonth becomes "7", with no leading zero, and
        ' ReportYear becomes "2015". If @criStart is Nothing, Convert.ToDateTime returns
        ' DateTime.MinValue, which yields month "1" and year "1".
        Me.Fields("ReportMonth").Value = DatePart(DateInterval.Month, Convert.ToDateTime(Me.Parameters("@criStart").Value)).ToString
        Me.Fields("ReportYear").Value = DatePart(DateInterval.Year, Convert.ToDateTime(Me.Parameters("@criStart").Value)).ToString

        ' The code must convert to a value from 0 to 255, or Convert.ToByte throws. Only 1 and 2
        ' are handled. Any other value leaves Initial and Revised unassigned for this fetch.
        Select Case Convert.ToByte(Me.Parameters("_InitialRevised").Value)
            ' A code of 1 marks the report as initial and not revised.
            Case 1
                Me.Fields("Initial").Value = True
                Me.Fields("Revised").Value = False
            ' A code of 2 marks the report as revised and not initial. The two flags are always
            ' set as opposites.
            Case 2
                Me.Fields("Initial").Value = False
                Me.Fields("Revised").Value = True
        End Select

    End Sub

End Class
