' Handles poverty-threshold setup screens by configuring a shared list controller base for this
' entity on every request. OnActionExecuting builds the repositories, registers the validator, and
' fills view settings and success messages before the base class runs. BindModel copies only
' family size and income from a posted form into a record, with thousands separators removed from
' income.
Imports CAREData
Imports System.Web.Mvc
Imports CAREWeb.Helpers
Imports log4net
Imports System.Web
Imports CAREData.Resources

Namespace CAREWeb.Areas.Setup.Controllers
    ''' <summary>
    ''' Setup controller for poverty thresholds, each an income figure for a family size.
    ''' </summary>
    Public Class PovertyThresholdController
        Inherits EntityListController(Of PovertyThreshold)

        Dim PovertyThresholdRepository As PovertyThresholdRepository

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = (New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name))
            ' Builds the threshold repository on the same entities as CAREDataRepository, so both
            ' work through one context.
            Me.PovertyThresholdRepository = New CAREData.PovertyThresholdRepository(CAREDataRepository.Entities, User.Identity.Name)

            ' Registering it as primary lets the base class's list actions act on poverty
            ' thresholds.
            SetPrimaryRepository(Me.PovertyThresholdRepository)

            CustomPropertyObjectName = "SetupPovertyThresholdForm"

            AddValidator(PovertyThresholdRepository.PovertyThresholdValidator)

            ViewData("SetupItem") = "PovertyThreshold"
            ViewData("SetupItemDisplay") = "Poverty Threshold"

            ' List column widths as percentages, keyed by field name.
            ViewData("ActionButton_Width") = "7%"
            ViewData("Income_Width") = "73%"
            ViewData("FamilySize_Width") = "7%"


            CreateSuccessMessage = DataResources.DataSource_CreateSuccessMessage
            DeleteSuccessMessage = DataResources.DataSource_DeleteSuccessMessage
            UpdateSuccessMessage = DataResources.DataSource_UpdateSuccessMessage

            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' The base runs last, so it sees the repositories, validator and settings made above.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Dim PovertyThresholdRecord = DirectCast(entityRecord, PovertyThreshold)

            ' Only these fields are bound. A posted income of "12,880" becomes "12880" before
            ' binding.
            PropertyList.Add("FamilySize")
            PropertyList.Add("Income")

            ' remove commas from the formatted income string
            form("Income") = form("Income").Replace(",", "")

            ' DirectCast does not copy, so both branches return the same object. A failed update
            ' leaves its errors in ModelState.
            If TryUpdateModel(PovertyThresholdRecord, PropertyList.ToArray(), form.ToValueProvider) Then
                Return PovertyThresholdRecord
            Else
                Return entityRecord
            End If
        End Function

        '' GET: Setup/PovertyThreshold
        Function Index() As ActionResult
            Return View()
        End Function

    End Class
End Namespace
