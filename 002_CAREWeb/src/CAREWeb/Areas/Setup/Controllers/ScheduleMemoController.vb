' Serves the setup list for schedule memos, each a type and a text. OnActionExecuting sets up the
' repository, validator and view settings before every action. BindModel then copies the allowed
' form fields onto a record.
Imports CAREData
Imports System.Web.Mvc
Imports System.Data.SqlClient
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

Public Class ScheduleMemoController
    Inherits EntityListController(Of ScheduleMemo)

    Private ScheduleMemoRepository As ScheduleMemoRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        ScheduleMemoRepository = New ScheduleMemoRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(ScheduleMemoRepository)
        CustomPropertyObjectName = "SetupScheduleMemoForm"
        AddValidator(ScheduleMemoRepository.ScheduleMemoValidator)
        ViewData("SetupItem") = "ScheduleMemo"
        ViewData("SetupItemDisplay") = "Schedule Memo"
        ViewData("ActionButton_Width") = "7%"
        ' Type takes 17 and Text 70 percent; with the 7 percent button column they fill 94
        ' percent.
        ViewData("Type_Width") = "17%"
        ViewData("Text_Width") = "70%"
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."
        ViewData("UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

        Dim icm As ScheduleMemo = CType(entityRecord, ScheduleMemo)

        ' Unlike the code-and-name lists, this record binds only Text and Type from the form.
        PropertyList.Add("Text")
        PropertyList.Add("Type")


        ' Both branches return the same object; failures are recorded in ModelState by
        ' TryUpdateModel.
        If TryUpdateModel(icm, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return icm
        End If
        Return entityRecord

    End Function

    ' GET: /Setup/ScheduleMemo/

    Overloads Function Index() As ActionResult
        Return View()
    End Function


End Class

End Namespace
