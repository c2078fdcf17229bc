' Builds the contracting data form report for a set of children, taken either from a schedule or
' from a child list. OnActionExecuting must run first, because it creates the two repositories and
' sets the ObjectName and security information. Index and Criteria check report rights and render
' views, and Criteria decides where the children list and provider come from. DisplayReport turns
' the posted criteria into stored-procedure parameters, fills in the inherited report settings and
' hands off to Preview, either as an export or as an on-screen preview.
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports CAREWeb.Altova.RaptorXML
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class ContractingDataFormReportController
        Inherits ReportController

        ''' <summary>
        ''' Both repositories are created in OnActionExecuting, so they are Nothing until an action
        ''' request has passed through it.
        ''' </summary>
        Dim ScheduleRepository As ScheduleRepository
        Dim ChildRepository As ChildRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ScheduleRepository = CAREDataRepository.ScheduleRepository(0)
            ChildRepository = CAREDataRepository.ChildRepository(0)
            ObjectName = "ContractingDataReport"
            SetSecurityInformation()

        End Sub

        Function Index() As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function

        Function Criteria(id As Integer?, CallerForm As Integer) As ActionResult
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                ViewData("CalledFrom") = CallerForm
                ViewData("ScheduleID") = id
                ViewData("UserID") = CAREDataRepository.UserID

                ' CallerForm 1 treats id as a schedule id: the children list and the provider come
                ' from that schedule. Any other value passes id to the child repository and sends
                ' provider 0 to the view.
                If CallerForm = 1 Then
                    Dim schedule = ScheduleRepository.Find(id)
                    ViewData("ChildrenList") = ScheduleRepository.ChildrenList(id)
                    ViewData("ProviderID") = schedule.ProviderID
                Else
                    ViewData("ChildrenList") = ChildRepository.ChildrenList(id)
                    ViewData("ProviderID") = 0
                End If

                Return View("_Criteria")
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function


        Function DisplayReport(form As System.Web.Mvc.FormCollection) As ActionResult
            Dim reportParams As New List(Of SqlParameter)
            'Create report parameters
            reportParams.Add(New SqlParameter("@criChildIDList", form("ChildIDList")))
            ' A missing or empty provider falls back to 0, and a missing or empty called-from
            ' value falls back to 1, the schedule path's value.
            reportParams.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), FixtureOptions.Int64), 0)))
            reportParams.Add(New SqlParameter("@criCalledFrom", DefaultIfEmpty(FixDataType(form("CalledFrom"), FixtureOptions.Int), 1)))
            ' Only the exact string "false" gives 0. A missing field or any other text, such as
            ' "true", gives 1.
            reportParams.Add(New SqlParameter("@criBlank", IIf(form("Blank") = "false", 0, 1)))
            reportParams.Add(New SqlParameter("@criUserID", CLng(CAREDataRepository.UserID)))

            Report = New ContractingDataFormReport
            CriteriaData = form
            Timeout = 2500
            RunOnReportServer = True
            StoredProcedureName = "srptContractingData_CARENET"
            Parameters = reportParams.ToArray
            FileName = "ScheduleForm"

            ' For an export, only the first comma-separated value of isExcelExport is converted to
            ' the export type. For example, "1" passes 1 to Preview, and True is always passed as
            ' the third argument.
            If form("isExcelExport") IsNot Nothing Then
                Dim strings As String() = form("isExcelExport").ToString().Split(",")
                Return Preview(True, CInt(strings(0)), True)
            Else
                Return Preview()
            End If

        End Function

    End Class
End Namespace
