' Serves the agency setup listing: Index checks report rights and shows the criteria view, and
' DisplayReport fills the inherited report settings with no filter parameters before calling
' Preview.
Option Strict Off

Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization

Imports CAREWeb.ClientData
Imports CAREData.ModelValidation.Validations
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
Public Class AgencyReportController
    Inherits ReportController


    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

        MyBase.OnActionExecuting(filterContext)
        ' The setup listing is seen with the rights on its setup screen.
        SetSecurityInformation("AgencyForm")

    End Sub

    Function Index() As ActionResult
        Try
            'Check Security
            CAREDataRepository.CheckSecurityRightsReport()

            Return View()
        Catch vex As ModelValidation.ModelValidationException
            ' A rights failure arrives as a ModelValidationException; its errors are processed and
            ' its message shown before the Error view replaces the criteria page.
            Call ProcessValidationErrors(vex, CAREDataRepository)
            Call DisplayNotice(vex.Message)
            Return View("Error")
        End Try
    End Function

    Function DisplayReport(ByVal form As FormCollection) As ActionResult

        Dim parameters As New List(Of SqlParameter)

        ' No criteria are sent to the procedure, so Parameters is an empty array and the posted
        ' form is only stored as CriteriaData.
        Report = New SetupAgencyReport()
        CriteriaData = form
        StoredProcedureName = "srptAgency_CARENET"
        Me.Parameters = parameters.ToArray()
        FileName = "AgencyReport"

        Return Preview()
    End Function

End Class
End Namespace
