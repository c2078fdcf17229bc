' Defines part of a GrapeCity ActiveReports section report, declaring its labels, text boxes,
' report-info boxes and group header/footer sections as WithEvents fields so that Handles clauses
' can bind to them. Each time the type group header is formatted, the value in txtTypeID picks one
' of two heading layouts. A value of 0 gives child headings with the classroom footer shown, and
' any other value gives teacher headings with that footer hidden. Before any data is read, the
' DataInitialize handler registers an extra field, EnrollmentDifference, in the report's Fields
' collection so that it exists for the rest of the run.
Partial Public Class HourlyChildCountReport_ElmeVik
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Static captions placed on the report sections; of all the controls declared here, only the
    ''' ones named in the handlers below are changed at run time by the code shown.
    ''' </summary>
    Private WithEvents Label312 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label313 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label314 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label353 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label354 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label355 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label356 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label357 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label358 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label359 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label360 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label361 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label362 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label363 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label364 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label365 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label366 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label367 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label368 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label369 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label370 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label371 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label373 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label435 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Its value is read each time the type group header is formatted and acts as the switch
    ''' between the child and teacher heading layouts, where 0 selects the child layout.
    ''' </summary>
    Private WithEvents txtTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This label and lblTeacher are shown together and are hidden whenever lblChildren and
    ''' lblChildName are shown, so the two heading sets never appear at the same time.
    ''' </summary>
    Private WithEvents lblTeacherName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblChildren As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTeacher As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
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
    ''' <summary>
    ''' Header and footer pairs for the report's grouping levels, each header matching the footer
    ''' with the same prefix; WithEvents lets a Handles clause attach to their Format events.
    ''' </summary>
    Private WithEvents CalendarDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents CalendarDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DayDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DayDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtTypeID_Footer As GrapeCity.ActiveReports.SectionReportModel.TextBox


    ''' <summary>
    ''' Runs every time the type group header is laid out, before it renders, so the heading choice
    ''' is made again for each type group rather than once per report.
    ''' </summary>
    Private Sub TypeIDHeader_Format(sender As Object, e As EventArgs) Handles TypeIDHeader.Format
        ' For example, a group whose txtTypeID is 0 shows lblChildren and lblChildName and keeps
        ' ClassroomIDFooter, while a group whose value is 2 shows lblTeacher and lblTeacherName
        ' instead and hides that footer.
        If (txtTypeID.Value = 0) Then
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
        ' Uses the same test as the If above so that the footer follows the heading layout;
        ' changing one condition without the other would show the classroom footer under teacher
        ' headings.
        ClassroomIDFooter.Visible = txtTypeID.Value = 0
    End Sub


    ''' <summary>
    ''' DataInitialize fires before any record is fetched, which is where fields the data source
    ''' does not supply have to be added.
    ''' </summary>
    Private Sub HourlyChildCountReport_ElmeVik_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        'Assign Fields
        Fields.Add("EnrollmentDifference")

    End Sub
End Class
