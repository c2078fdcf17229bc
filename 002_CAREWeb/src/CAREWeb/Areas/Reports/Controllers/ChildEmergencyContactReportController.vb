Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports System.Data.SqlClient
Namespace CAREWeb.Areas.Reports.Controllers

    Public Class ChildEmergencyContactReportController
        Inherits ReportController
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "ChildEmergencyContactInfoForm"
            SetSecurityInformation()
            'Place the law enforcements on the view 
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

#Region "Main Menu"
        Function Index() As ActionResult

            ' Only ModelValidationException is caught and leads to the Error view; any other
            ' exception passes up from here.
            Try
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function

#End Region
#Region "Criteria"
        ''' <summary>
        ''' id may be Nothing, and the view receives it unchanged as ChildID.
        ''' </summary>
        Function Criteria(id As Integer?) As ActionResult

            'this is the page where you are going to ask for the crteria date
            ' need multiple input for report
            ViewData("ChildID") = id

            Return View()

        End Function
#End Region
#Region "Report"
        Function DisplayReport(ByVal form As System.Web.Mvc.FormCollection) As ActionResult
            Dim parameterList As New List(Of SqlParameter)
            ' Repeated form fields arrive joined by commas, so only the first child id is used;
            ' "12,12" gives "12".
            Dim ChildIDList As String() = form("ChildID").Split(",")
            ' An empty child id is sent with 0 given as the default.
            parameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(ChildIDList(0), 8), 0)))
            Dim additionalParameterList As New List(Of SqlParameter)
            
            Report = New ChildEmergencyContactReport
            CriteriaData = form
            '' if the Fill name is the same as the store procedure name on the database then don't need to put a name for it
            StoredProcedureName = "srptChildEmergencyContact"
            Parameters = parameterList.ToArray()
            AdditionalParameters = additionalParameterList.ToArray()
            FileName = "ChildEmergencyContactReport"


            ' Any posted isExcelExport value, even an empty one, takes the export path, and its
            ' first comma-separated part is passed to Preview.
            If form("isExcelExport") IsNot Nothing Then
                Dim exportList As String() = form("isExcelExport").ToString().Split(",")
                Return Preview(True, exportList(0), True)
            End If
            Return Preview()
        End Function

        Function DisplayReport_Info(ByVal form As System.Web.Mvc.FormCollection) As ActionResult
            Dim parameterList As New List(Of SqlParameter)
            Dim ChildIDList As String() = form("ChildID").Split(",")
            parameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(ChildIDList(0), 8), 0)))
            Dim additionalParameterList As New List(Of SqlParameter)
            ' These values go in AdditionalParameters, not Parameters; OtherReason and Time are
            ' passed as raw form text with no conversion.
            additionalParameterList.Add(New SqlParameter("_ContactHospital", GetCheckboxValue(form("ContactHospital"))))
            additionalParameterList.Add(New SqlParameter("_Other", GetCheckboxValue(form("Other"))))
            additionalParameterList.Add(New SqlParameter("_OtherReason", form("OtherReason")))
            additionalParameterList.Add(New SqlParameter("_Time", form("Time")))
            Report = New ChildEmergencyContactInfoReport
            CriteriaData = form
            '' if the Fill name is the same as the store procedure name on the database then don't need to put a name for it
            StoredProcedureName = "srptChildEmergencyContactInfo"
            Parameters = parameterList.ToArray()
            AdditionalParameters = additionalParameterList.ToArray()
            ' Both child report actions export under this same file name.
            FileName = "ChildEmergencyContactReport"


            If form("isExcelExport") IsNot Nothing Then
                Dim exportList As String() = form("isExcelExport").ToString().Split(",")
                Return Preview(True, exportList(0), True)
            End If
            Return Preview()
        End Function
#End Region
    End Class

End Namespace
