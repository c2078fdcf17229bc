' Renders a section report named in a posted form as a downloadable PDF for previewing. The name
' is resolved by reflection inside the CareWeb namespace. The report is then bound to a data set
' from a template stored procedure, run, exported to memory and written straight to the response.
' If no usable report type matches, or the run or export throws, an HTML notice is written
' instead.
Imports System.IO
Namespace CAREWeb.Areas.Reports.Controllers
    Public Class PreviewReportController : Inherits ReportController

        ''' <summary>
        ''' Created per request in OnActionExecuting from the context and the signed-in user's name.
        ''' DisplayReport takes its database connection from it.
        ''' </summary>
        Private _CAREDataRepository As CAREData.CAREDataRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            Me.SetSecurityInformation("PreviewReport")
            Me._CAREDataRepository = New CAREData.CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)
            Me.SetPrimaryRepository(Me._CAREDataRepository)
        End Sub

        Function Index() As System.Web.Mvc.ActionResult
            Try
                Me.CAREDataRepository.CheckSecurityRightsReport()

                Return MyBase.View()
            Catch validationEx As CAREData.ModelValidation.ModelValidationException
                Me.ProcessValidationErrors(validationEx, Me.CAREDataRepository)
                Me.DisplayNotice(validationEx.Message)
                Return MyBase.View("Error")
            End Try
        End Function

        Sub DisplayReport(ByVal form As System.Web.Mvc.FormCollection)
            Dim ReportName As String = Me.FixDataType(form.Item("ReportName"))
            Dim ms As New MemoryStream()
            Dim Report As GrapeCity.ActiveReports.SectionReport
            ' The lookup ignores case and returns Nothing instead of throwing, so
            ' "initialsheetreport" resolves like "InitialSheetReport" and an unknown name reaches
            ' the not-found branch.
            Dim t As Type = Type.GetType("CareWeb." & ReportName, False, True)

            ' Only concrete SectionReport subclasses pass, so CreateInstance is never given an
            ' abstract or unrelated type. The type still needs a public parameterless constructor.
            If t IsNot Nothing AndAlso Not t.IsAbstract AndAlso GetType(GrapeCity.ActiveReports.SectionReport).IsAssignableFrom(t) Then

                Report = DirectCast(Activator.CreateInstance(t), GrapeCity.ActiveReports.SectionReport)

                Dim pdf As GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport = New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport()
                Dim DB As CAREData.DatabaseUtilities
                Dim DS As DataSet
                Dim parametersEntities = DirectCast(Me._CAREDataRepository.Entities, System.Data.Entity.Core.Objects.ObjectContext)
                Dim parameters(1) As SqlClient.SqlParameter

                DB = New CAREData.DatabaseUtilities(parametersEntities.Connection)

                ' The procedure receives report ID 1 and the requested name, and the report reads
                ' the result through the member "TableName".
                parameters(0) = New SqlClient.SqlParameter("@criReportID", 1)
                parameters(1) = New SqlClient.SqlParameter("@criReportName", ReportName)

                DS = DB.ExecuteProcedureReturnDataSet("srptTemporaryTemplate", parameters)

                Report.DataSource = DS
                Report.DataMember = "TableName"

                Try
                    Report.Run()

                    If pdf Is Nothing Then
                        pdf = New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport()
                    End If

                    ' The whole PDF is buffered in the memory stream and sent as one byte array
                    ' with an attachment header. Response.End then stops further output.
                    pdf.Export(Report.Document, ms)

                    ms.Position = 0
                    Response.ContentType = "application/pdf"
                    Response.AddHeader("content-disposition", "attachment;filename=Preview.pdf")
                    Response.BinaryWrite(ms.ToArray())
                    Response.End()

                Catch ex As Exception
                    Response.Write("Error found! Please check imported report script...  <br /><b>Note:</b> This preview will not work on the report that is already referencing some data fields from the datasource.")
                    Response.Write("<br />For the newly imported report, the most likely cause of error is the VB Script from Access is not commented out.")
                End Try

            Else
                ' The name is HTML-encoded before it is echoed, so submitted markup shows as text.
                Response.Write(Server.HtmlEncode(ReportName) & " not found! Go back and modify the report name...")
                Response.Write("<br /><b>Note: </b>This may also be the result of renaming the file without changing other places that are referencing the report.")
            End If

        End Sub

        Protected Function FixDataType(ByVal value As String) As String
            ' An empty or missing ReportName becomes "0", so the lookup seeks "CareWeb.0" and
            ' lands in the not-found branch.
            Return IIf(String.IsNullOrEmpty(value), "0", value)
        End Function


    End Class
End Namespace
