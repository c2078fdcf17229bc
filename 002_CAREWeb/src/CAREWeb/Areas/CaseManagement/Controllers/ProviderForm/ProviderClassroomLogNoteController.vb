' Serves the log notes kept for a classroom. OnActionExecuting resolves an id from up to four
' sources and builds the log-note repository with it. It registers the repository's validations
' and puts the security rights for that id into ViewData. BindModel binds only the classroom,
' entry and date fields.
Imports System.Web.Mvc
Imports System.Web.UI.WebControls
Imports CAREData


Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
    Public Class ProviderClassroomLogNoteController
        Inherits EntityListController(Of ClassroomLogNote) 'Listing Controller

        Dim ProviderClassroomLogNoteRepository As ProviderClassroomLogNoteRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(Me._CAREContext, User.Identity.Name)
            Dim id As Integer = filterContext.RouteData.Values.Item("id")

            ' The sources are tried in order, and the first non-zero value is kept: route id,
            ' query id, route parentid, then query parentid. So a route id of 15 wins over
            ' ?parentid=3.
            If id = 0 Then id = filterContext.HttpContext.Request.QueryString("id")
            If id = 0 Then id = filterContext.RouteData.Values.Item("parentid")
            If id = 0 Then id = filterContext.HttpContext.Request.QueryString("parentid")

            ProviderClassroomLogNoteRepository = CAREDataRepository.ProviderClassroomLogNoteRepository(id)

            SetPrimaryRepository(ProviderClassroomLogNoteRepository)
            CustomPropertyObjectName = "ProviderForm"
            AddValidator(ProviderClassroomLogNoteRepository.ProviderClassroomLogNoteValidatons)

            CreateSuccessMessage = "The log note record was successfully created."
            DeleteSuccessMessage = "The log note record was successfully deleted."
            UpdateSuccessMessage = "The log note record was successfully updated."
            ' Rights are looked up with the same resolved id and stored before the base handler
            ' runs, so views rendered by this action can read them.
            ViewData("SecurityRights") = ProviderClassroomLogNoteRepository.ReturnSecurityRights(id)

            MyBase.OnActionExecuting(filterContext)

        End Sub


        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim editRecord As ClassroomLogNote = CType(entityRecord, ClassroomLogNote)

            PropertyList.Add("ClassroomID")
            PropertyList.Add("LogEntry")
            PropertyList.Add("LogDate")

            ' Binding is limited to the three fields above. On failure, the record passed in is
            ' returned.
            If TryUpdateModel(Of ClassroomLogNote)(editRecord, PropertyList.ToArray, form.ToValueProvider) Then
                Return editRecord
            Else
                Return entityRecord
            End If

        End Function


    End Class
End Namespace
