' Serves the setup screens for school track templates on the generic entity list controller, plus
' JSON endpoints used from the client. Before each action it builds repositories for the signed-in
' user, makes the template repository primary with its validator, and sets labels, column widths
' and success messages in view data. Only the Name property is bound from forms. The remaining
' actions list, fetch, search and link templates and school tracks through the template repository
' or its Entities set, returning JSON or the assignment view.
Imports CAREData
Imports System.Data.Entity
Imports System.Web.Mvc


Namespace CAREWeb.Areas.Setup.Controllers
    Public Class SchoolTrackTemplateController
        Inherits EntityListController(Of SchoolTrackTemplate)

        Private SchoolTrackTemplateRepository As SchoolTrackTemplateRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The JSON actions below all use SchoolTrackTemplateRepository, which is only assigned
            ' here, so they depend on this per-request setup for the current user.
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            SchoolTrackTemplateRepository = New CAREData.SchoolTrackTemplateRepository(CAREDataRepository.Entities, User.Identity.Name)
            SetPrimaryRepository(SchoolTrackTemplateRepository)

            CustomPropertyObjectName = "SetupSchoolTrackTemplateForm"

            AddValidator(SchoolTrackTemplateRepository.SchoolTrackTemplateValidator)

            'Set the label to use for parentRecords
            ViewData("SetupItem") = "SchoolTrackTemplate"
            ViewData("SetupItemDisplay") = "School Track Template"

            'Set Column Widths
            ViewData("ActionButton_Width") = "7%"
            ' The two widths add up to 94%: 7 + 87.
            ViewData("Name_Width") = "87%"

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers.Get("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
            Dim item = DirectCast(entityRecord, SchoolTrackTemplate)
            ' Name is the only field bound from the form.
            PropertyList.Add("Name")
            If TryUpdateModel(item, PropertyList.ToArray, form.ToValueProvider) Then
                Return item
            Else
                Return entityRecord
            End If
        End Function

        Function Index() As ActionResult
            Return View()
        End Function

        Public Function GetSchoolTrackTemplateListing() As JsonResult
            Dim listing As New Dictionary(Of String, String)
            ' Dictionary keys are the template IDs, so Add throws if the list returns the same ID
            ' twice. The result is sent as tracks mapping each id to its name.
            Dim items = SchoolTrackTemplateRepository.List(0)

            For Each item In items
                listing.Add(item.ID, item.Name)
            Next


            Return Json(New With {.tracks = listing}, JsonRequestBehavior.AllowGet)
        End Function

        Public Function GetSchoolTrackTemplate(ID As Integer) As JsonResult
            Dim item = SchoolTrackTemplateRepository.Find(ID)
            ' An unknown ID gives id 0 and an empty name instead of a null result. For example, if
            ' Find returns Nothing, the response is id 0 with name "".
            Return Json(New With {.id = If(item Is Nothing, 0, item.ID), .name = If(item Is Nothing, "", item.Name)}, JsonRequestBehavior.AllowGet)
        End Function

        Function Link(TemplateID As Integer, boolLink As Boolean, IDs As String) As JsonResult
            ' The link direction and the IDs text are passed through unchanged, and the JSON
            ' result is whatever MoveItem reports.
            Dim result As Boolean = SchoolTrackTemplateRepository.MoveItem(TemplateID, boolLink, IDs)
            Return Json(New With {.result = result}, JsonRequestBehavior.AllowGet)
        End Function

        Function VacationAndSchoolAssignment(parentId As Integer) As ActionResult
            ViewData("parentId") = parentId
            ' parentId is the template whose linked and not-linked school tracks fill the two
            ' lists of the assignment view.
            ViewData("Linked") = SchoolTrackTemplateRepository.TemplateSchoolTrack_lstLinked(parentId)
            ViewData("NonLinked") = SchoolTrackTemplateRepository.TemplateSchoolTrack_lstNonLinked(parentId)
            Return View()
        End Function

        Function SearchCriteria() As ActionResult
            Return View("SearchTrack")
        End Function

        Public Function Search(ID As Integer?, Name As String) As JsonResult
            ' A template matches when its ID equals the given one, when its name contains the
            ' given text, or when the text is empty. An empty Name therefore returns every
            ' template whatever ID is, and the rows are sorted by name.
            Dim listing = (From e In SchoolTrackTemplateRepository.Entities.SchoolTrackTemplates
                           Where e.ID = ID Or
                               e.Name.Contains(Name) Or
                               Name = ""
                           Select New With {.id = e.ID, .name = e.Name}).OrderBy(Function(e) e.name).ToList
            Dim result As Object = listing


            ' Results go out as data, a list of id and name pairs in name order.
            Return Json(New With {.data = result}, JsonRequestBehavior.AllowGet)
        End Function

    End Class
End Namespace
