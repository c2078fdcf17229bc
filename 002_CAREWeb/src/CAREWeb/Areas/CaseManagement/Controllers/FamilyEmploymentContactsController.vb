' Sets up a controller for family employment contact records. Before each action it builds the
' data repository for the signed-in user and works out a parent id from the route or query string.
' It registers the contact repository and its validator with the base list controller, then
' publishes the contact security rights for that parent to the view. BindModel limits form binding
' to five named properties.
Imports CAREData
Imports System.Web.Mvc


Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class FamilyEmploymentContactsController
        Inherits EntityListController(Of FamilyEmploymentContact)

        Private FamilyEmploymentContactsRepository As FamilyEmploymentContactsRepository
        Private FamilyRepository As FamilyRepository

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            FamilyRepository = CAREDataRepository.FamilyRepository(0)
            ' Sources are tried in order: route parentId, query parentId, route Id, query Id, and
            ' the first nonzero one wins. For example, a request carrying only ?Id=42 yields 42.
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")
            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("parentId")
            If parentId = 0 Then parentId = filterContext.RouteData.Values("Id")
            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("Id")
            FamilyEmploymentContactsRepository = CAREDataRepository.FamilyEmploymentContactsRepository(0)
            SetPrimaryRepository(FamilyEmploymentContactsRepository)
            CustomPropertyObjectName = "FamilyEmploymentContacts"
            AddValidator(FamilyEmploymentContactsRepository.FamilyEmploymentContactsValidator)
            InlineStyleListing = False
            MyBase.OnActionExecuting(filterContext)
            ViewData("ContactSecurityRights") = FamilyEmploymentContactsRepository.ReturnSecurityRights(parentId)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim entity = DirectCast(entityRecord, FamilyEmploymentContact)

            PropertyList.Add("FamilyEmploymentID")
            PropertyList.Add("ContactTypeID")
            PropertyList.Add("ContactName")
            PropertyList.Add("PhoneNumber")
            PropertyList.Add("Extension")
            ' entity and entityRecord are the same object, so both branches return that instance.
            ' A failed bind leaves its errors in ModelState rather than throwing.
            If TryUpdateModel(entity, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return entity
            Else
                Return entityRecord
            End If



        End Function


    End Class
End Namespace
