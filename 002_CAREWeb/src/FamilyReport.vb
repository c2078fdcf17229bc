' Drives a family section report: DataInitialize registers unbound fields that FetchData fills for
' each record from raw name, SSN, address and phone fields and from report parameters. FetchData
' also sets fee box visibility by fee type, and ReportStart stamps today's date and shows the
' criteria header only on request. The child group header's Format shows or hides the child,
' program and schedule headers. Each time the employment header formats, a stored procedure runs
' for the current family and its data set feeds a new employment subreport.
Imports System.Data.SqlClient

Partial Public Class FamilyReport
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Designer Generated Code"
    Private WithEvents subEmployment As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox

#End Region

    Private Sub FamilyReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Adding these fields before any record is fetched is what lets FetchData assign to them.
        ' The Cri_ fields copy report parameters onto every record.
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("SSNFormatted")
        Me.Fields.Add("PrimarySSNFormatted")
        Me.Fields.Add("PrimaryHomePhoneFormatted")
        Me.Fields.Add("FamilyCityStateZip")

        Me.Fields.Add("Cri_ShowChildren")
        Me.Fields.Add("Cri_ShowSchedules")
        Me.Fields.Add("Cri_SortByRank")
    End Sub


    Private Sub rptFamily_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Raw fields such as sFirstName and SSN come from the bound data, and each formatted value
        ' is rebuilt on every fetch to match the current record.
        Me.Fields("SpecialistName").Value = FixName(Me.Fields("sFirstName").Value, Me.Fields("sLastName").Value, 2)
        Me.Fields("SSNFormatted").Value = FormatField(Me.Fields("SSN").Value, "SSN")
        Me.Fields("PrimarySSNFormatted").Value = FormatField(Me.Fields("PrimarySSN").Value, "SSN")
        ' A missing zip code becomes an empty string before city, state and zip are combined.
        Me.Fields("FamilyCityStateZip").Value = FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, DefaultIfEmpty(Me.Fields("FamilyZipCode").Value, ""), True)
        Me.Fields("PrimaryHomePhoneFormatted").Value = FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")

        Me.Fields("Cri_ShowChildren").Value = Me.Parameters("_ShowChildren").Value
        Me.Fields("Cri_ShowSchedules").Value = Me.Parameters("_ShowSchedules").Value
        Me.Fields("Cri_SortByRank").Value = Me.Parameters("_SortByRank").Value

        ' With a null fee type no visibility is changed, so the fee boxes keep whatever the
        ' previous record set.
        If Me.Fields("FamilyFeeType").Value IsNot System.DBNull.Value Then
            ' Fee type 0 shows both fees, 1 shows only the full-time fee, and any other value (for
            ' example 2) shows only the part-time fee. The prior-fee boxes below follow the same
            ' rule.
            If Me.Fields("FamilyFeeType").Value = 0 Then
                Me.txtFullTimeFee.Visible = True
                Me.txtPartTimeFee.Visible = True
            ElseIf Me.Fields("FamilyFeeType").Value = 1 Then
                Me.txtFullTimeFee.Visible = True
                Me.txtPartTimeFee.Visible = False
            Else
                Me.txtFullTimeFee.Visible = False
                Me.txtPartTimeFee.Visible = True
            End If

            If Me.Fields("FamilyFeeType").Value = 0 Then
                Me.txtPriorFulltimeFee.Visible = True
                Me.txtPriorPartTimeFee.Visible = True
            ElseIf Me.Fields("FamilyFeeType").Value = 1 Then
                Me.txtPriorFulltimeFee.Visible = True
                Me.txtPriorPartTimeFee.Visible = False
            Else
                Me.txtPriorFulltimeFee.Visible = False
                Me.txtPriorPartTimeFee.Visible = True
            End If
        End If
    End Sub

    Private Sub rptFamily_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.txtDateHeader.Text = Date.Today
        Me.CriteriaHeader.Visible = CBool(Me.Parameters("_ShowCriteria").Value)
    End Sub

    Private Sub ChildIDHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChildIDHeader.Format
        ' A record with no child hides all three nested headers, whatever the parameters say.
        If Me.ChildID.Value.ToString() = "" Then
            Me.ChildIDHeader.Visible = False
            Me.ProgramIDHeader.Visible = False
            Me.ScheduleIDHeader.Visible = False
        ElseIf CBool(Me.Parameters("_ShowChildren").Value) Then
            If CBool(Me.Parameters("_ShowSchedules").Value) Then
                Me.ChildIDHeader.Visible = True
                Me.ProgramIDHeader.Visible = True
                Me.ScheduleIDHeader.Visible = True
            Else
                Me.ChildIDHeader.Visible = True
                Me.ProgramIDHeader.Visible = True
                Me.ScheduleIDHeader.Visible = False
            End If
        Else
            Me.ChildIDHeader.Visible = False
            Me.ProgramIDHeader.Visible = False
            Me.ScheduleIDHeader.Visible = False
        End If
    End Sub

    Private Sub FamilyEmploymentHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles FamilyEmploymentHeader.Format
        Dim DBUtil As CAREData.DatabaseUtilities = New CAREData.DatabaseUtilities
        Dim params As New List(Of SqlParameter)

        ' The current record's FamilyID is the only parameter, so the procedure runs again each
        ' time this header formats.
        params.Add(New SqlParameter("@criFamilyID", Me.Fields("FamilyID").Value))

        Dim ds As DataSet = DBUtil.ExecuteProcedureReturnDataSet("srptFamily_Employment", params.ToArray)

        Dim employment As New FamilyReport_Employment
        employment.DataSource = ds
        ' The subreport reads the returned data set's table named "TableName", so the procedure's
        ' result has to be exposed under that name.
        employment.DataMember = "TableName"
        Me.subEmployment.Report = employment
    End Sub

End Class
