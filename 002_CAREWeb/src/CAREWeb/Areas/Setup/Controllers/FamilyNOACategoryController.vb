' Serves the setup list for family NOA categories, each a record with a name and a code, on top of
' the EntityListController base. OnActionExecuting runs before every action to build the
' repositories for the signed-in user and to fill ViewData with labels and column widths.
' BindModel then copies only the allowed form fields onto a record.
Imports CAREData
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

Public Class FamilyNOACategoryController
    Inherits EntityListController(Of FamilyNOACategory)

    Private FamilyNOACategoryRepository As FamilyNOACategoryRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        ' Built first because its Entities are passed to the category repository on the next line.
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        FamilyNOACategoryRepository = New FamilyNOACategoryRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(FamilyNOACategoryRepository)
        CustomPropertyObjectName = "SetupNOACategoryForm"
        AddValidator(FamilyNOACategoryRepository.FamilyNOACategoryValidator)
        ViewData("SetupItem") = "FamilyNOACategory"
        ViewData("SetupItemDisplay") = "Family NOA Category"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Code_Width") = "7%"
        ' The three columns take 7, 7 and 80 percent, 94 percent of the row in all.
        ViewData("Name_Width") = "80%"
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."
        ViewData("UserAgent") = Request.Headers("User-Agent")
        ' Called last so the base hook runs with the repository, validator and messages already
        ' set.
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

        Dim entity As FamilyNOACategory = CType(entityRecord, FamilyNOACategory)

        PropertyList.Add("Name")
        PropertyList.Add("Code")


        ' Only Name and Code are bound, so any other posted field is ignored.
        If TryUpdateModel(entity, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return entity
        End If
        Return entityRecord

    End Function

    ' GET: /Setup/FamilyNOACategory/

    Overloads Function Index() As ActionResult
        Return View()
    End Function


End Class

End Namespace
