' This controller serves a child's schedule pages and also carries family-employment create, show,
' update and delete actions plus an employer lookup. OnActionExecuting runs the base first. It
' then builds a per-user repository, resolves one id from several route and query keys, and
' publishes security rights in ViewData. The child repository is scoped to that id, while the
' family and employment repositories are scoped to 0. Employment actions find records by ID and
' redirect to Show after a successful save. The nested Parent class feeds the parent-type choices.
Imports System.Web.Mvc
Imports CAREWeb.Utilities
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers

    <Authorize>
    Public Class ChildScheduleController
        Inherits SecureController

        Dim _CAREDataRepository As CAREDataRepository
        Dim _ChildRepository As ChildRepository
        Dim _FamilyRepository As FamilyRepository
        Dim _FamilyEmploymentRepository As FamilyEmploymentRepository

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)

            MyBase.OnActionExecuting(filterContext)

            _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            ' Keys are tried in order: id, parentId, childID, each from the route and then the
            ' query string. The first non-zero value wins. For example, with no id but a route
            ' parentId of 5, the id becomes 5 and childID is never read.
            Dim id As Integer = filterContext.RouteData.Values("id")
            If id = 0 Then id = filterContext.HttpContext.Request.QueryString("id")
            If id = 0 Then id = filterContext.RouteData.Values("parentId")
            If id = 0 Then id = filterContext.HttpContext.Request.QueryString("parentId")
            If id = 0 Then id = filterContext.RouteData.Values("childID")
            If id = 0 Then id = filterContext.HttpContext.Request.QueryString("childID")

            _ChildRepository = _CAREDataRepository.ChildRepository(id)
            _FamilyRepository = _CAREDataRepository.FamilyRepository(0)
            _FamilyEmploymentRepository = _CAREDataRepository.FamilyEmploymentRepository(0)

            ' Rights for the resolved record and the schedule-level rights go into ViewData for
            ' the views to use.
            ViewData("SecurityRights") = _ChildRepository.ReturnSecurityRights(id)
            ViewData("ScheduleSecurityRights") = _ChildRepository.ScheduleSecurityValidations.SecurityRights

        End Sub

        <HttpGet>
        Function CompanyLookUp() As ActionResult
            ' Employers are sorted by Name before being handed to the lookup view.
            ViewData("CompanyName") = _FamilyEmploymentRepository.Employers().OrderBy(Function(c) c.Name)
            Return View()
        End Function

        <HttpGet>
        Function Add(ChildId As Integer) As ActionResult
            ViewData("ChildId") = ChildId
            ViewData("Mode") = "Add"
            ' Redirects to the Schedule controller's New action through a relative path with the
            ' child id appended.
            Return RedirectToAction("../../Schedule/New/" & ChildId)
        End Function
        ''' <summary>
        ''' Gets a new entity from the repository, or renders New with a blank one if that throws.
        ''' It then attaches the family and binds only the listed fields. An ID from GetNextID is
        ''' assigned before Create, and on success the browser is sent to Show.
        ''' </summary>
        <HttpPost>
        Function Create(familyID As Integer, familyEmploymentData As FormCollection) As ActionResult
            Dim newFamilyEmployment As New FamilyEmployment
            Try
                newFamilyEmployment = _FamilyEmploymentRepository.[New]()
            Catch ex As Exception
                Return View("New", New FamilyEmployment)
            End Try

            ViewData("Mode") = "Add"
            newFamilyEmployment.Family = _FamilyRepository.Find(familyID)
            TryUpdateModel(newFamilyEmployment, New String() {"ParentType", "IndustryType", "CompanyName", "Address1", "Address2", "City", "State", "ZipCode",
                                                              "StartDate", "StopDate", "Notes"}, familyEmploymentData.ToValueProvider)

            Try
                newFamilyEmployment.ID = GetNextID("FamilyEmploymentID")
                newFamilyEmployment = _FamilyEmploymentRepository.Create(newFamilyEmployment)
                Return RedirectToAction("Show", New With {.FamilyID = newFamilyEmployment.FamilyID, .ID = newFamilyEmployment.ID})
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Add", newFamilyEmployment)
            End Try
        End Function

        ''' <summary>
        ''' Returns plain text rather than a view. For familyID 12 it returns "Done12", or the
        ''' exception message if the delete throws.
        ''' </summary>
        <HttpPost>
        Function Delete(familyID As Integer, ID As Integer) As String
            Dim familyEmployment As FamilyEmployment = _FamilyEmploymentRepository.Find(ID)
            Try
                _FamilyEmploymentRepository.Delete(familyEmployment)
                Return ("Done" & familyID)
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        <HttpGet>
        Function List(childID As Integer) As ActionResult
            Dim Schedule As Child
            Try 'Load the Child object by FamilyID
                ViewData("ChildID") = childID
            Catch minorError As ModelValidationException 'Validation
                ProcessValidationErrors(minorError, _ChildRepository)
                Schedule = New Child
            Catch ex As Exception
                ProcessSystemError(ex)
                Schedule = New Child
            End Try
            Return View()
        End Function

        <HttpGet>
        Function ListContent(ChildID As Integer) As ActionResult
            ' Schedules come from the repository's sqlChildSchedules query for the child, and that
            ' list is the model given to the view.
            Dim FamilyEmployments As List(Of Schedule) = _ChildRepository.sqlChildSchedules(ChildID)

            _ChildRepository.ChildSchedules(ChildID)

            ViewData("ChildID") = ChildID
            Return View(FamilyEmployments)
        End Function

        <HttpGet>
        Function Show(familyID As Integer, ID As Integer) As ActionResult
            ' The record is read through the family repository. The parent-type and industry lists
            ' that the edit form needs are added to ViewData.
            Dim FamilyEmployment As FamilyEmployment = _FamilyRepository.FamilyEmployment(ID)
            ViewData("Mode") = "Edit"
            ViewData("ParentTypes") = ReturnParentTypes(familyID)
            ViewData("IndustryType") = _FamilyEmploymentRepository.FamilyIndustries()
            ViewData("FamilyID") = familyID
            ViewData("ID") = ID
            Return View(FamilyEmployment)
        End Function

        <HttpPost>
        Function Update(ByVal familyID As Integer, ByVal ID As Integer, ByVal familyEmploymentData As FormCollection) As ActionResult

            Dim FamilyEmployment As FamilyEmployment = _FamilyEmploymentRepository.Find(ID)

            ' The submitted IndustryType is replaced with Nothing before binding, so the value
            ' posted for that field is not the one bound.
            familyEmploymentData("IndustryType") = Nothing

            Dim passed As Boolean = TryUpdateModel(FamilyEmployment, New String() {"ParentType", "CompanyName", "IndustryType", "Address1", "Address2", "City", "State",
                                                   "ZipCode", "StartDate", "StopDate", "Notes"}, familyEmploymentData.ToValueProvider)
            ViewData("ParentTypes") = ReturnParentTypes(familyID)
            ViewData("IndustryType") = _FamilyEmploymentRepository.FamilyIndustries()
            ViewData("Mode") = "Edit"
            ViewData("FamilyID") = familyID
            ViewData("ID") = ID
            ' When binding fails, a model error under key "message" is added and Show is
            ' re-rendered with the ViewData filled above. A successful update ends in a redirect
            ' to Show.
            If passed Then
                Try
                    'Repositories are where schema validations to the forms original table are also checked
                    FamilyEmployment = _FamilyEmploymentRepository.Update(FamilyEmployment)
                Catch ex As Exception
                    ProcessSystemError(ex)
                    Return View("Show", FamilyEmployment)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the family employment.  Please review the errors below.")
                Return View("Show", FamilyEmployment)
            End If


            Return RedirectToAction("Show", New With {.FamilyID = FamilyEmployment.FamilyID, .ID = FamilyEmployment.ID})

        End Function

        ''' <summary>
        ''' Builds exactly two choices, ID 1 for the primary parent and ID 0 for the secondary one.
        ''' Trim turns Nothing into "", so a missing or blank name falls back to its bracketed
        ''' placeholder text.
        ''' </summary>
        Function ReturnParentTypes(ByVal familyID As Integer) As List(Of Parent)
            Dim ParentList As New List(Of Parent)
            Dim Family As Family = _FamilyRepository.Find(familyID)

            ParentList.Add(New Parent With {
                        .ID = 1,
                        .Text = If(Trim(Family.PrimaryName) <> "", Family.PrimaryName, "[Primary Parent]")
                    })

            ParentList.Add(New Parent With {
                        .ID = 0,
                        .Text = If(Trim(Family.SecondaryName) <> "", Family.SecondaryName, "[Secondary Parent]")
                    })

            Return ParentList

        End Function

        Public Class ParentType

            Public Property ID As String
            Public Property Text As String

        End Class

        ''' <summary>
        ''' ID is a Byte, which fits the 1 and 0 values ReturnParentTypes assigns.
        ''' </summary>
        Public Class Parent

            Public Property ID As Byte
            Public Property Text As String

        End Class

    End Class
End Namespace
