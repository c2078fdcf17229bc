' Handles the contact records of a family's school through the shared entity-list controller.
' Before each action it builds the repositories for the signed-in user and registers the contact
' repository and its validator. It then works out the parent family id from the route or query
' string and stores that family's contact security rights in ViewData. Form posts are bound onto a
' contact through a fixed list of fields.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class FamilySchoolContactController
        Inherits EntityListController(Of FamilySchoolContact)

        Private FamilyRepository As FamilyRepository
        Private FamilySchoolContactRepository As FamilySchoolContactRepository

        ''' <summary>
        ''' The repository, validator and listing settings are all in place before the base handler
        ''' runs.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            FamilyRepository = CAREDataRepository.FamilyRepository
            FamilySchoolContactRepository = CAREDataRepository.FamilySchoolContactRepository()

            SetPrimaryRepository(FamilySchoolContactRepository)
            CustomPropertyObjectName = "FamilySchoolContact"
            AddValidator(FamilySchoolContactRepository.FamilySchoolContactValidator)
            InlineStyleListing = False

            MyBase.OnActionExecuting(filterContext)
            ' The parent id is looked for in this order: route parentId, query parentId, route Id,
            ' query Id, and the first non-zero value wins. For an Integer, Nothing equals 0, so
            ' each check only tests for zero. A missing query key converts to 0, but a non-numeric
            ' value throws when converted.
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")
            If parentId = Nothing OrElse parentId = 0 Then
                parentId = filterContext.HttpContext.Request.QueryString("parentId")
            End If

            If parentId = Nothing OrElse parentId = 0 Then
                parentId = filterContext.RouteData.Values("Id")
            End If

            If parentId = Nothing OrElse parentId = 0 Then
                parentId = filterContext.HttpContext.Request.QueryString("Id")
            End If

            ViewData("ContactsSecurityRights") = FamilySchoolContactRepository.ReturnSecurityRights(parentId)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            ' Only the five listed properties are copied from the form onto the record. Any other
            ' property of the entity keeps its current value.
            Dim record As FamilySchoolContact = entityRecord
            PropertyList.Add("FamilySchoolID")
            PropertyList.Add("ContactTypeID")
            PropertyList.Add("ContactName")
            PropertyList.Add("PhoneNumber")
            PropertyList.Add("Extension")

            If TryUpdateModel(record, PropertyList.ToArray, form.ToValueProvider) Then
                Return record
            Else
                Return entityRecord
            End If
        End Function
    End Class
End Namespace
