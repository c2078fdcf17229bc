' Serves the setup list for RMR multipliers through the generic EntityListController. Before each
' action, OnActionExecuting creates the repositories on one shared entity context and registers
' the multiplier validator. It also fills ViewData with the labels, eleven column widths and the
' current user's name. Only then does it call the base filter. BindModel takes the code,
' description link, effective date, multiplier, the evening/weekend relations and percents, and
' the two applies-to flags from a posted form.
Imports System.Web.Mvc
Imports CAREWeb.CAREWeb.Areas.Setup.Controllers

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class RMRMultiplierController
        Inherits EntityListController(Of CAREData.RMRMultiplier)

#Region "Database Control Definitions"
        Private RMRMultiplierRepository As CAREData.RMRMultiplierRepository
#End Region

#Region "Action Filters"
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            'Initialize the repositories.
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' Uses CAREDataRepository.Entities, so CAREDataRepository must be built before this
            ' repository.
            RMRMultiplierRepository = New CAREData.RMRMultiplierRepository(CAREDataRepository.Entities, User.Identity.Name)

            'Set the primary repository for security purposes.
            SetPrimaryRepository(RMRMultiplierRepository)

            'Set up validation.
            CustomPropertyObjectName = "SetupRMRMultiplierForm"
            AddValidator(RMRMultiplierRepository.RMRMultiplierValidator)

            'Set up the EditDisplayTemplate variables.
            ViewData("SetupItem") = "RMRMultiplier"
            ViewData("SetupItemDisplay") = "RMR Multiplier"
            ViewData("ActionButton_Width") = "7%"
            ' The eleven widths set here sum to 97%: 7+7+10+10+7+14+7+14+7+7+7.
            ViewData("Code_Width") = "7%"
            ViewData("RMRDescriptionID_Width") = "10%"
            ViewData("EffectiveDate_Width") = "10%"
            ViewData("Multiplier_Width") = "7%"
            ViewData("EveningWeekendFromRelation_Width") = "14%"
            ViewData("EveningWeekendFromPercent_Width") = "7%"
            ViewData("EveningWeekendToRelation_Width") = "14%"
            ViewData("EveningWeekendToPercent_Width") = "7%"
            ViewData("AppliesToExempt_Width") = "7%"
            ViewData("AppliesToNonExempt_Width") = "7%"
            ' Only this controller puts the signed-in user's name into ViewData, where the
            ' templates can read it.
            ViewData("UserName") = User.Identity.Name

            'Set up success messages.
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            'Add user agent for detecting browser type
            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The base filter runs after all of the above is set, so it finds the repositories and
            ' ViewData ready.
            MyBase.OnActionExecuting(filterContext)
        End Sub
#End Region

#Region "Entity Binding"
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim RMRMultiplierRecord As CAREData.RMRMultiplier = CType(entityRecord, CAREData.RMRMultiplier)
            ' Ten names are appended to the inherited PropertyList. Fields of the record that are
            ' not listed are never taken from the form.
            PropertyList.Add("Code")
            ' RMRDescriptionID is bound straight from the posted value. Any check on it is left to
            ' the registered validator.
            PropertyList.Add("RMRDescriptionID")
            PropertyList.Add("EffectiveDate")
            PropertyList.Add("Multiplier")
            PropertyList.Add("EveningWeekendFromRelation")
            PropertyList.Add("EveningWeekendFromPercent")
            PropertyList.Add("EveningWeekendToRelation")
            PropertyList.Add("EveningWeekendToPercent")
            PropertyList.Add("AppliesToExempt")
            PropertyList.Add("AppliesToNonExempt")
            ' On invalid model state, the partly bound record is still returned as the same
            ' instance. The failure is visible only through ModelState.
            If TryUpdateModel(RMRMultiplierRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return RMRMultiplierRecord
            End If
            Return entityRecord
        End Function
#End Region

#Region "Views"
        ' GET: /Setup/RMRMultiplier/
        Function Index() As ActionResult
            Return View()
        End Function
#End Region

    End Class
End Namespace
