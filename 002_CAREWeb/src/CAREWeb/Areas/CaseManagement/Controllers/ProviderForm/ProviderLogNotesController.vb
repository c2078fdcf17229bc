' Serves a provider's log notes through the inherited list-controller actions, plus extra
' endpoints for searching, paging, marking a note viewed and copying a note to family notes.
' OnActionExecuting resolves the provider id, builds a note repository scoped to that provider,
' and also puts the user's rights for two related sub-forms into ViewData. The search actions run
' ListByQuery on that repository and wrap the result in a PaginatedList. They also set a
' specialist-user flag from a provider repository that is created lazily when first needed.
Imports System.Web.Mvc
Imports CaseManagementCareWebChild.Areas.CaseManagement.Controllers
Imports CAREData
Imports System.Math
Imports CAREData.ModelValidation
Imports CAREWeb.Helpers
Imports CAREWeb.Utilities
Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
    ''' <summary>
    ''' Turns off ASP.NET request validation for this controller, so posted note text that contains
    ''' markup is not rejected before binding.
    ''' </summary>
    <ValidateInput(False)>
    Public Class ProviderLogNotesController
        Inherits EntityListController(Of ProviderLog)

        Private ProviderLogNotesRepository As ProviderLogNotesRepository
        Private ProviderRepository As ProviderRepository


        ''' <summary>
        ''' Page size passed to PaginatedList for the search results.
        ''' </summary>
        Private Const pageSize As Integer = 20

        ''' <summary>
        ''' The provider id lookup order here is route "id", query "id", query "parentid", then
        ''' route "parentid". The first non-zero value is used.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

            Dim ProviderId As Integer = filterContext.RouteData.Values("id")
            If ProviderId = 0 Then
                ProviderId = filterContext.HttpContext.Request.QueryString("id")
            End If

            ' If they launched the subform by clicking on the Add button on the main form then the value comes in as "parentId"
            If ProviderId = 0 Then
                ProviderId = filterContext.HttpContext.Request.QueryString("parentid")
            End If

            ' If Ajax Read then the value comes in as "parentId"
            If ProviderId = 0 Then
                ProviderId = filterContext.RouteData.Values("parentid")
            End If

            ProviderLogNotesRepository = CAREDataRepository.ProviderLogNotesRepository(ProviderId)
            SetPrimaryRepository(ProviderLogNotesRepository)

            CustomPropertyObjectName = "ProviderLogForm"
            AddValidator(ProviderLogNotesRepository.ProviderLogNotesValidator)

            CreateSuccessMessage = "The log note was successfully created."
            DeleteSuccessMessage = "The log note was successfully deleted."
            UpdateSuccessMessage = "The log note was successfully updated."

            Dim subFormIDs As New List(Of String)
            subFormIDs.Add("ProviderLogNotesForm_SMS")
            subFormIDs.Add("FamilyNotesForm")
            ' Looks up the user's object rights for the SMS notes sub-form and the family notes
            ' form in one call, so the views can decide what to show.
            Dim SubFormSecurity = CAREDataRepository.SecurityRepository.FindAllObjectRights(subFormIDs)
            ViewData("SubFormSecurity") = SubFormSecurity

            MyBase.OnActionExecuting(filterContext)

        End Sub
        ''' <summary>
        ''' Binds only the listed note fields from the form. A new id is assigned only when binding
        ''' succeeds and the note has none yet.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim providerNote = CType(entityRecord, ProviderLog)

            PropertyList.Add("ProviderID")
            PropertyList.Add("ProviderNoteTypeID")
            PropertyList.Add("LogNotes")
            PropertyList.Add("Viewed")
            PropertyList.Add("LogDate")

            If TryUpdateModel(providerNote, PropertyList.ToArray(), form.ToValueProvider()) Then

                'The ID is assigned along with Case Notes as well
                'so for UPDATE to work the ID must be set first
                If providerNote.ID = 0 Then
                    providerNote.ID = GetNextID("ProviderLogID")
                End If

                Return providerNote
            End If
            Return entityRecord
        End Function
        Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult

            Return MyBase.Create(form, parentId)

        End Function

        ''' <summary>
        ''' Marks a single note viewed or unviewed, saves it, and echoes back the stored flag.
        ''' DenyGet makes the JSON result refuse GET requests.
        ''' </summary>
        <HttpPost>
        Function UpdateMessageViewStatus(ByVal id As Integer, ByVal viewed As Boolean) As JsonResult
            Dim providerLogNote As ProviderLog = ProviderLogNotesRepository.Find(id)
            providerLogNote.Viewed = viewed
            ProviderLogNotesRepository.Update(providerLogNote)
            Return Json(New With {.viewed = viewed}, JsonRequestBehavior.DenyGet)
        End Function

        ''' <summary>
        ''' Only records the parent and query for the List view; the rows themselves come from the
        ''' ListContent actions.
        ''' </summary>
        Function ListBySearchQuery(Optional ByVal parentId As Integer = 0, Optional ByVal query() As String = Nothing) As ActionResult

            ViewData("parentId") = parentId

            ViewData("query") = query
            Return View("List")
        End Function

        Function ListContentBySearchQuery(Optional ByVal parentId As Integer = 0, Optional ByVal query As String = Nothing) As ActionResult
            ViewData("parentId") = parentId

            ' The view receives the query split on commas. For example, "smith,call" becomes
            ' {"smith","call"}, and an empty query becomes a single empty string.
            ViewData("query") = If(query, String.Empty).Split(",")

            ' The provider repository is created on first use with id 0. It is only needed here
            ' for the specialist-user check on the parent provider.
            If ProviderRepository Is Nothing Then
                ProviderRepository = CAREDataRepository.ProviderRepository(0)
            End If

            ViewData("IsSpecialistUser") = ProviderRepository.IsSpecialistUser(parentId)


            Try

                Dim recordCount As New Integer?(0)
                Dim modelItems = ProviderLogNotesRepository.ListByQuery(parentId, query)
                If modelItems IsNot Nothing Then recordCount = modelItems.Count
                'Return the view with the model created based on the query parameters
                Dim model = New PaginatedList(Of ProviderLog)(modelItems.AsQueryable, "ProviderLogNotesSummary", 1, pageSize, 9, "ProviderLogNotes", "ListContentPage", New With {.Page = -1, .parentID = parentId, .query = query}, True, recordCount)
                Return View("ListContent", model)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                Return View("ListContent", New List(Of ProviderLog))
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("ListContent", New List(Of ProviderLog))
            End Try
        End Function
        ''' <summary>
        ''' Same query and model as ListContentBySearchQuery, except that the page number comes from
        ''' the request instead of being fixed at 1.
        ''' </summary>
        Function ListContentPage(ByVal Page As Integer?, ByVal parentId As Integer, Optional ByVal query As String = Nothing) As ActionResult
            If ProviderRepository Is Nothing Then
                ProviderRepository = CAREDataRepository.ProviderRepository(0)
            End If
            ViewData("IsSpecialistUser") = ProviderRepository.IsSpecialistUser(parentId)

            Dim start As Integer? = Page * 10
            Dim recordCount As New Integer?(0)
            ' Lists the notes of the provider that the search query finds, as the search's first page does.
            Dim modelItems = ProviderLogNotesRepository.ListByQuery(parentId, query)
            If modelItems IsNot Nothing Then recordCount = modelItems.Count
            Dim model = New PaginatedList(Of ProviderLog)(modelItems.AsQueryable, "ProviderLogNotesSummary", Page, pageSize, 9, "ProviderLogNotes", "ListContentPage", New With {.Page = -1, .parentID = parentId, .query = query}, True, recordCount)

            Return View("ListContent", model)
        End Function
        ''' <summary>
        ''' Copies the note text and date onto the given family's notes and returns the new note id
        ''' as JSON.
        ''' </summary>
        Public Function CopyToFamilyNotes(ByVal ID As Integer, ByVal FamilyID As Integer, ByVal LogDate As Date, ByVal LogNotes As String) As JsonResult
            Dim noteId As Integer = ProviderLogNotesRepository.CopyToFamilyNotes(ID, FamilyID, LogDate, LogNotes)
            Return Json(New With {.result = noteId}, JsonRequestBehavior.DenyGet)
        End Function
        ''' <summary>
        ''' Loads one log note and renders it with the action's default view.
        ''' </summary>
        Public Function CopyCriteria(Id As Integer) As ActionResult
            Dim log As ProviderLog = ProviderLogNotesRepository.Find(Id)
            Return View(log)
        End Function
    End Class

End Namespace
