' Serves a family's employment records: paged listing, add and create, show and update, plus a
' JSON employer lookup. OnActionExecuting scopes the repositories to the family id in parentId and
' configures the base list controller's repository, validator and messages. It also loads security
' rights for the employment and schedule forms. The three list actions each fetch the family's
' full list and wrap it in a PaginatedList. Create and Update adjust form fields before delegating
' to the base class, and ReturnParentTypes supplies the parent choices shown in the form.
Imports CAREData
Imports System.Web.Mvc
Imports CAREWeb.Helpers
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.CaseManagement.Controllers.FamilyEmploymentController

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class FamilyEmploymentController
        Inherits EntityListController(Of FamilyEmployment)

        Private FamilyEmploymentRepository As FamilyEmploymentRepository
        Private FamilyNeedStatusRepository As FamilyNeedStatusRepository
        Private FamilyRepository As FamilyRepository

        ''' <summary>
        ''' Rows per page for every PaginatedList built in this controller.
        ''' </summary>
        Const pageSize As Integer = 10

        Public Class ParentType
            Public Property ID As String
            Public Property Text As String
        End Class

        ''' <summary>
        ''' Option item for the parent dropdown; ReturnParentTypes gives ID 1 to the primary parent
        ''' and 0 to the secondary.
        ''' </summary>
        Public Class Parent
            Public Property ID As Byte
            Public Property Text As String
        End Class

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            'Gather parent and primary keys
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

            ' Only parentId is consulted, first from the route, then from the query string; it
            ' stays 0 when neither supplies a value.
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")
            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("parentId")

            ' Both repositories are created for this family, so later List and Find calls operate
            ' within that parent.
            FamilyEmploymentRepository = CAREDataRepository.FamilyEmploymentRepository(parentId)
            FamilyNeedStatusRepository = CAREDataRepository.FamilyNeedStatusRepository(parentId)

            SetPrimaryRepository(FamilyEmploymentRepository)
            CustomPropertyObjectName = "FamilyEmploymentForm"
            AddValidator(FamilyEmploymentRepository.FamilyEmploymentValidations)
            InlineStyleListing = False
            CreateSuccessMessage = "The family employment record was successfully created."
            DeleteSuccessMessage = "The family employment record was successfully deleted."
            UpdateSuccessMessage = "The family employment record was successfully updated."

            Dim forms As New List(Of String)
            forms.Add("FamilyEmploymentForm")
            forms.Add("FamilyEmploymentScheduleForm")

            ' Rights for both form names are fetched in one call and handed to the views through
            ' ViewData("FormSecurity").
            Dim _formSecurity As Dictionary(Of String, SecurityRight) = CAREDataRepository.SecurityRepository.FindAllObjectRights(forms)
            ViewData("FormSecurity") = _formSecurity

            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim entity = DirectCast(entityRecord, FamilyEmployment)

            ' Appends fourteen property names to PropertyList; TryUpdateModel below binds only
            ' names in that list from the posted form.
            PropertyList.Add("FamilyID")
            PropertyList.Add("FamilyNeedStatusID")
            PropertyList.Add("EmploymentID")
            PropertyList.Add("ParentType")
            PropertyList.Add("IndustryTypeID")
            PropertyList.Add("CompanyName")
            PropertyList.Add("Address1")
            PropertyList.Add("Address2")
            PropertyList.Add("City")
            PropertyList.Add("State")
            PropertyList.Add("ZipCode")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            PropertyList.Add("Notes")

            If TryUpdateModel(entity, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return entity
            Else
                Return entityRecord
            End If
        End Function

        Public Overrides Function List(Optional ByVal parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            Dim totalRows As Integer? = 0
            ' totalRows holds the full count, not one page; for 23 records it is 23, and the
            ' PaginatedList starts at page 1 with pageSize 10.
            Dim modelList As List(Of FamilyEmployment) = FamilyEmploymentRepository.List(parentId)
            If modelList IsNot Nothing Then
                totalRows = modelList.Count
            End If
            ' The route values carry sourceId -1 and the parentId, so paging links to
            ' ListContentPage keep the same family.
            Dim model = New PaginatedList(Of FamilyEmployment)(modelList.AsQueryable, "FamilyEmploymentNotesSummary", 1, pageSize, 9, "FamilyEmployment", "ListContentPage", New With {.sourceId = -1, .parentId = parentId}, True, totalRows)
            Return View(model)

        End Function

        ''' <summary>
        ''' Same model as List, but rendered as the ListContent partial; on failure the errors are
        ''' processed and the view receives an empty plain List instead of a PaginatedList.
        ''' </summary>
        Public Overrides Function ListContent(Optional ByVal parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId

            Dim modelList As List(Of FamilyEmployment) = Nothing

            Try
                Dim totalRows As Integer? = 0
                modelList = FamilyEmploymentRepository.List(parentId)
                If modelList IsNot Nothing Then
                    totalRows = modelList.Count
                End If
                Dim model = New PaginatedList(Of FamilyEmployment)(modelList.AsQueryable, "FamilyEmploymentNotesSummary", 1, pageSize, 9, "FamilyEmployment", "ListContentPage", New With {.sourceId = -1, .parentId = parentId}, True, totalRows)

                Return View("ListContent", model)
            Catch ex As ModelValidationException
                ' Validation errors are attached through the primary repository, while other
                ' exceptions go to ProcessSystemError; both fall through to render an empty list.
                ProcessValidationErrors(ex, PrimaryRepository)
                modelList = New List(Of FamilyEmployment)
            Catch ex As Exception
                ProcessSystemError(ex)
                modelList = New List(Of FamilyEmployment)
            End Try

            Return View("ListContent", modelList)
        End Function

        ''' <summary>
        ''' Reached through the "ListContentPage" action named in each PaginatedList; it reloads the
        ''' full list and asks for the requested Page.
        ''' </summary>
        Function ListContentPage(ByVal Page As Integer?, ByVal parentId As Integer) As ActionResult

            Dim totalRows As Integer? = 0

            Dim modelList As List(Of FamilyEmployment) = FamilyEmploymentRepository.List(parentId)
            If modelList IsNot Nothing Then
                totalRows = modelList.Count
            End If
            Dim paginatedList = New PaginatedList(Of FamilyEmployment)(modelList.AsQueryable, "FamilyEmploymentNotesSummary", Page, pageSize, 9, "FamilyEmployment", "ListContentPage", New With {.sourceId = -1, .parentId = parentId}, True, totalRows)
            Return View("ListContent", paginatedList)
        End Function

        ' GET: Add Employment
        Public Function AddEmployment(Optional ByVal parentId As Integer = 0, Optional ByVal FamilyNeedStatusID As Integer = 0, Optional ByVal StartDate As DateTime = Nothing, Optional ByVal StopDate As DateTime = Nothing, Optional ByVal CallerForm As String = Nothing) As ActionResult
            ' Prepares the add form: the parent dropdown, industry choices, client-side validation
            ' rules and the CallerForm, which is kept for the view.
            ViewData("Mode") = "AddEmployment"
            ViewData("ParentTypes") = ReturnParentTypes(parentId)
            ViewData("IndustryType") = FamilyEmploymentRepository.FamilyIndustries
            ViewData("FamilyID") = parentId
            SetClientSideValidations()

            ViewData("parentId") = parentId
            ViewData("CallerForm") = CallerForm

            Dim model As FamilyEmployment
            ' The need status is looked up before the Try, so an exception from Find is not
            ' handled by the catch below.
            Dim familyNeed As FamilyNeedStatus = FamilyNeedStatusRepository.Find(FamilyNeedStatusID)
            Try
                model = FamilyEmploymentRepository.[New]()
                model.FamilyNeedStatusID = FamilyNeedStatusID

                If familyNeed IsNot Nothing Then
                    ' FamilyMemberID 2 selects ParentType 0, the secondary parent, and any other
                    ' value selects 1, the primary parent. These match the IDs from
                    ' ReturnParentTypes. With no need record, ParentType keeps whatever New() gave
                    ' it.
                    If familyNeed.FamilyMemberID = 2 Then
                        model.ParentType = 0
                    Else : model.ParentType = 1
                    End If
                End If
                ' Dates not passed in arrive as Nothing, which for DateTime is DateTime.MinValue.
                model.StartDate = StartDate
                model.StopDate = StopDate

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ' After a validation failure the errors are shown, further validation is cancelled
                ' and a blank model is rendered instead.
                PrimaryRepository.SecurityValidations.CancelValidation = True
                model = FamilyEmploymentRepository.[New]()
            End Try

            Return View("Add", model)

        End Function

        ' POST: Create Employment
        Overrides Function Create(ByVal form As FormCollection, Optional ByVal parentId As Integer = 0) As ActionResult
            ViewData("Mode") = "AddEmployment"
            ViewData("ParentTypes") = ReturnParentTypes(parentId)
            ' FamilyID and ID are overwritten server-side: the family comes from the route, and
            ' the new key comes from Utilities.GetNextID.
            form("FamilyID") = parentId
            form("ID") = Utilities.GetNextID("FamilyEmploymentID")
            ' Dashes are stripped before binding, so "12345-6789" is stored as "123456789".
            form("ZipCode") = form("ZipCode").Replace("-", "")
            ' CallerForm is kept in TempData so it survives into the request that follows the base
            ' Create.
            TempData("CallerForm") = form("CallerForm")
            Return MyBase.Create(form, parentId)
        End Function

        Public Overrides Function Show(ByVal id As Integer, Optional ByVal parentId As Integer = 0, Optional url As String = "") As ActionResult
            ViewData("Mode") = "EditEmployment"
            ViewData("ParentTypes") = ReturnParentTypes(parentId)
            ViewData("IndustryType") = FamilyEmploymentRepository.FamilyIndustries()
            ViewData("FamilyID") = parentId
            ViewData("ID") = id
            ' The base Show always receives an empty url here.
            Return MyBase.Show(id, parentId, "")
        End Function

        Public Overrides Function Update(ByVal id As Integer, form As FormCollection, Optional ByVal parentId As Integer = 0) As ActionResult
            ViewData("Mode") = "EditEmployment"
            ' Dashes are stripped the same way as in Create, so updated zip codes keep the same
            ' stored format.
            form("ZipCode") = form("ZipCode").Replace("-", "")
            Return MyBase.Update(id, form, parentId)
        End Function

        ''' <summary>
        ''' Looks up an employer by ID and returns its name and industry as JSON over GET, or a JSON
        ''' null when no employer matches. Clients receive the key spelled indutryID.
        ''' </summary>
        Function getEmployer(ByVal EmployerID As Integer) As JsonResult
            Dim obj = From e In CAREDataRepository.Entities.Employers
                      Where e.ID = EmployerID
            Dim employer = obj.FirstOrDefault
            If employer Is Nothing Then Return Json(Nothing, JsonRequestBehavior.AllowGet)
            Return Json(New With {.name = employer.Name, .indutryID = employer.IndustryTypeID}, JsonRequestBehavior.AllowGet)
        End Function

        'Return a list of parent types
        Function ReturnParentTypes(ByVal familyID As Integer) As List(Of Parent)

            Dim parents As New List(Of Parent)

            ' Family names label the two options; Trim makes blank or whitespace-only names fall
            ' back to the bracketed placeholders.
            Dim fam As Family = FamilyEmploymentRepository.FindFamily(familyID)

            parents.Add(New Parent With {.ID = 1, .Text = If(Trim(fam.PrimaryName) <> "", fam.PrimaryName, "[Primary Parent]")})
            parents.Add(New Parent With {.ID = 0, .Text = If(Trim(fam.SecondaryName) <> "", fam.SecondaryName, "[Secondary Parent]")})

            Return parents

        End Function

    End Class
End Namespace
