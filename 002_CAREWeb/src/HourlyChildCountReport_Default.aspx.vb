' Supplies the event handlers of a sectioned ActiveReports report that groups child-count records.
' Before any data is read, DataInitialize adds an unbound EnrollmentDifference field. FetchData
' then runs once per record: it first passes every underscore-prefixed field through
' Utilities.ReplaceValue, then fills the added field from MaximumEnrollment and ChildCount. Each
' time the TypeID group header is formatted, the value in txtTypeID picks either the child labels
' or the teacher labels and decides whether the classroom footer prints. Option Strict Off is what
' allows the late-bound field.Name access and the Object comparisons below.
Option Strict Off
Option Explicit On

Partial Public Class HourlyChildCountReport_Default
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label369 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label370 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label373 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label435 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label437 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label439 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label441 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label443 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label445 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label447 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Read in TypeIDHeader_Format, where a value of 0 selects the child layout and any other value
    ''' selects the teacher layout.
    ''' </summary>
    Private WithEvents txtTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTeacherName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildren As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTeacher As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Header and footer pairs for the grouping levels; no handler below reacts to any of them.
    ''' </summary>
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CalendarDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CalendarDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DayDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DayDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTypeID_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Runs each time the TypeID group header is laid out, so the label choice is made again for
    ''' every TypeID group rather than once per report. The two branches mirror each other, so the
    ''' child labels and the teacher labels are never visible together. For example, a group whose
    ''' txtTypeID is 2 shows lblTeacher and lblTeacherName and hides both child labels.
    ''' </summary>
    Private Sub TypeIDHeader_Format(sender As Object, e As EventArgs) Handles TypeIDHeader.Format
        If txtTypeID.Value = 0 Then
            lblChildren.Visible = True
            lblChildName.Visible = True
            lblTeacher.Visible = False
            lblTeacherName.Visible = False
        Else
            lblChildren.Visible = False
            lblChildName.Visible = False
            lblTeacher.Visible = True
            lblTeacherName.Visible = True
        End If
        ' Uses the same test as the child labels, so the classroom footer prints only for type 0
        ' groups and is hidden for teacher groups. The setting stays in force until the next
        ' header format assigns it again.
        ClassroomIDFooter.Visible = txtTypeID.Value = 0
    End Sub

    Private Sub HourlyChildCountReport_Default_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' DataInitialize runs before the first FetchData, so this field exists by the time
        ' FetchData assigns it. It has no source column and gets its value only from that
        ' assignment.
        Me.Fields.Add("EnrollmentDifference")
    End Sub

    Private Sub HourlyChildCountReport_Default_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' The loop visits every field, including EnrollmentDifference, which is skipped because
        ' its name has no leading underscore. Only values are reassigned, so the collection itself
        ' does not change while it is being enumerated.
        For Each field As Object In Me.Fields
            ' Matches on the first character only, so names such as "_A" and "_" both qualify.
            If Left(field.Name, 1) = "_" Then
                ' The field is looked up again by name and written back, so the bound controls see
                ' the replaced value for this record.
                Me.Fields(field.Name).Value = Utilities.ReplaceValue(field.Value, "", Nothing)
            End If
        Next

        ' The distance from maximum enrollment keeps its sign. For example, with a maximum of 15,
        ' a ChildCount of 12 gives 3 and a ChildCount of 18 gives -3. It is computed for every
        ' record after the underscore fields are processed, and it relies on the field added in
        ' DataInitialize.
        Me.Fields("EnrollmentDifference").Value = Me.Fields("MaximumEnrollment").Value - Me.Fields("ChildCount").Value
    End Sub

    ''' <summary>
    ''' ReportStart fires once, before any data is fetched or any section is formatted, so this
    ''' printer setting is in place for the whole document.
    ''' </summary>
    Private Sub HourlyChildCountReport_Default_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.Document.Printer.PrinterName = ""
    End Sub

End Class
