' Serves the check register screens of the provider payment area, where users list, total, void,
' reconcile, delete and print checks and fetch system options that decide print and export paths.
' Each action relies on OnActionExecuting having first built a CAREDataRepository for the
' signed-in user and a CheckRepository over that repository's Entities, so both work on one data
' context per request. List and detail actions put totals and echoed header values in ViewData for
' their views. The POST and JSON actions pass work to CheckRepository and wrap its result in a
' small anonymous JSON object.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.ProviderPayment.Controllers
    Public Class CheckRegisterController
        Inherits SecureController
        Private CAREDataRepository As CAREDataRepository
        Private _PPRepository As CheckRepository
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Runs before every action, after the base controller's own setup, so the repositories
        ''' below exist by the time any action reads them. CheckRepository is built on
        ''' CAREDataRepository.Entities rather than a new context, and it is registered as the
        ''' primary repository.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            _PPRepository = New CheckRepository(Me.CAREDataRepository.Entities, User.Identity.Name)
            SetPrimaryRepository(_PPRepository)

            ViewData("UserAgent") = Request.Headers("User-Agent")

        End Sub
        ''' <summary>
        ''' Defaults the search to the whole previous calendar month. For example, on 15 March
        ''' firstOfMonth is 1 March, StartDate becomes 1 February and StopDate becomes the last day
        ''' of February (28 or 29).
        ''' </summary>
        Function Index() As ActionResult
            Dim currentDate As Date = DateTime.Now
            Dim firstOfMonth As Date = New Date(currentDate.Year, currentDate.Month, 1)
            ViewData("StartDate") = DateAdd(DateInterval.Month, -1, firstOfMonth)
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, firstOfMonth)

            Return View()
        End Function

        <HttpGet()>
        Function PrintCheck() As ActionResult
            ' Keys 0 and 1 are the values the view posts back for an original or duplicate run;
            ' the check date defaults to today.
            Dim CheckRun As New Dictionary(Of Integer, String)
            CheckRun.Add(0, "Original Check")
            CheckRun.Add(1, "Duplicate Check")
            ViewData("CheckRun") = CheckRun
            ViewData("UserName") = User.Identity.Name
            ViewData("CheckDate") = Date.Today
            Return View()
        End Function

        <HttpGet()>
        Function NextCheckNumber(bankAccountID As Integer?) As JsonResult
            ' bankAccountID may be Nothing and is passed on unchanged; AllowGet is required
            ' because MVC refuses JSON on GET otherwise.
            Dim nextNumber = _PPRepository.NextCheckNumber(bankAccountID)

            Return Json(New With {.nextNumber = nextNumber}, JsonRequestBehavior.AllowGet)
        End Function

        <HttpGet()>
        Function FundingSourceTransfer() As ActionResult
            ViewData("UserName") = User.Identity.Name
            Return View()
        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Function DeleteDetail(id As Integer) As JsonResult
            Dim repository As CheckRepository = Me._PPRepository
            ' id is a check key; the check is looked up and handed to Delete, and true is returned
            ' once Delete returns without throwing.
            Dim ExistingCheck As Check = repository.Find(id)
            repository.Delete(ExistingCheck)
            Return Json(New With {.result = True})
        End Function

        Function DeleteDateCriteria() As ActionResult
            Return View()
        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Function Delete(startNum As Integer?, stopNum As Integer?) As JsonResult
            Dim repository As CheckRepository = Me._PPRepository

            ' The optional range bounds go to ClearBulk as given, including Nothing.
            repository.ClearBulk(startNum, stopNum)
            Return Json(New With {.success = True})
        End Function

        <AcceptVerbs(HttpVerbs.Get)>
        Function ShowList(checkNumberFrom As Integer?, checkNumberTo As Integer?, providerID As Integer?, bankAccountID As Integer, checkDateFrom As Date?, checkDateTo As Date?, datePrintedFrom As Date?, datePrintedTo As Date?, [void] As Byte, cleared As Byte, dataSource As Byte) As ActionResult
            ' Totals and rows are queried with identical arguments, so the totals in ViewData
            ' describe the same rows the list shows. Most numeric filters fall back through
            ' DefaultIfEmpty to 0 and dataSource to 1; the date bounds pass through as nullable
            ' values.
            Dim Totals As CheckRegisterItemsTotals = Me._PPRepository.ReturnListTotals(DefaultIfEmpty(checkNumberFrom, 0), DefaultIfEmpty(checkNumberTo, 0), DefaultIfEmpty(providerID, 0), CInt(DefaultIfEmpty(bankAccountID, 0)), checkDateFrom, checkDateTo, datePrintedFrom, datePrintedTo, CByte(DefaultIfEmpty([void], 0)), CByte(DefaultIfEmpty(cleared, 0)), CByte(DefaultIfEmpty(dataSource, 1)))

            Dim ListItems As List(Of CheckRegisterItem) = Me._PPRepository.ReturnList(DefaultIfEmpty(checkNumberFrom, 0), DefaultIfEmpty(checkNumberTo, 0), DefaultIfEmpty(providerID, 0), CInt(DefaultIfEmpty(bankAccountID, 0)), checkDateFrom, checkDateTo, datePrintedFrom, datePrintedTo, CByte(DefaultIfEmpty([void], 0)), CByte(DefaultIfEmpty(cleared, 0)), CByte(DefaultIfEmpty(dataSource, 1))).ToList()

            ViewData("ReconciledTotal") = Totals.ReconciledTotal
            ViewData("Non-ReconciledTotal") = Totals.NonReconciledTotal
            ViewData("GrandTotal") = Totals.Total
            ViewData("VoidOption") = CAREDataRepository.GetSystemOption("VoucherVoid")
            ' The view gets the dataSource argument as received, not the DefaultIfEmpty value used
            ' in the queries above.
            ViewData("DataSource") = dataSource

            Return View("List", ListItems)
        End Function

        <HttpPost()>
        Function [Void](CheckID As Integer, dataSource As Byte) As JsonResult
            ' The repository's Boolean becomes success; dataSource is the same selector ShowList
            ' hands its view.
            Return Json(New With {.success = Me._PPRepository.Void(CheckID, dataSource)})
        End Function

        <HttpPost()>
        Function Reconcile(CheckID As Integer, IsReconcile As Boolean, dataSource As Byte) As JsonResult
            ' IsReconcile and dataSource are forwarded unchanged, and the repository's Boolean is
            ' returned as success.
            Return Json(New With {.success = Me._PPRepository.Reconcile(CheckID, IsReconcile, dataSource)})
        End Function

        <HttpGet()>
        Function Detail(CheckID As Integer, dataSource As Byte, BankCode As String, CheckNumber As Integer, PayeeName As String, CheckDate As Date, PrintDate As Date) As ActionResult
            ' Only CheckID and dataSource drive the query; the other arguments are header values
            ' supplied by the caller and echoed into ViewData without being checked against the
            ' rows.
            Dim DetailItems As List(Of CheckRegisterDetailListItem) = Me._PPRepository.Detail(CheckID, dataSource)
            Dim CheckTotal As Decimal
            ' Sums the line totals: lines of 100.00 and 25.50 give 125.50, and an empty list
            ' leaves the Decimal at its default of 0.
            For Each item As CheckRegisterDetailListItem In DetailItems
                CheckTotal = CheckTotal + item.Total
            Next

            ViewData("CheckTotal") = CheckTotal
            ViewData("BankCode") = BankCode
            ViewData("CheckNumber") = CheckNumber
            ViewData("PayeeName") = PayeeName
            ViewData("CheckDate") = CheckDate
            ViewData("PrintDate") = PrintDate

            Return View("Detail", DetailItems)
        End Function

        <HttpGet()>
        Function PrintAction() As JsonResult
            Dim result = ""
            ' Reads VoucherReportFormat through DatabaseUtilities over the entity connection. Only
            ' the GARNEVIA and NorreZa formats answer Print; every other value answers Form.
            Dim op = New CAREData.DatabaseUtilities(CType(CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection)).GetSystemOption("VoucherReportFormat")
            If op = Enumerations.VoucherReportFormat.GARNEVIA OrElse op = Enumerations.VoucherReportFormat.NorreZa Then
                result = "Print"
            Else
                result = "Form"
            End If
            Return Json(New With {.action = result}, JsonRequestBehavior.AllowGet)
        End Function


        <HttpGet()>
        Function ShowCriteriaForm() As ActionResult
            ViewData("UserName") = User.Identity.Name
            Return View("Print")
        End Function

        <HttpGet()>
        Function ShowExportForm() As ActionResult
            ViewData("UserName") = User.Identity.Name
            Return View("Export")
        End Function

        <HttpPost()>
        Function PostGarnishment() As JsonResult
            Dim Result As Boolean = False
            ' Takes no input; the Boolean from PostGarnishment becomes success.
            Result = Me._PPRepository.PostGarnishment()
            Return Json(New With {.success = Result})
        End Function

        <HttpGet()>
        Function CheckDirectDepositExportEnabled() As JsonResult
            ' Reads EnableDirectDepositExport through DatabaseUtilities rather than
            ' CAREDataRepository.GetSystemOption as ShowList does, and turns it into a Boolean
            ' with CBool.
            Dim result = CBool(New CAREData.DatabaseUtilities(CType(CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection)).GetSystemOption("EnableDirectDepositExport"))
            Return Json(New With {.enabled = result}, JsonRequestBehavior.AllowGet)
        End Function

        <HttpGet()>
        Function GetDirectDepositExportFormat() As JsonResult
            ' The format option is returned as read, without conversion.
            Dim result = New CAREData.DatabaseUtilities(CType(CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection)).GetSystemOption("DirectDepositExportFormat")
            Return Json(New With {.format = result}, JsonRequestBehavior.AllowGet)
        End Function

        <HttpGet()>
        Function ShowDirectDepositExportForm() As ActionResult
            ' Like the other criteria forms, the view gets the user name through ViewData.
            ViewData("UserName") = User.Identity.Name
            Return View("DirectDepositExport")
        End Function
    End Class
End Namespace
