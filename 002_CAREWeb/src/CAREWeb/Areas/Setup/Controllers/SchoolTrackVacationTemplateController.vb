' Runs the setup screens for vacation templates that belong to a track template. Before every
' action, OnActionExecuting makes a template repository the primary one for the
' EntityListController base, registers its validator, and sets labels, three column widths and
' success messages. AddVacationTemplate prepares a blank record for the shared Add view, and
' BindModel later copies four posted fields onto it. ListContentBySchoolTemplateTrackID lists the
' templates of one track template, and Delete removes one, accepting POST only.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers

  Public Class SchoolTrackVacationTemplateController
    Inherits EntityListController(Of SchoolTrackVacationTemplate)

    Private SchoolTrackVacationTemplateRepository As SchoolTrackVacationTemplateRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
      CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
      SchoolTrackVacationTemplateRepository = New SchoolTrackVacationTemplateRepository(CAREDataRepository.Entities, User.Identity.Name)
      SetPrimaryRepository(SchoolTrackVacationTemplateRepository)
      CustomPropertyObjectName = "SetupSchoolVacationTrackTemplateForm"
      ' The repository's own validator is registered, so the base can check its rules against this
      ' entity.
      AddValidator(SchoolTrackVacationTemplateRepository.SchoolTrackVacationTemplateValidator)
      ViewData("SetupItem") = "SchoolTrackVacationTemplate"
      ViewData("SetupItemDisplay") = "School Track Vacation Template"

      ViewData("ActionButton_Width") = "7%"
      ViewData("Name_Width") = "50%"
      ViewData("StartDate_Width") = "25%"
      ViewData("StopDate_Width") = "25%"

      CreateSuccessMessage = "The entry was successfully created."
      DeleteSuccessMessage = "The entry was successfully deleted."
      UpdateSuccessMessage = "The entry was successfully updated."

      ViewData("UserAgent") = Request.Headers("User-Agent")
      MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' Only the name, both dates and SchoolTrackTemplateID are bound, and no ID is assigned here. A
    ''' failed bind returns the same object.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
      Dim TemplateRecord = CType(entityRecord, SchoolTrackVacationTemplate)
      PropertyList.Add("Name")
      PropertyList.Add("StartDate")
      PropertyList.Add("StopDate")
      PropertyList.Add("SchoolTrackTemplateID")

      If TryUpdateModel(TemplateRecord, PropertyList.ToArray, form.ToValueProvider) Then
        Return TemplateRecord
      Else
        Return entityRecord
      End If
    End Function

    Function Index() As ActionResult
      Return View()
    End Function

    ''' <summary>
    ''' TemplateID becomes parentId for the shared Add view. The new record's SchoolTrackTemplateID
    ''' is not set here and is left to the form post that BindModel binds.
    ''' </summary>
    Function AddVacationTemplate(TemplateID As Integer) As ActionResult

      SetClientSideValidations()
      ViewData("parentId") = TemplateID

      Dim TemplateRecord As SchoolTrackVacationTemplate
      Try
        TemplateRecord = RepositoryInterface.New
      Catch valEx As ModelValidationException
        ProcessValidationErrors(valEx, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        TemplateRecord = RepositoryInterface.New()
      End Try
      Return View("Add", TemplateRecord)
    End Function

    ''' <summary>
    ''' Lists the vacation templates of one track template and renders them with the shared
    ''' ListContent partial.
    ''' </summary>
    Function ListContentBySchoolTemplateTrackID(TemplateID As Integer) As ActionResult
      Dim TemplateVacationByTrack = SchoolTrackVacationTemplateRepository.ListBySchoolTemplateTrackID(TemplateID)
      Return View("ListContent", TemplateVacationByTrack)
    End Function

    ''' <summary>
    ''' A failed lookup shows the Show view with a blank record. A refused delete redirects to
    ''' ListContent for the parent when InlineStyleListing is False, and otherwise redisplays the
    ''' record. Success returns the message text.
    ''' </summary>
    <HttpPost>
    Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult
      SetClientSideValidations()
      ViewData("parentId") = parentId

      Dim TemplateVacation As SchoolTrackVacationTemplate
      Try
        TemplateVacation = RepositoryInterface.Find(id)
      Catch valEx As ModelValidationException
        ProcessValidationErrors(valEx, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        Return View("Show", RepositoryInterface.New)
      End Try

      Try
        RepositoryInterface.Delete(TemplateVacation)
      Catch valEx As ModelValidationException
        ProcessValidationErrors(valEx, PrimaryRepository)
        If InlineStyleListing = False Then
          DisplayNotice(valEx.Message)
          Return RedirectToAction("ListContent", New With {Key .parentId = parentId})
        Else
          DisplayNotice(valEx.Message)
          Return View("Show", TemplateVacation)
        End If
      End Try

      Return Content(DeleteSuccessMessage)
    End Function

  End Class
End Namespace
