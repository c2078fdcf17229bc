' Builds a meal checklist section report that groups rows by provider name, provider ID and class
' and shows a food program eligibility subtotal line. At data initialization two calculated fields
' are registered, and each fetched record fills them from report parameters and from the record's
' eligibility status. When the eligibility header formats, it runs a stored procedure with the
' date-range parameters and binds the result to a subreport. That subreport gets the parent's
' start date as its own parameter, and it is disposed when the report ends.
Imports System.Data.SqlClient
Imports CAREData

Partial Public Class MealChecklistReport
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Declarations"
#End Region

    ''' <summary>
    ''' Layout controls bound to this partial class; the handlers below reference none of these text
    ''' boxes and shapes directly.
    ''' </summary>
    Private WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox53 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox54 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox55 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox57 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox58 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox59 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox60 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox61 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape6 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape7 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape8 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape9 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox62 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape10 As GrapeCity.ActiveReports.SectionReportModel.Shape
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
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape5 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Group header and footer sections for provider name, provider ID and class name, declared
    ''' WithEvents so handlers can attach to their events.
    ''' </summary>
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Registers the calculated fields before any record is fetched, so that FetchData can assign
    ''' their values on every row.
    ''' </summary>
    Private Sub MealChecklistReport_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("MealType")
        Me.Fields.Add("FoodProgramEligibilityStatusDisplay")
    End Sub

    ''' <summary>
    ''' Runs once per data row and sets MealType on every record, so the same parameter value
    ''' appears on all rows.
    ''' </summary>
    Private Sub MealChecklistReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Me.Fields("MealType").Value = Me.Parameters("_MealType").Value

        ' Starts empty so that hiding eligibility still leaves a usable label; for example, status
        ' Free gives "Free Sub Total:", while hidden gives " Sub Total:" with a leading space.
        Dim eligibilityDisplayText As String = ""
        If Not CBool(Me.Parameters("_HideEligibility").Value) Then
            eligibilityDisplayText = CStr(Me.Fields("FoodProgramEligibilityStatus").Value)
        End If
        ' The suffix is appended in both cases, so the subtotal line always ends with "Sub
        ' Total:".
        eligibilityDisplayText = eligibilityDisplayText & " Sub Total:"
        Me.Fields("FoodProgramEligibilityStatusDisplay").Value = eligibilityDisplayText
        ' Visibility is only ever switched off here, never back on, so once hidden the status text
        ' box stays hidden for the rest of the run.
        If CBool(Me.Parameters("_HideEligibility").Value) = True Then
            Me.txtFoodProgramElegibilityStatus.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Disposes the subreport's document first and then the subreport itself, then clears the field
    ''' so later code cannot reach the disposed object.
    ''' </summary>
    Private Sub MealChecklistReport_ReportEnd(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportEnd
        subrpt.Document.Dispose()
        subrpt.Dispose()
        subrpt = Nothing
    End Sub

    ''' <summary>
    ''' Left empty; no setup is done before the report starts.
    ''' </summary>
    Private Sub MealChecklistReport_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart

    End Sub

    ''' <summary>
    ''' Rebuilds the header subreport each time the eligibility-status group header is formatted,
    ''' re-querying the database on every such header.
    ''' </summary>
    Private Sub FoodProgramEligibilityStatusCodeHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles FoodProgramEligibilityStatusCodeHeader.Format

        'get parameters and pass to report
        Dim listParams As New List(Of SqlParameter)

        ' Me.Parameters is walked as Object, so Key, Value and Type are resolved late-bound at run
        ' time.
        For Each p As Object In Me.Parameters
            ' Only the start and stop date criteria are forwarded to the stored procedure; every
            ' other report parameter is ignored.
            If p.Key = "@criStartDate" Or
                p.Key = "@criStopDate" Then
                ' The value is converted using the parameter's declared type, and
                ' Utilities.DefaultIfEmpty is given DBNull.Value as the fallback for the SQL
                ' parameter.
                listParams.Add(New SqlParameter(CStr(p.Key), Utilities.DefaultIfEmpty(Utilities.FixDataType(p.Value, CInt(p.Type)), DBNull.Value)))
            End If
        Next

        Dim du As New DatabaseUtilities

        ' The result is kept in dataRecord, which is then used as the subreport's data source.
        dataRecord = du.ExecuteProcedureReturnDataSet("srptMealChecklist_Header", listParams.ToArray)

        subrpt.DataSource = dataRecord
        ' The subreport reads the table named "TableName" from the returned data set.
        subrpt.DataMember = "TableName"

        'the subreports are separate reports as far as parameters, so to get the single param passed from the parent report, it has to be given to the subreport(s)
        Dim startDateParam As GrapeCity.ActiveReports.SectionReportModel.Parameter = Me.Parameters("@criStartDate")
        ' Looks up the same key on the subreport, which either updates an existing parameter or
        ' adds a new one, so repeated header formats do not create duplicate keys.
        Dim existingStartDateParam As GrapeCity.ActiveReports.SectionReportModel.Parameter = subrpt.Parameters(startDateParam.Key)
        If existingStartDateParam IsNot Nothing Then
            ' The value is stored as a string, with Utilities.DefaultIfEmpty given an empty string
            ' as the fallback.
            existingStartDateParam.Value = CStr(Utilities.DefaultIfEmpty(startDateParam.Value, ""))
        Else
            ' PromptUser is False so the subreport takes the forwarded start date without asking
            ' for input; only the start date is copied here, not the stop date.
            subrpt.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {
                                      .Key = startDateParam.Key,
                                      .Type = startDateParam.Type,
                                      .Value = CStr(Utilities.DefaultIfEmpty(startDateParam.Value, "")),
                                      .PromptUser = False
                                  })
        End If

        ' Attaching the subreport after its data and parameters are set means the header renders
        ' with the freshly queried data.
        Me.MealChecklistReport_Header.Report = subrpt
    End Sub

End Class
