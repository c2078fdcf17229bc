' Serves the Stage 1 invoicing reports from one criteria page. Before each action,
' OnActionExecuting sets ObjectName, loads security information and publishes client-side
' validations. Index checks report rights. Each Display action repeats the same sequence: it
' checks view rights, builds division and date parameters from the form, and sets the report,
' criteria, parameters, file name and stored procedure on the inherited ReportController state.
' Only then does it call Preview, which reads that state.
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Data.Entity.Core.Objects
Imports System.Web.Mvc
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports CAREWeb.CAREWeb.Areas.Reports.Controllers

Namespace CAREWeb.Areas.Reports.Controllers

  Public Class Stage1InvoicingReportController

    Inherits ReportController

    Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
      MyBase.OnActionExecuting(filterContext)

      ' ObjectName is set before SetSecurityInformation is called, and the Display actions reuse
      ' it as FileName.
      Me.ObjectName = "Stage1InvoicingForm"
      SetSecurityInformation()

      ' Publishes the validator's client-side rules to the views through ViewData.
      ViewData("ClientSideValidations") = Validator.ClientSideValidations

    End Sub

    Function Index() As ActionResult

      Try
        CAREDataRepository.CheckSecurityRightsReport()
        Return (View())

      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, CAREDataRepository)
        DisplayNotice(ex.Message)
        Return (View("Error"))
      End Try

    End Function

#Region "Display Report"
    Function DisplayMasterListReport(ByVal form As FormCollection) As ActionResult

      ' Each Display action repeats this CanView check on Stage1InvoicingForm. Without that right,
      ' no Return statement runs and the function ends with its default value, Nothing.
      If CAREDataRepository.SecurityRepository.FindObjectRights("Stage1InvoicingForm").CanView Then

        Dim parameters As New List(Of SqlParameter)
        ' DivisionID goes in unconverted and falls back to 0. The dates pass through FixDataType
        ' as SqlDbType.Date and fall back to DBNull.Value.
        parameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(form("DivisionID"), 0)))
        parameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

        ' Nothing is added to this list, so AdditionalParameters is set to an empty array.
        Dim additionalParameters As New List(Of SqlParameter)

        ' The master list uses the authorization error report class and differs from
        ' DisplayAuthorizationErrorsReport in its stored procedure.
        Me.Report = New Stage1Invoicing_AuthorizationErrorReport
        Me.CriteriaData = form
        Me.Parameters = parameters.ToArray()
        Me.AdditionalParameters = additionalParameters.ToArray()
        Me.FileName = Me.ObjectName
        Me.StoredProcedureName = "srptStage1Invoicing_MasterList"
        ' This action reads isExcelExport without a Nothing check and goes straight to the export
        ' call of Preview.
        Dim isExportString = form("isExcelExport").ToString.Split(",")
        Return Preview(True, CInt(isExportString(0)), True)
      End If
    End Function

    ''' <summary>
    ''' The assignments to Report, CriteriaData, Parameters, AdditionalParameters, FileName and
    ''' StoredProcedureName come first because Preview is called last, after all of them.
    ''' </summary>
    Function DisplayAuthorizationErrorsReport(ByVal form As FormCollection) As ActionResult

      If CAREDataRepository.SecurityRepository.FindObjectRights("Stage1InvoicingForm").CanView Then

        Dim parameters As New List(Of SqlParameter)
        parameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(form("DivisionID"), 0)))
        parameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

        Dim additionalParameters As New List(Of SqlParameter)

        Me.Report = New Stage1Invoicing_AuthorizationErrorReport
        Me.CriteriaData = form
        Me.Parameters = parameters.ToArray()
        Me.AdditionalParameters = additionalParameters.ToArray()
        Me.FileName = Me.ObjectName
        Me.StoredProcedureName = "srptStage1Invoicing_ScheduleExceptions"
        If (form("isExcelExport") IsNot Nothing) Then
          ' A key posted more than once comes back from FormCollection as comma-joined values, and
          ' only the first is converted. For example, "2,0" yields 2 as Preview's second argument.
          Dim isExportString = form("isExcelExport").ToString.Split(",")
          Return Preview(True, CInt(isExportString(0)), True)
        Else
          ' The on-screen path passes Nothing as the export argument and False as the third flag.
          Return Preview(False, Nothing, False)
        End If
      End If
    End Function

    Function DisplayNameDiscrepanciesReport(ByVal form As FormCollection) As ActionResult

      If CAREDataRepository.SecurityRepository.FindObjectRights("Stage1InvoicingForm").CanView Then

        Dim parameters As New List(Of SqlParameter)
        parameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(form("DivisionID"), 0)))
        parameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

        Dim additionalParameters As New List(Of SqlParameter)

        Me.Report = New Stage1Invoicing_NameDiscrepancyReport
        Me.CriteriaData = form
        Me.Parameters = parameters.ToArray()
        Me.AdditionalParameters = additionalParameters.ToArray()
        Me.FileName = Me.ObjectName
        Me.StoredProcedureName = "srptStage1Invoicing_CaseExceptions"
        If (form("isExcelExport") IsNot Nothing) Then
          Dim isExportString = form("isExcelExport").ToString.Split(",")
          Return Preview(True, CInt(isExportString(0)), True)
        Else
          Return Preview(False, Nothing, False)
        End If
      End If
    End Function


    Function DisplayMonthlyActivityOAReport(ByVal form As FormCollection) As ActionResult

      If CAREDataRepository.SecurityRepository.FindObjectRights("Stage1InvoicingForm").CanView Then

        Dim parameters As New List(Of SqlParameter)
        parameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(form("DivisionID"), 0)))
        parameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

        Dim additionalParameters As New List(Of SqlParameter)

        Me.Report = New Stage1Invoicing_MonthlyActivityOAReport
        Me.CriteriaData = form
        Me.Parameters = parameters.ToArray()
        Me.AdditionalParameters = additionalParameters.ToArray()
        Me.FileName = Me.ObjectName
        Me.StoredProcedureName = "srptStage1Invoicing_OA"
        If (form("isExcelExport") IsNot Nothing) Then
          Dim isExportString = form("isExcelExport").ToString.Split(",")
          Return Preview(True, CInt(isExportString(0)), True)
        Else
          Return Preview(False, Nothing, False)
        End If
      End If
    End Function

    Function DisplayMonthlyActivityDPPReport(ByVal form As FormCollection) As ActionResult

      If CAREDataRepository.SecurityRepository.FindObjectRights("Stage1InvoicingForm").CanView Then

        Dim parameters As New List(Of SqlParameter)
        parameters.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(form("DivisionID"), 0)))
        parameters.Add(New SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
        parameters.Add(New SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))

        Dim additionalParameters As New List(Of SqlParameter)

        ' The DPP action reuses the OA report class. Only the stored procedure name differs from
        ' DisplayMonthlyActivityOAReport.
        Me.Report = New Stage1Invoicing_MonthlyActivityOAReport
        Me.CriteriaData = form
        Me.Parameters = parameters.ToArray()
        Me.AdditionalParameters = additionalParameters.ToArray()
        Me.FileName = Me.ObjectName
        Me.StoredProcedureName = "srptStage1Invoicing_DPP"
        If (form("isExcelExport") IsNot Nothing) Then
          Dim isExportString = form("isExcelExport").ToString.Split(",")
          Return Preview(True, CInt(isExportString(0)), True)
        Else
          Return Preview(False, Nothing, False)
        End If
      End If
    End Function

#End Region

  End Class

End Namespace
