Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports CAREData.CAREDataRepository
Imports System.Data.SqlClient

Namespace CAREWeb.Areas.Reports.Controllers

    ''' <summary>
    ''' Cash receipt register report, run either in the standard layout sorted by family or program,
    ''' in an exceptions variant or in the MimeNo layout. Every entry point filters by division
    ''' and user.
    ''' </summary>
    Public Class CashReceiptRegisterReportController
        Inherits ReportController

        ''' <summary>
        ''' Do some additional processing before the action, setup
        ''' any necessary properties
        ''' </summary>
        ''' <param name="filterContext">The request context</param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ' Set the object name for use by the interface when applying column formatting
            Me.ObjectName = "CashReceiptEntryForm"

            ' Set the read and write security for this report
            Me.SetSecurityInformation()

            ' setup client-side validations
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        Function DisplayReport(form As FormCollection) As ActionResult

            ' setup the parameters
            Dim list As New List(Of SqlParameter)
            ' The 0 handed to DefaultIfEmpty is the value sent when the form leaves the division
            ' empty.
            list.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), Utilities.GetTypeCode.Int64), 0)))
            list.Add(New SqlParameter("@criUserID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("UserID"), Utilities.GetTypeCode.Int64), 0)))

            'Do different processing if MimeNo format chosen
            If (form("Format") = 0) Or (form("Format") = 2) Then

                ' set the report object to the ActiveReport object to use
                Select Case form("SortBy")
                    Case 1
                        Report = New CashReceiptRegisterReport_Family
                    Case 2
                        Report = New CashReceiptRegisterReport_Program
                    ' A SortBy other than 1 or 2 gets the family layout, the same as 1.
                    Case Else
                        Report = New CashReceiptRegisterReport_Family
                End Select

                ' Only the standard procedure receives @criSortBy. The MimeNo branch sends just
                ' division and user.
                list.Add(New SqlParameter("@criSortBy", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("SortBy"), Utilities.GetTypeCode.Int64), 0)))
                StoredProcedureName = "srptCashReceiptRegister"
            Else
                ' Any Format other than 0 or 2 lands here. SortBy is then ignored for both the
                ' layout and the parameters.
                Report = New CashReceiptRegisterReport_Family_MimeNo
                StoredProcedureName = "srptCashReceiptRegister_MimeNo"
            End If

            'build additional parameters list
            Dim addl As New List(Of SqlParameter)
            ' These report values travel in AdditionalParameters, kept apart from the procedure's
            ' @cri parameters in Parameters. The exceptions action sets this flag to True.
            addl.Add(New SqlParameter("_IsExceptionReport", False))
            ' Only this action passes the posting user name. The exceptions variant sends none.
            addl.Add(New SqlParameter("_PostingUserName", form("PostingUserName")))
            AdditionalParameters = addl.ToArray()

            ' set up the report
            CriteriaData = form
            Me.Parameters = list.ToArray()

            ' set up the filename
            Me.FileName = "CashReceiptRegisterReport"

            'Return the created report
            Return Me.Preview()

        End Function


        ''' <summary>
        ''' This action always uses the standard layouts, with no Format check. SortBy picks the
        ''' layout but is not sent to the procedure.
        ''' </summary>
        Function DisplayReportExceptions(form As FormCollection) As ActionResult

            ' setup the parameters for the adHoc report
            Dim list As New List(Of SqlParameter)
            list.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), Utilities.GetTypeCode.Int64), 0)))
            list.Add(New SqlParameter("@criUserID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("UserID"), Utilities.GetTypeCode.Int64), 0)))

            ' set the report object to the ActiveReport object to use
            Select Case form("SortBy")
                Case 1
                    Report = New CashReceiptRegisterReport_Family
                Case 2
                    Report = New CashReceiptRegisterReport_Program
                Case Else
                    Report = New CashReceiptRegisterReport_Family
            End Select

            'build additional parameters list
            Dim addl As New List(Of SqlParameter)
            addl.Add(New SqlParameter("_IsExceptionReport", True))
            AdditionalParameters = addl.ToArray()

            ' set up the report
            ' set the stored procedure to execute
            StoredProcedureName = "srptCashReceiptRegisterExceptions"
            CriteriaData = form
            Me.Parameters = list.ToArray()

            ' set up the filename
            Me.FileName = "CashReceiptRegisterReport"

            ' render the report
            Return Me.Preview()

        End Function



        ''' <summary>
        ''' This action only checks the standard procedure, with division and user alone. It does
        ''' not tell whether the MimeNo or exceptions procedures would return rows.
        ''' </summary>
        <AcceptVerbs(HttpVerbs.Post)>
        Function HasData(form As FormCollection) As Boolean

            ' setup the parameters
            Dim list As New List(Of SqlParameter)
            ' The query runs on the same connection the repository's entity context holds.
            Dim conn As System.Data.Entity.Core.EntityClient.EntityConnection = CAREDataRepository.Entities.Connection
            Dim db As CAREData.DatabaseUtilities = New CAREData.DatabaseUtilities(conn)
            list.Add(New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), Utilities.GetTypeCode.Int64), 0)))
            list.Add(New SqlParameter("@criUserID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("UserID"), Utilities.GetTypeCode.Int64), 0)))

            ' get the dataset from the stored procedure
            Dim ds As DataSet = db.ExecuteProcedureReturnDataSet("srptCashReceiptRegister", list.ToArray())

            ' return whether everything is there or not
            Return ds.Tables(0).Rows.Count > 0

        End Function

    End Class


End Namespace
