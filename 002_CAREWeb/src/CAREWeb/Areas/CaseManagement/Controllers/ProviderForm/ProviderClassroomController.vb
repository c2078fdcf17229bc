' Manages a provider's classroom records. OnActionExecuting takes the provider id from the route
' or the query string and builds both a provider repository and the classroom repository from it.
' The classroom repository becomes the primary one, along with its validator. BindModel limits
' form binding to the classroom fields, and Create and Update set a TempData flag before handing
' off to the base actions.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
    Public Class ProviderClassroomController
        Inherits EntityListController(Of Classroom)

        Dim ProviderClassroomRepository As ProviderClassroomRepository
        Dim ProviderRepository As ProviderRepository

        Public Sub New()
            ' Inline-style listing is turned off for every instance, before any action runs.
            InlineStyleListing = False
        End Sub

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(Me._CAREContext, User.Identity.Name)
            'Provider id
            Dim parentid As Integer = filterContext.RouteData.Values.Item("parentid")

            ' A missing route parentid converts to 0, so the query string is used instead. For
            ' example, ?parentid=7 builds both repositories for provider 7.
            If parentid = 0 Then parentid = filterContext.HttpContext.Request.QueryString("parentid")
            ProviderRepository = CAREDataRepository.ProviderRepository(parentid)

            ProviderClassroomRepository = CAREDataRepository.ProviderClassroomRepository(parentid)

            SetPrimaryRepository(ProviderClassroomRepository)
            CustomPropertyObjectName = "ClassroomForm"
            AddValidator(ProviderClassroomRepository.ProviderClassroomValidator)

            CreateSuccessMessage = "The classroom record was successfully created."
            DeleteSuccessMessage = "The classroom record was successfully deleted."
            UpdateSuccessMessage = "The classroom record was successfully updated."

            Dim action As String = filterContext.RequestContext.RouteData.Values("action")

            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim editRecord As Classroom = CType(entityRecord, Classroom)

            ' Only these classroom fields are bound from the form, including the
            ' mental-health-care dates and the Inactive flag.
            PropertyList.Add("ClassroomID")
            PropertyList.Add("ProviderID")
            PropertyList.Add("Name")
            PropertyList.Add("RoomNumber")
            PropertyList.Add("MaximumEnrollment")
            PropertyList.Add("LicenseNumber")
            PropertyList.Add("HoursFrom")
            PropertyList.Add("HoursTo")
            PropertyList.Add("Description")
            PropertyList.Add("MentalHealthCare")
            PropertyList.Add("MHCStartDate")
            PropertyList.Add("MHCStopDate")
            PropertyList.Add("Inactive")

            If TryUpdateModel(Of Classroom)(editRecord, PropertyList.ToArray, form.ToValueProvider) Then
                Return editRecord
            Else
                Return entityRecord
            End If

        End Function

        Public Overrides Function Create(Form As FormCollection, Optional parentId As Integer = 0) As ActionResult
            'TempData is not being returned and ProgramInformation is to redirect without the licence display
            TempData("IncludeListings") = False
            ' The flag is set before the base call, so it is already in TempData while the base
            ' Create runs and, as TempData keeps it, on the next request until it is read.
            Return MyBase.Create(Form, parentId)
        End Function

        Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As ActionResult
            'TempData is not being returned and ProgramInformation is to redirect without the licence display
            TempData("IncludeListings") = False
            ' Same as Create: the flag is stored before the base Update runs.
            Return MyBase.Update(id, form, parentId)
        End Function
    End Class
End Namespace
