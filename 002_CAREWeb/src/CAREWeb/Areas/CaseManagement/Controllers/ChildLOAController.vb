' Manages the child LOA records of one child through the generic list controller. Each request
' scopes the LOA repository to the parentId from the route or the query string, then registers it
' as the base class's primary repository, together with its validator and messages. BindModel
' limits form binding to the child ID, start and stop dates, and memo.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers


    Public Class ChildLOAController
        Inherits EntityListController(Of ChildLOA)

        Private ChildRepository As ChildRepository
        Private ChildLOARepository As ChildLOARepository

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ChildRepository = CAREDataRepository.ChildRepository

            Dim parentID As Integer = filterContext.RouteData.Values("parentId")
            If parentID = 0 Then
                parentID = filterContext.HttpContext.Request.QueryString("parentId")
            End If

            ChildLOARepository = CAREDataRepository.ChildLOARepository(parentID)
            MyBase.SetPrimaryRepository(ChildLOARepository)
            CustomPropertyObjectName = "ChildForm"
            AddValidator(ChildLOARepository.ChildLOAValidator)
            CreateSuccessMessage = "The child LOA was successfully created."
            DeleteSuccessMessage = "The child LOA was successfully deleted."
            UpdateSuccessMessage = "The child LOA was successfully updated."

            ' The base setup runs after the LOA repository is in place, so its actions work
            ' against this child's records.
            MyBase.OnActionExecuting(filterContext)


        End Sub
        ''' <summary>
        ''' If TryUpdateModel fails, the same instance is returned and the binding errors remain in
        ''' ModelState.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Dim cl As ChildLOA = entityRecord
            PropertyList.Add("ChildID")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            PropertyList.Add("Memo")
            If TryUpdateModel(cl, PropertyList.ToArray, form.ToValueProvider) Then
                Return cl
            Else
                Return entityRecord
            End If
        End Function


    End Class

End Namespace
