' Builds the rate book setup report. Index checks the user's report rights and shows either the
' criteria view or the Error view. DisplayReport turns the posted criteria into stored procedure
' parameters, stores them with the report and procedure name on the inherited ReportController
' state, then hands off to Preview.
Imports System.Web.Mvc
Imports CAREData
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Reports.Controllers
  Public Class RateBookReportController
    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
      MyBase.OnActionExecuting(filterContext)
      ' The security object name is passed straight to SetSecurityInformation rather than set
      ' through ObjectName.
      SetSecurityInformation("SetupRateBookForm")
    End Sub

    Function Index() As ActionResult

      Try
        CAREDataRepository.CheckSecurityRightsReport()
      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, CAREDataRepository)
        DisplayNotice(ex.Message)
        Return View("Error")
      End Try

      Return (View())

    End Function
    Function DisplayReport(ByVal form As FormCollection) As ActionResult

      Dim parameters As New List(Of SqlParameter)
      ' DefaultIfEmpty is applied both before and after the date conversion, so an empty StopDate
      ' falls back to DBNull.Value at either stage.
      parameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(Utilities.DefaultIfEmpty(form("StopDate"), DBNull.Value), SqlDbType.Date), DBNull.Value)))
      parameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(Utilities.DefaultIfEmpty(form("StartDate"), DBNull.Value), SqlDbType.Date), DBNull.Value)))
      ' Unlike the dates, a missing rate book selection falls back to 0 rather than DBNull.Value.
      parameters.Add(New SqlParameter("@criRateBookID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("RateBookName_Criteria"), SqlDbType.Int), 0)))


      Me.Report = New SetupRateBookReport()
      Me.CriteriaData = form
      Me.StoredProcedureName = "srptSetupRateBook"
      Me.Parameters = parameters.ToArray()
      Me.FileName = "RateBookReport"

      If (form("isExcelExport") IsNot Nothing) Then
        Dim isExportString = form("isExcelExport").ToString.Split(",")
        ' Both output paths pass False as the third argument to Preview.
        Return Preview(True, CInt(isExportString(0)), False)
      Else
        Return Preview(False, Nothing, False)
      End If

    End Function

  End Class
End Namespace
