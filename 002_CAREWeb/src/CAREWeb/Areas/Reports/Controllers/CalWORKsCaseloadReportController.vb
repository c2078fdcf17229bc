' Serves the CalWORKs caseload report. It provides a criteria page, a summary report run through
' srptCalWORKsCaseload, a detail listing filtered by checked boxes, and editing of a header record
' looked up by id. OnActionExecuting runs before every action: it creates the header repository
' and registers the division, month and year validations that the actions rely on. Each report
' action fills base-class properties such as Report, StoredProcedureName, Parameters and FileName,
' then hands off to Preview. SetCriteria builds the month range and checkbox criteria shared by
' all three report actions. Header values saved through ModifyHeader and SaveHeader are read back
' by DisplayReport and passed on as additional parameters.
Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Reports.Controllers
    Public Class CalWORKsCaseloadReportController
        Inherits ReportController

        ''' <summary>
        ''' Recreated in OnActionExecuting for every action. DisplayReport looks a header up by the
        ''' selected DivisionID, and ModifyHeader and SaveHeader look it up by their id argument.
        ''' </summary>
        Private HeaderRepository As CalWORKsCaseloadReportHeaderRepository

        ''' <summary>
        ''' Actions to take before any other controller action executes
        ''' </summary>
        ''' <param name="filterContext"></param>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            'create repository
            HeaderRepository = CAREDataRepository.CalWORKsCaseloadReportHeaderRepository()
            ObjectName = "CalWORKsCaseloadReport"
            ' ObjectName is assigned before SetSecurityInformation is called, the same order used
            ' by the expiration report controller.
            SetSecurityInformation()
            'setup validation requirements
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("Month", "You must select a month."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("Year", "You must select a year."))
            ' This is published only after all three rules are added, so the client-side set
            ' includes each of them. SaveHeader later overwrites this entry for the header form.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            ViewData("programSource") = CAREDataRepository.GetSystemOption("ProgramSource")
        End Sub

        ''' <summary>
        ''' List the reports initial page
        ''' </summary>
        ''' <returns>View</returns>
        Function Index() As ActionResult
            Try
                ' A failed rights check arrives as a ModelValidationException, which sends the
                ' user to the Error view with a notice instead of the criteria page.
                CAREDataRepository.CheckSecurityRightsReport()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                'get all the notice information for the screen
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try

        End Function

        ''' <summary>
        ''' displays the report
        ''' </summary>
        ''' <param name="form">Form collection that has the criteria from the report that are used tho display the data</param>
        ''' <returns>Report using the Microsoft Report Viewer</returns>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim sqlParameters As New List(Of SqlParameter)

            'Get data from header
            Dim headquarteredCounty As String = ""
            Dim serviceCounty As String = ""
            Dim agencyName As String = ""
            Dim calWorksAnalyst As String = ""
            Dim vendorCode As String = ""

            ' When no header exists for the division, all five values stay empty strings, so the
            ' report still runs with blank header fields.
            Dim _header As CalWORKsCaseloadReportHeader = HeaderRepository.Find(form("DivisionID"))
            If _header IsNot Nothing Then
                headquarteredCounty = _header.HeadquarteredCounty
                serviceCounty = _header.ServiceCounty
                agencyName = _header.AgencyName
                calWorksAnalyst = _header.CalWORKsAnalyst
                vendorCode = _header.VendorCode
            End If

            ' These names carry an underscore prefix rather than '@'. They go to
            ' AdditionalParameters, kept apart from the stored procedure criteria that SetCriteria
            ' builds.
            sqlParameters.Add(New SqlParameter("_HeadQuarteredCounty", headquarteredCounty))
            sqlParameters.Add(New SqlParameter("_ServiceCounty", serviceCounty))
            sqlParameters.Add(New SqlParameter("_AgencyName", agencyName))
            sqlParameters.Add(New SqlParameter("_CalWorksAnalyst", calWorksAnalyst))
            sqlParameters.Add(New SqlParameter("_VendorCode", vendorCode))

            Report = New CalWORKsCaseloadReport()
            CriteriaData = form
            StoredProcedureName = "srptCalWORKsCaseload"
            Parameters = SetCriteria(form)
            AdditionalParameters = sqlParameters.ToArray()
            FileName = "CalWORKsCaseloadReport"
            Timeout = 5600
            RunOnReportServer = True

            If form("isExcelExport") IsNot Nothing Then
                Dim ExportParameters() As String

                ' FormCollection joins repeated values of one field with commas, so only the first
                ' posted value of isExcelExport decides the export mode.
                ExportParameters = form("isExcelExport").ToString().Split(",")

                ' A first value of 1 exports with True as the third argument and 2 with False; in
                ' both cases the value itself is passed on as the second argument.
                If ExportParameters(0) = 1 Then
                    Return Preview(True, ExportParameters(0), True)
                ElseIf ExportParameters(0) = 2 Then
                    Return Preview(True, ExportParameters(0), False)
                End If
            Else
                ' With no isExcelExport field at all, the report is previewed instead of exported.
                Return Preview(False, Nothing, False)
            End If

        End Function

        ''' <summary>
        ''' Builds the eight criteria shared by DisplayReport, DisplayDetailReport and
        ''' ExportDetailReport, spanning one whole calendar month. For example, Month 2 gives a
        ''' start of the first of February in the chosen Year and a stop of LastDayOfMonth of that
        ''' date. An empty DivisionID or DataSource falls back to 0, and each checkbox goes through
        ''' GetCheckboxValue.
        ''' </summary>
        Function SetCriteria(form As FormCollection) As SqlParameter()
            Return New SqlParameter() {
                                       New SqlParameter("@criStartDate", DateSerial(form("Year"), form("Month"), 1)),
                                       New SqlParameter("@criStopDate", LastDayOfMonth(DateSerial(form("Year"), form("Month"), 1))),
                                       New SqlParameter("@criDivisionID", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DivisionID"), SqlDbType.Int), 0)),
                                       New SqlParameter("@criIncludeChildrenOnLOA", Utilities.GetCheckboxValue(form("IncludeChildrenOnLOA"))),
                                       New SqlParameter("@criLimitByChildTermDate", Utilities.GetCheckboxValue(form("LimitByChildTermDate"))),
                                       New SqlParameter("@criLimitByFamilyTermDate", Utilities.GetCheckboxValue(form("LimitByFamilyTermDate"))),
                                       New SqlParameter("@criRequireActiveSchedule", Utilities.GetCheckboxValue(form("RequireActiveSchedule"))),
                                       New SqlParameter("@criDataSource", Utilities.DefaultIfEmpty(Utilities.FixDataType(form("DataSource"), SqlDbType.Int), 0))
                                       }
        End Function

        Function DisplayDetailReport(ByVal form As FormCollection) As ActionResult


            ' Names of child families to return
            Dim rptParams As SqlParameter() = SetCriteria(form)
            ' SetCriteria returns eight elements, so n is 7. ReDim Preserve then adds index 8 for
            ' @criBoxes and keeps the existing parameters.
            Dim n As Integer = UBound(rptParams)
            ReDim Preserve rptParams(n + 1) 'increase array size by one
            Dim Boxes As String = ""

            ' Every checked DetailCheck<suffix> box adds its suffix wrapped in its own commas.
            ' Checking DetailCheck3 and DetailCheck10 gives ',3,,10,', so each value is delimited
            ' on both sides. With nothing checked the string stays empty, and the order follows
            ' the form's key order.
            For Each element In form.Keys()
                If Left(element, 11) = "DetailCheck" Then
                    If Utilities.GetCheckboxValue(form.Item(element)) Then
                        ' 11 is the length of 'DetailCheck', so Right keeps everything after that
                        ' prefix.
                        Boxes = Boxes & "," & Right(element, Len(element) - 11) & ","
                    End If
                End If
            Next
            rptParams(n + 1) = New SqlParameter("@criBoxes", Boxes)
            ' Names of child families to return

            Report = New CalWORKsCaseloadReport_DetailListing()
            CriteriaData = form
            StoredProcedureName = "srptCalWORKsCaseload_DetailListing"
            Parameters = rptParams
            FileName = "CalWORKsCaseloadDetailListingReport"

            Timeout = 5600
            RunOnReportServer = True
            ' This action only previews; exporting the same listing goes through
            ' ExportDetailReport.
            Return Preview(False, Nothing, False)
        End Function

        <AcceptVerbs(HttpVerbs.Post)>
        Function ExportDetailReport(ByVal form As FormCollection) As ActionResult


            Dim rptParams As SqlParameter() = SetCriteria(form)
            Dim n As Integer = UBound(rptParams)
            ReDim Preserve rptParams(n + 1) 'increase array size by one
            Dim Boxes As String = ""

            For Each element In form.Keys()
                If Left(element, 11) = "DetailCheck" Then
                    If Utilities.GetCheckboxValue(form.Item(element)) Then
                        Boxes = Boxes & "," & Right(element, Len(element) - 11) & ","
                    End If
                End If
            Next
            rptParams(n + 1) = New SqlParameter("@criBoxes", Boxes)
            ' Names of child families to return

            Report = New CalWORKsCaseloadReport_DetailListing()
            CriteriaData = form
            StoredProcedureName = "srptCalWORKsCaseload_DetailListing"
            RunOnReportServer = True
            Parameters = rptParams
            FileName = "CalWORKsCaseloadDetailListingReport"
            Return Preview(True, 1, False)
        End Function

    ''' <summary>
    ''' Prepares the Detail view. Every posted criterion is copied into ViewData so the view has the
    ''' same selections, and 24 month labels are generated starting at the selected month.
    ''' </summary>
    Function DetailListing(ByVal form As FormCollection) As ActionResult
            'save all the selections to the ViewData
            For Each item In form.Keys
                ViewData(item) = form.Item(item)
            Next
            For n As Integer = 0 To 23

                ' Month + n wraps every 12 steps, and a remainder of 0 stands for December. For
                ' Month 11, n=0 gives 11, n=1 gives 0 (shown as 12) and n=2 gives 1, so the labels
                ' run through months 11, 12 and 1 as abbreviated names. CInt fails if Month is
                ' missing or not numeric.
                Dim d As Integer = (CInt(form("Month")) + n) Mod 12

                'assign a month name to the labels
                If d = 0 Then
                    ViewData("lblRow6Month" & n) = MonthName(12, True)
                Else
                    ViewData("lblRow6Month" & n) = MonthName((CInt(form("Month")) + n) Mod 12, True)
                End If
            Next n
            Return View("Detail")
        End Function

        ''' <summary>
        ''' Returns report header information
        ''' </summary>
        ''' <param name="id">Identifier</param>
        ''' <returns>Header information</returns>
        Function ModifyHeader(ByVal id As Integer) As ActionResult
            Try
                Dim header = HeaderRepository.Find(id)
                If IsNothing(header) Then
                    header = HeaderRepository.[New](id)
                End If

                Return View("Header", header)
            Catch ex As Exception
                ' Any failure shows an empty header form with the error message, not an error page.
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New CalWORKsCaseloadReportHeader)
            End Try
        End Function

        ''' <summary>
        ''' Saves the Report Header
        ''' </summary>
        ''' <returns>true if the Header was saved successfully, false otherwise</returns>
        Function SaveHeader(ByVal id As Long, formData As FormCollection) As ActionResult

            Dim header As CalWORKsCaseloadReportHeader
            Dim isNew As Boolean = False
            Dim validations As New List(Of ModelValidation.ValidationBase)
            ' This replaces the criteria validations published in OnActionExecuting with an empty
            ' list, so the header form gets no client-side rules for DivisionID, Month or Year.
            ViewData("ClientSideValidations") = validations

            Try


                ' CInt throws an OverflowException for an id beyond Integer range, and the general
                ' Catch below turns that into an empty header form showing the message.
                header = HeaderRepository.Find(CInt(id))
                If IsNothing(header) Then
                    header = HeaderRepository.[New](CInt(id))
                    ' isNew later decides between Create and Update, once the form data has been
                    ' applied.
                    isNew = True
                End If

            Catch ex As ModelValidation.ModelValidationException
                ' A validation failure during lookup shows a blank header rather than a partly
                ' loaded one.
                ProcessValidationErrors(ex, HeaderRepository)
                Return View("Header", New CalWORKsCaseloadReportHeader)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Header", New CalWORKsCaseloadReportHeader)
            End Try

            ' The form data is applied before anything is written. If binding fails, nothing is
            ' saved and the form is redisplayed with the model error.
            If (UpdateHeaderInformation(formData, header)) Then
                Try
                    If isNew Then
                        HeaderRepository.Create(header)
                    Else
                        HeaderRepository.Update(header)
                    End If
                    Return View("Header", header)

                Catch ex As ModelValidation.ModelValidationException
                    ProcessValidationErrors(ex, HeaderRepository)
                    Return View("Header", header)
                Catch ex As Exception
                    ViewData("ErrorSummary") = ex.Message
                    Return View("Header", header)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")
                Return View("Header", header)
            End If

        End Function

        ''' <summary>
        ''' Populates the Header model based on form data
        ''' </summary>
        ''' <param name="formData">Form Collection with view data</param>
        ''' <param name="headerRecord">Header to be updated</param>
        ''' <returns>true if the header was successfully updated from the formData, false otherwise</returns>
        Private Function UpdateHeaderInformation(ByVal formData As FormCollection, ByRef headerRecord As CalWORKsCaseloadReportHeader) As Boolean
            ' Only these five properties are bound from the form, so any other properties keep the
            ' values that Find or New gave them. The function returns False when model binding
            ' leaves errors.
            Return TryUpdateModel(headerRecord, {"HeadquarteredCounty", "ServiceCounty", "AgencyName", "CalWORKsAnalyst", "VendorCode"}, formData.ToValueProvider)
        End Function

    End Class
End Namespace
