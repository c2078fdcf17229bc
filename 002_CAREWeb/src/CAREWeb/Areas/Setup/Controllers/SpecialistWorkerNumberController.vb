' Provides the setup screen for specialist worker numbers. Before each action it takes the
' worker-number repository from the per-request data wrapper, makes it the primary repository and
' registers its validator, messages and view data. Saving binds the specialist link, the number
' and its start and stop dates. Edit and Index go straight to the inherited or default views.
Imports CAREData
Imports System.Web.Mvc
Imports CAREWeb.Helpers
Imports log4net
Imports System.Web
Imports CAREData.Resources

Namespace CAREWeb.Areas.Setup.Controllers

    Public Class SpecialistWorkerNumberController
        Inherits EntityListController(Of SpecialistWorkerNumber)

        Dim SpecialistWorkerNumberRepository As SpecialistWorkerNumberRepository

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = (New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name))
            ' This controller takes the wrapper's own worker-number repository instead of
            ' constructing a new one over its Entities, as the specialist controller does.
            Me.SpecialistWorkerNumberRepository = CAREDataRepository.SpecialistWorkerNumberRepository

            SetPrimaryRepository(Me.SpecialistWorkerNumberRepository)

            CustomPropertyObjectName = "SetupSpecialistWorkerNumberForm"

            AddValidator(SpecialistWorkerNumberRepository.SpecialistWorkerNumberValidator)

            ViewData("SetupItem") = "SpecialistWorkerNumber"

            ViewData("UserName") = User.Identity.Name
            CreateSuccessMessage = DataResources.DataSource_CreateSuccessMessage
            DeleteSuccessMessage = DataResources.DataSource_DeleteSuccessMessage
            UpdateSuccessMessage = DataResources.DataSource_UpdateSuccessMessage

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Dim SpecialistWorkerNumberRecord As SpecialistWorkerNumber = DirectCast(entityRecord, SpecialistWorkerNumber)

            ' SpecialistID is whitelisted, so the posted form decides which specialist the number
            ' belongs to. StartDate and StopDate come from the form as well.
            PropertyList.Add("SpecialistID")
            PropertyList.Add("WorkerNumber")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")

            If TryUpdateModel(SpecialistWorkerNumberRecord, PropertyList.ToArray(), form.ToValueProvider) Then
                Return SpecialistWorkerNumberRecord
            Else
                Return entityRecord
            End If
        End Function

        Public Overrides Function Edit(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
            ' This override only passes the call on, so editing behaves exactly like the inherited
            ' Edit.
            Return MyBase.Edit(id, parentId, url)
        End Function


        '' GET: Setup/SpecialistWorkerNumber
        Function Index() As ActionResult
            Return View()
        End Function

    End Class
End Namespace
