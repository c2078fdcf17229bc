' Builds printable rows for an ActiveReports section report by adding calculated fields and
' filling them from the bound record data. Setup happens once in DataInitialize, where four extra
' fields are registered in the report's Fields collection. FetchData then runs for each record,
' reading raw columns such as FirstName, LastName, PrimaryHomePhone and ZipCode and writing
' combined or formatted text into the registered fields. Registration has to come before
' FetchData, because FetchData assigns to those field names and they must already be in the
' collection.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class ImmunizationRecordReport_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Labels, lines, group sections and check boxes are declared WithEvents so that event handlers
    ''' can be attached to them with Handles clauses; none of the handlers in this class reads or
    ''' changes them.
    ''' </summary>
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' These three header and footer pairs are report sections rather than data fields, and nothing
    ''' in FetchData touches them.
    ''' </summary>
    Private WithEvents LastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents LastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Check box controls that the data-handling code in this class never sets.
    ''' </summary>
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox24 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox23 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox21 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox22 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox27 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox28 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox25 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox26 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox18 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox19 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox20 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox29 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox30 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox31 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox32 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox33 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox34 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox35 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox36 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' Runs before any record is fetched, which is why the calculated fields can be added here and
    ''' then assigned later.
    ''' </summary>
    Private Sub ImmunizationRecordReport_Copy_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Every field name added here must exactly match the name that FetchData assigns, or that
        ' assignment will refer to a field that was never registered.
        Fields.Add("StudentName")
        Fields.Add("ParentName")
        Fields.Add("PrimaryHomePhone_formatted")
        Fields.Add("ZipCode_formatted")

    End Sub

    ''' <summary>
    ''' Called once per record, so each row's calculated values are rebuilt from that record's own
    ''' raw columns, and nothing is carried over from the previous row. The FetchEventArgs parameter
    ''' is not used.
    ''' </summary>
    Private Sub ImmunizationRecordReport_Copy_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' The StudentName field will appear on the Section Report
        Me.Fields("StudentName").Value = Utilities.FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 1)

        ' The ParentName field will appear on the Section Report
        Me.Fields("ParentName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, 1)

        ' The raw home phone value goes to Utilities.FormatField with the format key
        ' "PhoneNumber", and the result is stored in the separate _formatted field, so the raw
        ' PrimaryHomePhone value stays unchanged.
        Me.Fields("PrimaryHomePhone_formatted").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")
        ' The same pattern is used for the zip code: the raw ZipCode value is formatted under the
        ' "ZipCode" key and written to ZipCode_formatted, one of the four fields registered in
        ' DataInitialize.
        Me.Fields("ZipCode_formatted").Value = Utilities.FormatField(Me.Fields("ZipCode").Value, "ZipCode")

    End Sub

End Class
