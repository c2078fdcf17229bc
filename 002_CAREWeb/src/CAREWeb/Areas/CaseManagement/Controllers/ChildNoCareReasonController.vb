' Manages no-care-reason records for one child through the generic list controller, scoped to the
' parentId from the route or, failing that, the query string. Setup runs before each action. After
' the action, the child's red flag status is placed in ViewData so the rendered view can show it.
' Form binding is limited to a fixed property list, and Create assigns the record ID itself before
' handing off to the base Create.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers


    Public Class ChildNoCareReasonController
        Inherits EntityListController(Of ChildNoCareReason)

        Private ChildRepository As ChildRepository
        Private ChildNoCareReasonRepository As ChildNoCareReasonRepository

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ChildRepository = CAREDataRepository.ChildRepository

            Dim parentID As Integer = filterContext.RouteData.Values("parentId")
            If parentID = 0 Then
                parentID = filterContext.HttpContext.Request.QueryString("parentId")
            End If

            ChildNoCareReasonRepository = CAREDataRepository.ChildNoCareReasonRepository(parentID)
            MyBase.SetPrimaryRepository(ChildNoCareReasonRepository)
            CustomPropertyObjectName = "ChildForm"
            AddValidator(ChildNoCareReasonRepository.ChildNoCareReasonValidator)
            CreateSuccessMessage = "The no care reason was successfully created."
            DeleteSuccessMessage = "The no care reason was successfully deleted."
            UpdateSuccessMessage = "The no care reason was successfully updated."

            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' The parent ID is read again here because OnActionExecuting does not keep it; the
        ''' ChildRepository set during that step is reused. A 0 ID yields False without any lookup.
        ''' </summary>
        Protected Overrides Sub OnActionExecuted(filterContext As ActionExecutedContext)
            Dim parentID As Integer = filterContext.RouteData.Values("parentId")
            If parentID = 0 Then
                parentID = filterContext.HttpContext.Request.QueryString("parentId")
            End If
            If parentID > 0 Then
                ViewData("RedFlagStatus") = ChildRepository.RedFlagStatus(parentID)
            Else
                ViewData("RedFlagStatus") = False
            End If
            MyBase.OnActionExecuted(filterContext)
        End Sub


        ''' <summary>
        ''' Only these five properties can be bound from the form; on failure the same instance is
        ''' returned with its errors left in ModelState.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Dim cl As ChildNoCareReason = entityRecord
            PropertyList.Add("ChildID")
            PropertyList.Add("NoCareReasonID")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            PropertyList.Add("Memo")
            If TryUpdateModel(cl, PropertyList.ToArray, form.ToValueProvider) Then
                Return cl
            Else
                Return entityRecord
            End If
        End Function

        ' default ID does not have a prompt, so manually manage
        Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult

            ' The next value of the ChildNoCareReasonID sequence is written into the posted form
            ' before the base Create reads it.
            form("ID") = Utilities.GetNextID("ChildNoCareReasonID")
            Return (MyBase.Create(form, parentId))

        End Function


    End Class

End Namespace
