' Runs the setup screens for food program eligibility status entries. Each request creates the
' data repository and the entity repository for the signed-in user, registers the entity
' repository and its validator with the generic list base class, and sets the view data the shared
' setup views use. Deletion uses the inherited Delete, because none is overridden here.
#Region "Namespaces"

Imports System.Web.Mvc
Imports CAREData

#End Region

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class FoodProgramEligibilityStatusController
        Inherits EntityListController(Of FoodProgramEligibilityStatus)

#Region "Declarations"

        Private FoodProgramEligibilityStatusRepository As FoodProgramEligibilityStatusRepository
#End Region

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            FoodProgramEligibilityStatusRepository = New FoodProgramEligibilityStatusRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(FoodProgramEligibilityStatusRepository)

            CustomPropertyObjectName = "SetupForm"

            AddValidator(FoodProgramEligibilityStatusRepository.FoodProgramEligibilityStatusValidator)


            ViewData.Add("SetupItem", "FoodProgramEligibilityStatus")
            ViewData.Add("SetupItemDisplay", "Food Program Eligibility Status")
            ViewData.Add("ActionButton_Width", "7%")
            ViewData.Add("Code_Width", "7%")
            ' ViewData.Add throws if a key already exists. The three columns take 7 + 7 + 80 = 94
            ' percent of the width.
            ViewData.Add("Name_Width", "80%")

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData.Add("UserAgent", Request.Headers("User-Agent"))

            ' Call OnActionExecuting
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim FoodProgramEligibilityStatus = DirectCast(entityRecord, FoodProgramEligibilityStatus)
            PropertyList.Add("Name")
            PropertyList.Add("Code")

            ' The whitelist limits binding to Name and Code. A failed bind leaves its errors in
            ' ModelState and still hands the record back.
            If (TryUpdateModel(FoodProgramEligibilityStatus, PropertyList.ToArray(), form.ToValueProvider())) Then
                Return FoodProgramEligibilityStatus
            End If

            Return entityRecord


        End Function

        Function Index() As ActionResult
            Return View()
        End Function

    End Class

End Namespace
