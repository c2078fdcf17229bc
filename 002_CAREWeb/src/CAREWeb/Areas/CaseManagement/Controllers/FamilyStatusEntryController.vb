' Manages a family's dated status entries through the generic EntityListController.
' OnActionExecuting builds the family-scoped repository and validator before each action.
' OnActionExecuted adds the family's red-flag status to ViewData after each action, so every view
' rendered by this controller receives it.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class FamilyStatusEntryController
        Inherits EntityListController(Of FamilyStatusEntry)

        Dim FamilyStatusEntryRepository As FamilyStatusEntryRepository

        Dim FamilyRepository As FamilyRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            'CAREData.CAREDataRepository is called because there is no CAREDataRespository at the Episode level
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            Dim parentid As Integer = filterContext.RouteData.Values("parentId")
            'If parentId is 0, then the Post method is used to pass the ParentId 
            If parentid = 0 Then parentid = filterContext.HttpContext.Request.QueryString("parentId")

            FamilyStatusEntryRepository = CAREDataRepository.FamilyStatusEntryRepository(parentid)
            SetPrimaryRepository(FamilyStatusEntryRepository)

            CustomPropertyObjectName = "FamilyStatusEntryForm"

            AddValidator(FamilyStatusEntryRepository.StatusEntryValidator)
            CreateSuccessMessage = "The status entry was successfully created."
            DeleteSuccessMessage = "The status entry was successfully deleted."
            UpdateSuccessMessage = "The status entry was successfully updated."

            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' The family repository is created with id 0 because only its RedFlagStatus lookup is
        ''' used. The parent id is resolved the same way as before the action, and a missing id sets
        ''' the flag to False instead of querying.
        ''' </summary>
        Protected Overrides Sub OnActionExecuted(filterContext As System.Web.Mvc.ActionExecutedContext)

            FamilyRepository = CAREDataRepository.FamilyRepository(0)

            Dim parentid As Integer = filterContext.RouteData.Values("parentId")
            If parentid = 0 Then parentid = filterContext.HttpContext.Request.QueryString("parentId")
            If parentid > 0 Then
                ViewData("RedFlagStatus") = FamilyRepository.RedFlagStatus(parentid)

            Else
                ViewData("RedFlagStatus") = False
            End If

            MyBase.OnActionExecuted(filterContext)
        End Sub


        ''' <summary>
        ''' Only the family, status, start and stop dates and memo are bound from the form. The same
        ''' record object is returned whether or not binding succeeds, with any errors left in
        ''' ModelState.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
            Dim localRecord = DirectCast(entityRecord, FamilyStatusEntry)

            PropertyList.Add("FamilyID")
            PropertyList.Add("StatusID")
            PropertyList.Add("StatusStartDate")
            PropertyList.Add("StatusStopDate")
            PropertyList.Add("StatusMemo")
            If TryUpdateModel(localRecord, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return localRecord
            Else
                Return entityRecord
            End If
        End Function

    End Class
End Namespace
