' MVC controllers for the Setup area, each maintaining one lookup list (ethnicity, eligibility,
' document category, schedule status, race, division, zip code group, zip code group membership)
' by subclassing the generic EntityListController. On every request OnActionExecuting builds a
' data repository for the signed-in user, wraps its Entities in the type-specific repository,
' hands that to the base class as the primary repository together with its validator, and fills
' ViewData and the success messages. BindModel limits form binding to a short list of property
' names for that entity. Where Delete is overridden, it fetches the record and then deletes it,
' turning any ModelValidationException into a Show view, a redirect or a notice. Action methods
' depend on the fields and ViewData set in OnActionExecuting, so that setup must run before any
' action body.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

    ''' <summary>
    ''' Controller for the Ethnicity list; its Delete override is the pattern that the Race,
    ''' ScheduleStatus and Division controllers repeat line for line.
    ''' </summary>
    Public Class EthnicityController
        Inherits CAREWeb.EntityListController(Of Ethnicity)

        ''' <summary>
        ''' Type-specific repository, recreated in OnActionExecuting on every request, so it never
        ''' carries state from one request to the next.
        ''' </summary>
        Private EthnicityRepository As EthnicityRepository


#Region "Page Setup"
        ''' <summary>
        ''' Runs before every action: the repositories are built here, so no action method may be
        ''' called before this completes.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            ' A new CAREDataRepository is made per request from the shared context and tagged with
            ' the current user's name.
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' Built over CAREDataRepository.Entities, so the ethnicity repository and
            ' CAREDataRepository work on the same entity set and see each other's pending changes.
            EthnicityRepository = New EthnicityRepository(CAREDataRepository.Entities, User.Identity.Name)

            ' From here on the base members PrimaryRepository and RepositoryInterface, used in
            ' Delete, refer to this repository.
            SetPrimaryRepository(EthnicityRepository)
            CustomPropertyObjectName = "SetupForm" 'used to look up CustomPropertyAttributes

            ' The repository's own validator is registered, so base create/update handling can
            ' apply the same rules the repository checks.
            AddValidator(EthnicityRepository.EthnicityValidator)
            ' SetupItem is the key without spaces; SetupItemDisplay is the label shown to users,
            ' e.g. "DocumentCategory" versus "Document Category" in that controller.
            ViewData("SetupItem") = "Ethnicity"
            ViewData("SetupItemDisplay") = "Ethnicity"
            ' Column widths are CSS percentage strings; 7% + 7% + 80% leaves 6% of the table width
            ' for any other columns.
            ViewData("ActionButton_Width") = "7%"
            ViewData("Code_Width") = "7%"
            ViewData("Name_Width") = "80%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ' Raw header value; it is Nothing when the request carries no User-Agent header.
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' Called last so that whatever the base class does in this step already sees the
            ' repository, validator, ViewData and messages set above.
            MyBase.OnActionExecuting(filterContext)
        End Sub
        ''' <summary>
        ''' Copies only whitelisted form fields onto the given record. The implicit cast throws
        ''' InvalidCastException if entityRecord is not an Ethnicity.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim resultRecord As Ethnicity = entityRecord
            ' PropertyList is a base-class list of bindable names; any form field not added here
            ' is ignored by TryUpdateModel below.
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            ' TryUpdateModel records conversion or validation failures in ModelState instead of
            ' throwing, and returns False when any occur.
            If TryUpdateModel(resultRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return resultRecord
            Else
                ' resultRecord and entityRecord are the same instance, so both branches return the
                ' same object; a failed bind can only be seen through ModelState.
                Return entityRecord
            End If
        End Function
#End Region

#Region "Main Form"
        ''' <summary>
        ''' Renders the default Index view for this controller; no model is passed.
        ''' </summary>
        Function Index() As ActionResult
            Return View()
        End Function

#End Region

        ''' <summary>
        ''' Deletes by id in two guarded steps, fetch then delete, each catching only
        ''' ModelValidationException; any other exception propagates out of the action.
        ''' </summary>
        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult
            SetClientSideValidations()
            ' parentId is kept in ViewData so a Show view rendered on failure can still refer to
            ' the parent list; it is 0 when not supplied.
            ViewData("parentId") = parentId

            ' Attempt to fetch the object 
            Dim record As Ethnicity

            Try
                ' A ModelValidationException here means the record could not be fetched, so the
                ' delete step is never reached.
                record = RepositoryInterface.Find(id)

            Catch validationException As ModelValidationException
                ProcessValidationErrors(validationException, PrimaryRepository)

                ' Validation is cancelled before rendering so the blank record below is not itself
                ' rejected by the security checks.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ' A fresh blank record stands in for the one that could not be fetched, giving the
                ' Show view a non-null model.
                Return View("Show", RepositoryInterface.[New]())
            End Try

            ' Attempt to delete the object 
            Try
                ' Runs only after a successful fetch, so record is always assigned here.
                RepositoryInterface.Delete(record)

            Catch validationException As ModelValidationException
                ProcessValidationErrors(validationException, PrimaryRepository)


                ' With a non-inline listing the user goes back to the full list with a notice;
                ' with an inline listing the record is re-shown in place. Both paths show the same
                ' message.
                If InlineStyleListing = False Then
                    DisplayNotice(validationException.Message)
                    ' The anonymous object supplies parentId as a route value, so the list reloads
                    ' under the same parent, e.g. parentId=5 gives ListContent?parentId=5 unless a
                    ' route maps it into the path.
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                End If

                DisplayNotice(validationException.Message)
                Return View("Show", record)
            End Try
            ' Success returns plain text rather than a view, which suits a caller that loads the
            ' response into the page.
            Return Content(DeleteSuccessMessage)

        End Function
    End Class
    ''' <summary>
    ''' Same structure and behaviour as EthnicityController, for the Eligibility list.
    ''' </summary>
    Public Class EligibilityController
        Inherits CAREWeb.EntityListController(Of Eligibility)

        ''' <summary>
        ''' Also read directly in Delete, not only through the base members.
        ''' </summary>
        Private EligibilityRepository As EligibilityRepository


#Region "Page Setup"
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            EligibilityRepository = New EligibilityRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(EligibilityRepository)
            CustomPropertyObjectName = "SetupForm" 'used to look up CustomPropertyAttributes

            AddValidator(EligibilityRepository.EligibilityValidator)
            ViewData("SetupItem") = "Eligibility"
            ViewData("SetupItemDisplay") = "Eligibility"
            ViewData("ActionButton_Width") = "7%"
            ViewData("Code_Width") = "7%"
            ViewData("Name_Width") = "80%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim resultRecord As Eligibility = entityRecord
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            If TryUpdateModel(resultRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return resultRecord
            Else
                Return entityRecord
            End If
        End Function
#End Region

#Region "Main Form"
        Function Index() As ActionResult
            Return View()
        End Function

#End Region

        ''' <summary>
        ''' Identical flow to the Ethnicity Delete except for the delete call noted below.
        ''' </summary>
        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId

            ' Attempt to fetch the object 
            Dim record As Eligibility

            Try
                record = RepositoryInterface.Find(id)

            Catch validationException As ModelValidationException
                ProcessValidationErrors(validationException, PrimaryRepository)

                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View("Show", RepositoryInterface.[New]())
            End Try

            ' Attempt to delete the object 
            Try
                ' Calls the typed repository field directly; the other Delete overrides go through
                ' RepositoryInterface.
                EligibilityRepository.Delete(record)

            Catch validationException As ModelValidationException
                ProcessValidationErrors(validationException, PrimaryRepository)

                If InlineStyleListing = False Then
                    DisplayNotice(validationException.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                End If

                DisplayNotice(validationException.Message)
                Return View("Show", record)
            End Try
            Return Content(DeleteSuccessMessage)

        End Function
    End Class

    ''' <summary>
    ''' Setup and binding as for Ethnicity; this controller does not override Delete, so whatever
    ''' the base class defines applies to document categories.
    ''' </summary>
    Public Class DocumentCategoryController
        Inherits CAREWeb.EntityListController(Of DocumentCategory)

        Private DocumentCategoryRepository As DocumentCategoryRepository


#Region "Page Setup"
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' Shares CAREDataRepository.Entities, as in the other controllers.
            DocumentCategoryRepository = New DocumentCategoryRepository(CAREDataRepository.Entities, User.Identity.Name)
            SetPrimaryRepository(DocumentCategoryRepository)
            CustomPropertyObjectName = "SetupForm" 'used to look up CustomPropertyAttributes

            AddValidator(DocumentCategoryRepository.DocumentCategoryValidator)
            ViewData("SetupItem") = "DocumentCategory"
            ' Display label has a space while the SetupItem key has none.
            ViewData("SetupItemDisplay") = "Document Category"
            ViewData("ActionButton_Width") = "7%"
            ViewData("Code_Width") = "7%"
            ViewData("Name_Width") = "80%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim resultRecord As DocumentCategory = entityRecord
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            If TryUpdateModel(resultRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return resultRecord
            Else
                Return entityRecord
            End If
        End Function
#End Region

#Region "Main Form"
        Function Index() As ActionResult
            Return View()
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Setup, binding and Delete behave as in EthnicityController, for schedule statuses.
    ''' </summary>
    Public Class ScheduleStatusController
        Inherits CAREWeb.EntityListController(Of ScheduleStatus)

        Private ScheduleStatusRepository As ScheduleStatusRepository


#Region "Page Setup"
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ScheduleStatusRepository = New ScheduleStatusRepository(CAREDataRepository.Entities, User.Identity.Name)
            SetPrimaryRepository(ScheduleStatusRepository)
            CustomPropertyObjectName = "SetupForm" 'used to look up CustomPropertyAttributes

            AddValidator(ScheduleStatusRepository.ScheduleStatusValidator)
            ViewData("SetupItem") = "ScheduleStatus"
            ViewData("SetupItemDisplay") = "Schedule Status"
            ViewData("ActionButton_Width") = "7%"
            ViewData("Code_Width") = "7%"
            ViewData("Name_Width") = "80%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim resultRecord As ScheduleStatus = entityRecord
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            If TryUpdateModel(resultRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return resultRecord
            Else
                Return entityRecord
            End If
        End Function
#End Region

#Region "Main Form"
        Function Index() As ActionResult
            Return View()
        End Function

#End Region

        ''' <summary>
        ''' Fetch then delete, each with its own ModelValidationException handling, as in
        ''' EthnicityController.Delete.
        ''' </summary>
        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId

            ' Attempt to fetch the object 
            Dim record As ScheduleStatus

            Try
                record = RepositoryInterface.Find(id)

            Catch validationException As ModelValidationException
                ProcessValidationErrors(validationException, PrimaryRepository)

                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View("Show", RepositoryInterface.[New]())
            End Try

            ' Attempt to delete the object 
            Try
                RepositoryInterface.Delete(record)

            Catch validationException As ModelValidationException
                ProcessValidationErrors(validationException, PrimaryRepository)

                If InlineStyleListing = False Then
                    DisplayNotice(validationException.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                End If

                DisplayNotice(validationException.Message)
                Return View("Show", record)
            End Try
            Return Content(DeleteSuccessMessage)

        End Function
    End Class

    ''' <summary>
    ''' Same structure and Delete flow as EthnicityController, for the Race list.
    ''' </summary>
    Public Class RaceController
        Inherits CAREWeb.EntityListController(Of Race)

        Private RaceRepository As RaceRepository


#Region "Page Setup"
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            RaceRepository = New RaceRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(RaceRepository)
            CustomPropertyObjectName = "SetupForm" 'used to look up CustomPropertyAttributes

            AddValidator(RaceRepository.RaceValidator)
            ViewData("SetupItem") = "Race"
            ViewData("SetupItemDisplay") = "Race"
            ViewData("ActionButton_Width") = "7%"
            ViewData("Code_Width") = "7%"
            ViewData("Name_Width") = "80%"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim resultRecord As Race = entityRecord
            PropertyList.Add("Name")
            PropertyList.Add("Code")
            If TryUpdateModel(resultRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return resultRecord
            Else
                Return entityRecord
            End If
        End Function
#End Region

#Region "Main Form"
        Function Index() As ActionResult
            Return View()
        End Function

#End Region

        ''' <summary>
        ''' Fetch, then delete, then plain-text success, with the same failure responses as the
        ''' other overrides.
        ''' </summary>
        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId

            ' Attempt to fetch the object 
            Dim record As Race

            Try
                record = RepositoryInterface.Find(id)

            Catch validationException As ModelValidationException
                ProcessValidationErrors(validationException, PrimaryRepository)

                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View("Show", RepositoryInterface.[New]())
            End Try

            ' Attempt to delete the object 
            Try
                RepositoryInterface.Delete(record)

            Catch validationException As ModelValidationException
                ProcessValidationErrors(validationException, PrimaryRepository)

                If InlineStyleListing = False Then
                    DisplayNotice(validationException.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                End If

                DisplayNotice(validationException.Message)
                Return View("Show", record)
            End Try
            Return Content(DeleteSuccessMessage)

        End Function
    End Class
    ''' <summary>
    ''' Division setup differs from the generic lists: its own CustomPropertyObjectName,
    ''' division-specific messages, no column-width ViewData, and four bindable fields.
    ''' </summary>
    Public Class DivisionController
        Inherits CAREWeb.EntityListController(Of Division)

        Private DivisionRepository As DivisionRepository


#Region "Page Setup"
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            DivisionRepository = New DivisionRepository(CAREDataRepository.Entities, User.Identity.Name)
            SetPrimaryRepository(DivisionRepository)
            CustomPropertyObjectName = "SetupDivisionForm" 'used to look up CustomPropertyAttributes

            AddValidator(DivisionRepository.DivisionValidator)
            ViewData("SetupItem") = "Division"
            ViewData("SetupItemDisplay") = "Division"
            ' Messages name the division instead of the generic "entry" used elsewhere.
            CreateSuccessMessage = "The division was successfully created."
            DeleteSuccessMessage = "The division was successfully deleted."
            UpdateSuccessMessage = "The division was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub
        ''' <summary>
        ''' Binds four whitelisted properties; the cast throws InvalidCastException if entityRecord
        ''' is not a Division.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim resultRecord As Division = entityRecord
            PropertyList.Add("Name")
            PropertyList.Add("DivisionCode")
            ' ReferenceNumberRequired and Inactive are bound from the same form, so checkbox
            ' values reach them through TryUpdateModel's normal conversion.
            PropertyList.Add("ReferenceNumberRequired")
            PropertyList.Add("Inactive")

            If TryUpdateModel(resultRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return resultRecord
            Else
                Return entityRecord
            End If
        End Function
#End Region

#Region "Main Form"
        Function Index() As ActionResult
            Return View()
        End Function

#End Region

        ''' <summary>
        ''' Same two-step fetch and delete as the other overrides, for divisions.
        ''' </summary>
        Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId

            ' Attempt to fetch the object 
            Dim record As Division

            Try
                record = RepositoryInterface.Find(id)

            Catch validationException As ModelValidationException
                ProcessValidationErrors(validationException, PrimaryRepository)

                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View("Show", RepositoryInterface.[New]())
            End Try

            ' Attempt to delete the object 
            Try
                RepositoryInterface.Delete(record)

            Catch validationException As ModelValidationException
                ProcessValidationErrors(validationException, PrimaryRepository)

                If InlineStyleListing = False Then
                    DisplayNotice(validationException.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                End If

                DisplayNotice(validationException.Message)
                Return View("Show", record)
            End Try
            Return Content(DeleteSuccessMessage)

        End Function
    End Class

    ''' <summary>
    ''' Zip code group list; it neither assigns CustomPropertyObjectName nor sets column widths, so
    ''' base defaults apply, and it does not override Delete.
    ''' </summary>
    Public Class ZipCodeGroupController
        Inherits CAREWeb.EntityListController(Of ZipcodeGroup)

        Private ZipCodeGroupRepository As zipcodeGroupRepository

#Region "Page Setup"
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ZipCodeGroupRepository = New zipcodeGroupRepository(CAREDataRepository.Entities, User.Identity.Name)
            SetPrimaryRepository(ZipCodeGroupRepository)

            ' The validator is exposed under a lower-case name on this repository type.
            AddValidator(ZipCodeGroupRepository.zipcodeGroupValidator)
            ViewData("SetupItem") = "ZipCodeGroup"

            ViewData("SetupItemDisplay") = "Zip Code Group"
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub
        ''' <summary>
        ''' Binds only Name and Code onto the zip code group.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim resultRecord As ZipcodeGroup = entityRecord
            PropertyList.Add("Name")
            PropertyList.Add("Code")

            If TryUpdateModel(resultRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return resultRecord
            Else
                Return entityRecord
            End If
        End Function
#End Region

#Region "Main Form"
        Function Index() As ActionResult
            Return View()
        End Function

        ''' <summary>
        ''' JSON lookup of a report format's name by id, for client-side use.
        ''' </summary>
        Public Function GetAttendanceSheetReportFormatName(FormatID As Integer?) As JsonResult
            ' Starts empty so a missing id or an unknown format both yield an empty name rather
            ' than an error.
            Dim result As String = ""
            If FormatID.HasValue Then
                ' Only reached with a value; e.g. FormatID=Nothing skips this and the response is
                ' {"name":""}.
                Dim rpt As AttendanceSheetReportFormatItem = ZipCodeGroupRepository.GetAttendanceSheetReport(FormatID)
                If rpt IsNot Nothing Then
                    result = rpt.Name
                End If
            End If

            ' AllowGet is needed because MVC refuses JSON responses to GET requests by default.
            Return Json(New With {.name = result}, JsonRequestBehavior.AllowGet)
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Membership rows linking a zip code to a zip code group; no Delete override, so base
    ''' behaviour applies.
    ''' </summary>
    Public Class ZipCodeGroupZipCodeController
        Inherits CAREWeb.EntityListController(Of ZipcodeGroupZip)

        Private ZipCodeGroupZipRepository As zipcodeGroupzipcodeRepository


#Region "Page Setup"
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ZipCodeGroupZipRepository = New zipcodeGroupzipcodeRepository(CAREDataRepository.Entities, User.Identity.Name)
            SetPrimaryRepository(ZipCodeGroupZipRepository)
            CustomPropertyObjectName = "SetupZipCodeGroupZipForm" 'used to look up CustomPropertyAttributes

            AddValidator(ZipCodeGroupZipRepository.zipcodeGroupzipcodeValidator)
            ViewData("SetupItem") = "ZipCodeGroupZipCode"

            ViewData("SetupItemDisplay") = "Zip Code Group/Zip Code"
            ' The user name is exposed to the view here, which no other controller in this file
            ' does.
            ViewData("UserName") = User.Identity.Name

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub
        ''' <summary>
        ''' Binds the group id and zip code; the record's other properties are left untouched by the
        ''' form.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim resultRecord As ZipcodeGroupZip = entityRecord
            PropertyList.Add("ZipCodeGroupID")
            PropertyList.Add("ZipCode")

            If TryUpdateModel(resultRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return resultRecord
            Else
                Return entityRecord
            End If
        End Function
#End Region

#Region "Main Form"
        Function Index() As ActionResult
            Return View()
        End Function


#End Region

    End Class
End Namespace
