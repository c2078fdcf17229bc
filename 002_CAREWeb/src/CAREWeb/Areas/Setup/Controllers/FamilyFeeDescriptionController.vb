' Serves the family fee description setup list through EntityListController, along with a criteria
' view and a JSON lookup of descriptions. OnActionExecuting creates the repositories per request,
' registers the validator, sets the Name column width, and then runs the base filter. BindModel
' binds only the name from a posted form. GetFamilyFeeDescription reads the CAREDataRepository
' created by that filter and returns the descriptions sorted by name, keyed by ID, with an empty
' entry at key "0" first.
Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Setup.Controllers

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class FamilyFeeDescriptionController
        Inherits EntityListController(Of CAREData.FamilyFeeDescription)

#Region "Database Control Definitions"
        Private FamilyFeeDescriptionRepository As CAREData.FamilyFeeDescriptionRepository
#End Region

#Region "Action Filters"
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            'Initialize the repositories.
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' Shares CAREDataRepository.Entities, so that repository must be created first.
            FamilyFeeDescriptionRepository = New CAREData.FamilyFeeDescriptionRepository(CAREDataRepository.Entities, User.Identity.Name)

            'Set the primary repository for security purposes.
            SetPrimaryRepository(FamilyFeeDescriptionRepository)

            'Set up validation.
            CustomPropertyObjectName = "SetupForm"
            AddValidator(FamilyFeeDescriptionRepository.FamilyFeeDescriptionValidator)

            'Set up the EditDisplayTemplate variables.
            ViewData("Name_Width") = "80%"

            'Set up success messages.
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            'Add user agent for detecting browser type
            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub
#End Region

#Region "Entity Binding"
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim descriptionRecord As CAREData.FamilyFeeDescription = CType(entityRecord, CAREData.FamilyFeeDescription)
            ' Name is the only field taken from the form.
            PropertyList.Add("Name")

            ' The same instance is returned whether or not binding is valid. Errors are reported
            ' only through ModelState.
            If TryUpdateModel(descriptionRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return descriptionRecord
            End If
            Return entityRecord
        End Function

#End Region

#Region "Views"
        ' GET: /Setup/FamilyFeeDescription/
        Function Index() As ActionResult
            Return View()
        End Function

        Function Criteria() As ActionResult
            ' Returns the view named "_Criteria" rather than the action's default view.
            Return View("_Criteria")
        End Function

#End Region

#Region "Data Functions"

        Function GetFamilyFeeDescription() As JsonResult
            ' Relies on CAREDataRepository having been created in OnActionExecuting for this
            ' request.
            Dim OrderedFamilyFeeDescriptionList = CAREDataRepository.FamilyFeeDescriptions().OrderBy(Function(e) e.Name).ToList()

            Dim dict = New Dictionary(Of String, String)

            ' The "0" key with an empty name gives an empty first choice. An item whose ID is 0,
            ' or two items with the same ID, would make Dictionary.Add throw ArgumentException.
            dict.Add("0", "")

            For Each feeDescriptionItem In OrderedFamilyFeeDescriptionList
                ' For items ID 3 "Registration" and ID 1 "Late", sorting by name adds "1"→"Late"
                ' and then "3"→"Registration" after the "0" entry.
                dict.Add(CStr(feeDescriptionItem.ID), feeDescriptionItem.Name)
            Next

            ' AllowGet is needed because MVC rejects GET requests for a JsonResult by default. The
            ' payload's ffDescription member holds the ID-to-name map.
            Return Json(New With {.ffDescription = dict}, JsonRequestBehavior.AllowGet)
        End Function

#End Region

    End Class
End Namespace
