' Manages the setup list for program groups, and also offers a JSON lookup of an attendance sheet
' report format name. Before each action, OnActionExecuting builds the user's repositories,
' registers the primary repository and validator, and sets column widths and messages. It does not
' assign a CustomPropertyObjectName. BindModel binds the name, code, time sheet format id and
' three calculation-prevention flags. Delete reports validation failures through
' ProcessValidationErrors and DisplayNotice rather than letting them escape.
' GetAttendanceSheetReportFormatName relies on the repository created in OnActionExecuting, so it
' only works inside a normal action call.
Imports System.Data.Entity.Infrastructure
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

    Public Class ProgramGroupController
        Inherits EntityListController(Of ProgramGroup)

#Region "Declarations & Initialization"

        ''' <summary>
        ''' Created anew in OnActionExecuting. Delete and GetAttendanceSheetReportFormatName both
        ''' depend on it having been set.
        ''' </summary>
        Private ProgramGroupRepository As ProgramGroupRepository

#End Region

#Region "Action Results & Supporting Methods"

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            '' setup most addressing repositories
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ProgramGroupRepository = New CAREData.ProgramGroupRepository(CAREDataRepository.Entities, User.Identity.Name)

            '' setup primary repository for save processing of HTTP Post back data
            SetPrimaryRepository(ProgramGroupRepository)

            ' The validator belongs to the repository created just above, so this line must follow
            ' that construction.
            AddValidator(ProgramGroupRepository.ProgramGroupValidator)

            '' setup common columns display
            ViewData("SetupItem") = "ProgramGroup"
            ViewData("SetupItemDisplay") = "Program Group"
            ViewData("ActionButton_Width") = "7%"
            ViewData("Code_Width") = "7%"
            ViewData("Name_Width") = "25%"
            ViewData("TimeSheetFormat_Width") = "25%"
            ViewData("PreventPresentMonthCalculation_Width") = "9%"
            ViewData("PreventFutureMonthCalculation_Width") = "9%"
            ' The seven widths add up to 91% (7+7+25+25+9+9+9).
            ViewData("PreventPriorFiscalYearCalculation_Width") = "9%"


            '' setup system messages
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' Called after all of the setup so the base handler has the configured repository and
            ' view data.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, ByVal form As FormCollection) As Object

            Dim ProgramGroup As ProgramGroup
            ProgramGroup = CType(entityRecord, ProgramGroup)

            PropertyList.Add("Name")
            PropertyList.Add("Code")
            ' The format is bound by its id; its display name is fetched separately through
            ' GetAttendanceSheetReportFormatName.
            PropertyList.Add("TimeSheetReportFormatID")
            PropertyList.Add("PreventPresentMonthCalculation")
            PropertyList.Add("PreventFutureMonthCalculation")
            PropertyList.Add("PreventPriorFiscalYearCalculation")

            ' Binding is restricted to the six listed properties. On failure, ModelState holds the
            ' errors and entityRecord is returned.
            If TryUpdateModel(ProgramGroup, PropertyList.ToArray, form.ToValueProvider()) Then
                Return ProgramGroup
            Else
                Return entityRecord
            End If

        End Function

        Function Index() As ActionResult

            Return View()

        End Function

        ''' <summary>
        ''' Same flow as the other setup deletes: look up the record, then delete it, and turn a
        ''' ModelValidationException from either step into a view or a redirect with a notice.
        ''' </summary>
        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = Nothing) As ActionResult
            Dim entitytoDelete As ProgramGroup
            Dim exception As Exception
            Dim validationException As ModelValidationException

            SetClientSideValidations()
            ' An omitted parentId arrives as 0 (Integer Nothing) and is passed on as-is.
            ViewData("parentId") = parentId

            '-----
            '' find the object in the database
            '-----

            Try
                ' Only validation exceptions are handled; other failures from Find are not caught.
                entitytoDelete = RepositoryInterface.Find(id)

            Catch ex As ModelValidationException
                validationException = ex

                exception = validationException
                ProcessValidationErrors(exception, PrimaryRepository)

                validationException = exception

                '' suppress security validations, only the display of existing data is needed
                PrimaryRepository.SecurityValidations.CancelValidation = True


                ' With no record found, an empty new entity is displayed, and security validation
                ' has been cancelled beforehand for that display.
                Return View("Show", RepositoryInterface.New())

            End Try


            '-----
            '' delete the object
            '-----
            Try

                RepositoryInterface.Delete(entitytoDelete)

            Catch ex As ModelValidationException

                validationException = ex

                exception = validationException
                ProcessValidationErrors(exception, PrimaryRepository)

                validationException = exception
                ' Outside inline listing the user goes back to ListContent for the same parent.
                ' Inline, the kept record is shown again. Both paths show the validation message
                ' as a notice.
                If InlineStyleListing = False Then
                    '' if delete action was not done inline then re-list the items
                    DisplayNotice(validationException.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    '' if delete action was done inline then send back the current state of the data for display
                    DisplayNotice(validationException.Message)
                    Return View("Show", entitytoDelete)
                End If

            End Try

            ' Success is reported as bare text content.
            Return Content(DeleteSuccessMessage)

        End Function

#End Region

        ''' <summary>
        ''' Returns JSON of the form {name: ...} and is allowed over GET. A missing id, or a lookup
        ''' that finds nothing, yields an empty name. For example, FormatID = Nothing gives
        ''' {"name":""}.
        ''' </summary>
        Function GetAttendanceSheetReportFormatName(FormatID As Integer?) As JsonResult
            Dim FormatName As String = ""
            ' The repository is consulted only when an id was supplied.
            If FormatID.HasValue Then
                Dim forDropDown As AttendanceSheetReportFormatItem
                forDropDown = ProgramGroupRepository.GetAttendanceSheetReport(FormatID)
                ' The name falls back to the empty string when no format item is returned.
                FormatName = If(forDropDown IsNot Nothing, forDropDown.Name, "")
            End If
            ' AllowGet is needed because MVC refuses to return JSON to GET requests without it.
            Return Json(New With {.name = FormatName}, JsonRequestBehavior.AllowGet)
        End Function
    End Class

End Namespace
