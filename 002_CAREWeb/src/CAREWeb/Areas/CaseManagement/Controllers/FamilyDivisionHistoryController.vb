Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers
    ''' <summary>
    ''' Division assignments for a family. Only BindModel is overridden; create and update use the
    ''' base flow.
    ''' </summary>
    Public Class FamilyDivisionHistoryController
        Inherits EntityListController(Of FamilyDivisionHistoryItem)

        Dim FamilyDivisionHistoryRepository As FamilyDivisionHistoryRepository

        ''' <summary>
        ''' This method is called by ASP.NET MVC before any action is called on this controller.
        ''' </summary>
        ''' <param name="filterContext"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            Me.CAREDataRepository = New CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)
            ' Route value first, then query string. Unlike the case number controller, "familyID"
            ' is not consulted, so a request carrying only that falls back to 0.
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")
            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("parentId")
            Me.FamilyDivisionHistoryRepository = CAREDataRepository.FamilyDivisionHistoryRepository(parentId)
            Me.PrimaryRepository = Me.FamilyDivisionHistoryRepository
            Me.CustomPropertyObjectName = "FamilyDivisionHistoryForm"
            Me.AddValidator(Me.FamilyDivisionHistoryRepository.DivisionHistoryValidator)
            CreateSuccessMessage = "The division history record was successfully created."
            DeleteSuccessMessage = "The division history record was successfully deleted."
            UpdateSuccessMessage = "The division history record was successfully updated."

            ' Runs last, after the repository and validator for this request are assigned.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' This method is responsible for reading the form collection and ... binding a client's values with a record.
        ''' </summary>
        ''' <param name="entityRecord">the record to map to</param>
        ''' <param name="form">the form values</param>
        ''' <returns>An object (Entity</returns>
        ''' <remarks>This method is called when creating or updating records.</remarks>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim orig As FamilyDivisionHistoryItem = entityRecord
            ' Only FamilyID and DivisionID are bound. Other posted fields are ignored.
            PropertyList.Add("FamilyID")
            PropertyList.Add("DivisionID")

            If TryUpdateModel(orig, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return orig
            Else
                Return entityRecord
            End If
        End Function

    End Class
End Namespace
