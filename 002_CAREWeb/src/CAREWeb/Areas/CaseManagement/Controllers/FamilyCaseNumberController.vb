Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers
    ''' <summary>
    ''' Lists and edits the case numbers of one family. The family is resolved again on each
    ''' request, before any action runs.
    ''' </summary>
    Public Class FamilyCaseNumberController
        Inherits EntityListController(Of FamilyCaseNumber)

        Dim FamilyCaseNumberRepository As FamilyCaseNumberRepository

        ''' <summary>
        ''' This method is called by ASP.NET MVC before any action is called on this controller.
        ''' </summary>
        ''' <param name="filterContext"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            Me.CAREDataRepository = New CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)
            ' The first nonzero source wins: route "parentId", then query "parentId", then route
            ' "familyID", then query "familyID". A missing key converts to 0, so the next source
            ' is tried. If every source is missing, the repository is built for family 0.
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")
            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("parentId")
            If parentId = 0 Then parentId = filterContext.RouteData.Values("familyID")
            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("familyID")
            Me.FamilyCaseNumberRepository = CAREDataRepository.FamilyCaseNumberRepository(parentId)
            Me.PrimaryRepository = Me.FamilyCaseNumberRepository
            Me.AddValidator(Me.FamilyCaseNumberRepository.FamilyCaseNumberValidator)
            ViewData("SetupItem") = "FamilyCaseNumber"
            ViewData("SetupItemDisplay") = "Family Case Number"
            ViewData("ActionButton_Width") = "7%"
            ViewData("Name_Width") = "87%"


            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."
            ViewData("UserAgent") = Request.Headers("User-Agent")
            ' Runs last, after the repository, validator and messages for this request's family
            ' are assigned.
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
            Dim origEmployment As FamilyCaseNumber = entityRecord
            ' Only these four properties are bound. Any other posted field is ignored.
            PropertyList.Add("FamilyID")
            PropertyList.Add("CaseNumber")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            ' origEmployment and entityRecord are the same object, so a failed bind still returns
            ' the record with whatever values were applied.
            If TryUpdateModel(origEmployment, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return origEmployment
            Else
                Return entityRecord
            End If
        End Function
        Function Index() As ActionResult
            Return View()
        End Function
    End Class
End Namespace
