' Declares the controls of an ActiveReports section report as WithEvents fields and, when the
' report begins its data cycle, registers fifteen named fields in its Fields collection. The
' controls are text boxes, labels, shapes, lines and two sections, a group header and a group
' footer. ActiveReports raises DataInitialize once, before any data row is fetched. Registering
' the names at that point means they already exist when other code in this partial class, or the
' bound data, reads or assigns their values while rows are processed.
Partial Public Class AttendanceFiscalReport_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets methods in this class attach to a control's events with a Handles clause.
    ''' Typing each field as its ActiveReports model class gives that code direct, typed access to
    ''' the control's properties.
    ''' </summary>
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape5 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape8 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape9 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape10 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' CriteriaHeader and GroupFooter1 are section objects, not printable controls. The other
    ''' controls declared here are placed inside sections like these, so moving a control changes
    ''' which section prints it and how often.
    ''' </summary>
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The txtFilter text boxes, from txtFilterClassroom through txtFilterStopDate, are individual
    ''' fields. Code can set their contents one by one instead of binding them to a data column.
    ''' </summary>
    Private WithEvents txtFilterClassroom As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterDataSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterProgramGroup As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterAgencyOwned As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFilterDivision As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFilterStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label

#Region "Initialization"

    ''' <summary>
    ''' This runs as the DataInitialize handler, so it finishes before the first row is fetched.
    ''' Code that fills these fields can therefore count on every name below being present.
    ''' </summary>
    Private Sub AttendanceFiscalReport_Detail_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Each call adds an unbound field under the given name. Fields are looked up by name, so
        ' the order of these calls only sets each field's index in the collection. Renaming a
        ' field here means renaming every place that refers to it by that string.
        Me.Fields.Add("ReportTitle")
        Me.Fields.Add("DataSourceHeader")
        Me.Fields.Add("Semester")
        Me.Fields.Add("DateRange")
        ' Month1End to Month6End are six separate fields numbered 1 to 6, with no shared
        ' collection. Code that fills them has to address each name on its own.
        Me.Fields.Add("Month1End")
        Me.Fields.Add("Month2End")
        Me.Fields.Add("Month3End")
        Me.Fields.Add("Month4End")
        Me.Fields.Add("Month5End")
        Me.Fields.Add("Month6End")
        Me.Fields.Add("CumulativeEnrollment")
        Me.Fields.Add("AdjustedDaysOfEnrollment")
        ' The three subtotal label fields are numbered 1 to 3. Each one is a separate name that
        ' code must set on its own.
        Me.Fields.Add("Group1_SubtotalLabel")
        Me.Fields.Add("Group2_SubtotalLabel")
        Me.Fields.Add("Group3_SubtotalLabel")

    End Sub

#End Region

End Class
