Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities
Imports CAREData.ModelValidation
Imports System.Data.SqlClient
Imports CAREData.ModelValidation.Validations
Namespace CAREWeb.Areas.Reports.Controllers

    ''' <summary>
    ''' The date rules added below apply to every action of this controller, not only the report
    ''' actions.
    ''' </summary>
    Public Class SMSUtilityReportController
        Inherits ReportController
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "SMSLogReport"

            SetSecurityInformation()

            ' These rules must be added before ClientSideValidations is read below, or the page
            ' would not receive them.
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))

            ' Per its message, a stop date equal to the start date is allowed.
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

            'Place the law enforcements on the view 
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

#Region "Main Menu"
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

#End Region
#Region "Criteria"
        Function Criteria(id As Integer?, PhoneNumbers As String) As ActionResult

            'this is the page where you are going to ask for the crteria date
            Try
                ' As in Index, a failed rights check is processed here and the error view is
                ' returned instead of the Criteria view.
                CAREDataRepository.CheckSecurityRights()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try


            ' need multiple input for report
            ViewData("PhoneNumbers") = PhoneNumbers
            ' The route id is handed to the view as the object type.
            ViewData("ObjectTypeID") = id

            Return View()

        End Function
#End Region
#Region "Report"
        ''' <summary>
        ''' This action uses the same stored procedure and report as DisplayReport and differs only
        ''' by the _Status value.
        ''' </summary>
        Function DisplayExceptionReport(ByVal form As System.Web.Mvc.FormCollection) As ActionResult
            Dim parameterList As New List(Of SqlParameter)

            ' Empty dates are sent as DBNull, while empty user and status ids fall back to 0.
            parameterList.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), 31), DBNull.Value)))
            parameterList.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), 31), DBNull.Value)))
            parameterList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(form("UserID"), 8), 0)))
            parameterList.Add(New SqlParameter("@criStatusID", DefaultIfEmpty(FixDataType(form("StatusID"), 8), 0)))
            Dim additionalParameterList As New List(Of SqlParameter)
            ' _Status holds the raw StatusID text without FixDataType, so an empty status stays
            ' empty here while @criStatusID becomes 0.
            additionalParameterList.Add(New SqlParameter("_Status", form("StatusID")))
            Report = New SMSUtilityExceptionReport
            CriteriaData = form
            '' if the Fill name is the same as the store procedure name on the database then don't need to put a name for it
            StoredProcedureName = "srptSMSUtilityException"
            Parameters = parameterList.ToArray()
            AdditionalParameters = additionalParameterList.ToArray()
            FileName = "SMSUtilityReport"


            ' Any posted isExcelExport value takes the export path; with "a,b" only "a" is passed
            ' to Preview.
            If form("isExcelExport") IsNot Nothing Then
                Dim exportList As String() = form("isExcelExport").ToString().Split(",")
                Return Preview(True, exportList(0), True)
            End If
            Return Preview()
        End Function


        ''' <summary>
        ''' These parameters match DisplayExceptionReport, but no additional values are sent.
        ''' </summary>
        Function DisplayReport(ByVal form As System.Web.Mvc.FormCollection) As ActionResult
            Dim parameterList As New List(Of SqlParameter)

            parameterList.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), 31), DBNull.Value)))
            parameterList.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), 31), DBNull.Value)))
            parameterList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(form("UserID"), 8), 0)))
            parameterList.Add(New SqlParameter("@criStatusID", DefaultIfEmpty(FixDataType(form("StatusID"), 8), 0)))
            Dim additionalParameterList As New List(Of SqlParameter)

            Report = New SMSUtilityExceptionReport
            CriteriaData = form
            '' if the Fill name is the same as the store procedure name on the database then don't need to put a name for it
            StoredProcedureName = "srptSMSUtilityException"
            Parameters = parameterList.ToArray()
            AdditionalParameters = additionalParameterList.ToArray()
            FileName = "SMSUtilityReport"


            If form("isExcelExport") IsNot Nothing Then
                Dim exportList As String() = form("isExcelExport").ToString().Split(",")
                Return Preview(True, exportList(0), True)
            End If
            Return Preview()
        End Function
#End Region
    End Class

End Namespace
