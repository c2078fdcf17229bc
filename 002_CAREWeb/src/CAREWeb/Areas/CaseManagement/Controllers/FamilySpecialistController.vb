' Handles the case-management screens that link specialists to a family, built on the generic
' EntityListController. OnActionExecuting runs before every action. It creates the repository for
' the family id taken from the route or query string, registers it as the primary repository and
' adds its validator, so every action relies on those fields. Create and Update bind only the
' family, specialist and primary-flag fields. When the form marks a different specialist as
' primary, they defer a FamilyRepository.UpdateSpecialist call until the record itself has been
' saved. Small JSON actions report a specialist's inactive status and a family's current primary
' specialist.
Imports System.Web.Mvc
Imports CAREData
Imports System.Linq.Expressions

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class FamilySpecialistController
        Inherits EntityListController(Of FamilySpecialist)

        Dim FamilySpecialistRepository As FamilySpecialistRepository
        Dim FamilyRepository As FamilyRepository

        ''' <summary>
        ''' The base call comes last so the base controller sees the repository, validator and
        ''' messages set here; a parentId missing from the route converts to 0 and falls back to the
        ''' query string.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            'CAREData.CAREDataRepository is called because there is no CAREDataRespository at the Episode level
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            Dim parentid As Integer = filterContext.RouteData.Values("parentId")
            'If parentId is 0, then the Post method is used to pass the ParentId 
            If parentid = 0 Then parentid = filterContext.HttpContext.Request.QueryString("parentId")

            FamilySpecialistRepository = CAREDataRepository.FamilySpecialistRepository(parentid)
            SetPrimaryRepository(FamilySpecialistRepository)

            CustomPropertyObjectName = "FamilySpecialistForm"

            AddValidator(FamilySpecialistRepository.SpecialistValidator)
            CreateSuccessMessage = "The eligibility record was successfully created."
            DeleteSuccessMessage = "The eligibility record was successfully deleted."
            UpdateSuccessMessage = "The eligibility record was successfully updated."

            MyBase.OnActionExecuting(filterContext)
        End Sub
        ''' <summary>
        ''' Restricts model binding to the three listed fields so other form values cannot overwrite
        ''' the record. Both branches return the same object, since inactiveRecord is only a cast of
        ''' entityRecord; on a failed bind TryUpdateModel also records errors in ModelState.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
            Dim inactiveRecord = DirectCast(entityRecord, FamilySpecialist)
            PropertyList.Add("FamilyID")
            PropertyList.Add("SpecialistID")
            PropertyList.Add("PrimarySpecialist")

            If TryUpdateModel(inactiveRecord, PropertyList.ToArray(), form.ToValueProvider) Then
                Return inactiveRecord
            Else
                Return entityRecord
            End If
        End Function

        ''' <summary>
        ''' Add and Edit both give their views the repository's inactive-specialist option before
        ''' the base action renders the form.
        ''' </summary>
        Public Overrides Function Add(Optional parentId As Integer = Nothing) As ActionResult

            ViewData("CheckInactiveSpecialist") = FamilySpecialistRepository.InactiveSpecialistOption()

            Return MyBase.Add(parentId)
        End Function
        Public Overrides Function Edit(id As Integer, Optional parentId As Integer = Nothing, Optional url As String = "") As ActionResult

            ViewData("CheckInactiveSpecialist") = FamilySpecialistRepository.InactiveSpecialistOption()

            Return MyBase.Edit(id, parentId, url)
        End Function
        Public Overrides Function ListContent(Optional parentId As Integer = Nothing) As ActionResult
            ' TempData carries the status filter to the next request; the plain list always starts
            ' with status 1, while SpecialistList and the Create and Update posts take it from
            ' their argument or the form.
            TempData("DisplayStatus") = 1
            Return MyBase.ListContent(parentId)
        End Function

        Public Overrides Function Create(form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As ActionResult

            ViewData("parentId") = parentId
            TempData("DisplayStatus") = form("DisplayStatus")

            SetClientSideValidations()

            'Create 'New' record and update with form values
            Dim newRecord = New Object
            Dim hasredFlags As Integer?
            Dim updatePrimary As Action = Nothing

            Try
                ' Creating the blank record can raise a validation exception from security checks.
                ' Its errors are still reported, then validation is cancelled just long enough to
                ' obtain a record that the form can be redisplayed with, and re-enabled
                ' afterwards.
                newRecord = RepositoryInterface.[New]()
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                newRecord = RepositoryInterface.[New]()
                PrimaryRepository.SecurityValidations.CancelValidation = False

            End Try

            newRecord = BindModel(newRecord, form)

            'Only add 'ID' back in if it is not null
            If (newRecord.ID IsNot Nothing And newRecord.ID = 0) Then newRecord.ID = form("ID")

            ' PrimarySpecialist returns a nullable id. No value means the family has no primary
            ' yet, so the specialist being added becomes primary and the view is told it was
            ' chosen automatically.
            hasredFlags = FamilySpecialistRepository.PrimarySpecialist(parentId)

            If (Not hasredFlags.HasValue() And newRecord.PrimarySpecialist = False) Then
                newRecord.PrimarySpecialist = True
                ViewData("PrimaryAutoSelected") = True
            Else
                ViewData("PrimaryAutoSelected") = False
            End If

            ' This checks the form checkbox, not the record, so an auto-selected primary from
            ' above does not pass through the swap below. The swap runs once the new record is
            ' saved.
            If GetCheckboxValue(form("primaryspecialist")) Then

                Dim CurrentPrimarySpecialist = FamilySpecialistRepository.PrimarySpecialist(parentId)
                Dim currentSpecialistID = form("specialistid")

                ' The swap is only prepared when the chosen specialist differs from the current
                ' primary. It is wrapped in a lambda because running it before Create would change
                ' the family even if the new record then failed.
                If (CurrentPrimarySpecialist <> currentSpecialistID) Then
                    If (FamilyRepository Is Nothing) Then
                        FamilyRepository = CAREDataRepository.FamilyRepository(0)
                    End If
                    updatePrimary = Sub() FamilyRepository.UpdateSpecialist(parentId, currentSpecialistID, CurrentPrimarySpecialist)
                End If

            End If

            Try
                newRecord = RepositoryInterface.Create(newRecord)
                ' Reached only when Create did not throw, so a validation or system error leaves
                ' the family's primary specialist unchanged.
                If updatePrimary IsNot Nothing Then updatePrimary()

                ' Non-inline listings redirect to Show with a notice; inline listings render the
                ' Show view directly with the saved record.
                If (InlineStyleListing = False) Then
                    DisplayNotice(CreateSuccessMessage)

                    Return RedirectToAction("Show", New With {.id = newRecord.ID, .parentId = parentId})
                End If
                Return View("Show", newRecord)

            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                Return View("Add", newRecord)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Add", newRecord)
            End Try

        End Function

        ''' <summary>
        ''' Returns the list view filtered by the requested status and stores that status in
        ''' TempData so later posts can carry it on.
        ''' </summary>
        Function SpecialistList(ByVal familyID As Integer, SpecialistStatus As Integer) As ActionResult
            TempData("DisplayStatus") = SpecialistStatus
            ViewData("parentId") = familyID
            Dim specialistsList As List(Of FamilySpecialist) = FamilySpecialistRepository.SpecialsitListByStatus(familyID, SpecialistStatus)
            Return View("ListContent", specialistsList)

        End Function

        Public Overrides Function Update(id As Integer, form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult
            TempData("DisplayStatus") = form("DisplayStatus")

            Dim updatePrimary As Action = Nothing
            ' The same primary swap as in Create runs after the base update saves the record.
            If GetCheckboxValue(form("primaryspecialist")) Then

                Dim CurrentPrimarySpecialist = FamilySpecialistRepository.PrimarySpecialist(parentId)
                Dim currentSpecialistID = form("specialistid")

                If (CurrentPrimarySpecialist <> currentSpecialistID) Then
                    If (FamilyRepository Is Nothing) Then
                        FamilyRepository = CAREDataRepository.FamilyRepository(0)
                    End If
                    updatePrimary = Sub() FamilyRepository.UpdateSpecialist(parentId, currentSpecialistID, CurrentPrimarySpecialist)
                End If

            End If

            ' The base result is returned unchanged; whether the swap runs depends only on the
            ' context state checked below.
            Dim result = MyBase.Update(id, form, parentId)
            ' Only when the base update saved the record: a refused update leaves its edit pending,
            ' which the swap's SaveChanges would otherwise write.
            If updatePrimary IsNot Nothing AndAlso Not _CAREContext.ObjectStateManager.GetObjectStateEntries(Global.System.Data.Entity.EntityState.Added Or Global.System.Data.Entity.EntityState.Modified Or Global.System.Data.Entity.EntityState.Deleted).Any() Then updatePrimary()
            Return result
        End Function

        ''' <summary>
        ''' Answers a client-side check with a JSON flag; AllowGet is needed because MVC otherwise
        ''' refuses JSON responses to GET requests.
        ''' </summary>
        Public Function CheckSpecialistStatus(ByVal specialistID As Integer) As JsonResult

            Dim InactiveMatchFamily As Boolean = Me.FamilySpecialistRepository.CheckInactiveStatus(specialistID)

            Return Json(New With {
                           .inactive = InactiveMatchFamily
                           }, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Returns the family's current primary specialist id, which is empty when there is none,
        ''' together with that specialist's name.
        ''' </summary>
        <HttpGet>
        Public Function FamilyPrimarySpecialist(ByVal familyID As Integer) As JsonResult

            Dim primarySpecialist = Me.FamilySpecialistRepository.PrimarySpecialist(familyID)
            Dim specialistName As String = Me.FamilySpecialistRepository.PrimSpecialistName(familyID)

            Return Json(New With {
                           .SpecialistID = primarySpecialist,
                           .PrimarySpecialistName = specialistName
                           }, JsonRequestBehavior.AllowGet)
        End Function
    End Class
End Namespace
