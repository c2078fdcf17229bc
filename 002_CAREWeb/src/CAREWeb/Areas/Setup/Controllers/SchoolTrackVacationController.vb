' Runs the setup screens for the vacations of a school track. Before every action,
' OnActionExecuting makes a vacation repository the primary one for the EntityListController base,
' registers its validator, and sets labels, a column width and success messages. BindModel limits
' form binding to five fields. Add prepares a blank vacation under a track, Delete removes one,
' and GetSchoolTrackVacation returns an ID and name as JSON.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class SchoolTrackVacationController
        Inherits EntityListController(Of SchoolTrackVacation)

        ''' <summary>
        ''' Rebuilt for each action from the shared context and the current user name.
        ''' </summary>
        Private SchoolTrackVacationRepository As SchoolTrackVacationRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
      CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
      SchoolTrackVacationRepository = New SchoolTrackVacationRepository(CAREDataRepository.Entities, User.Identity.Name)
      SetPrimaryRepository(SchoolTrackVacationRepository)
      CustomPropertyObjectName = "SetupSchoolTrackVacationForm"
      AddValidator(SchoolTrackVacationRepository.SchoolTrackVacationValidator)
      ViewData("SetupItem") = "SchoolTrackVacation"
      ViewData("SetupItemDisplay") = "School Track Vacation"

      ViewData("ActionButton_Width") = "7%"

      CreateSuccessMessage = "The entry was successfully created."
      DeleteSuccessMessage = "The entry was successfully deleted."
      UpdateSuccessMessage = "The entry was successfully updated."

      ViewData("UserAgent") = Request.Headers("User-Agent")
      MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' Only these five fields bind from the form, SchoolTrackID among them. Unlike the school and
    ''' track controllers, no ID is assigned here. A failed bind returns the record as passed in.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
      Dim TrackVacationRecord = CType(entityRecord, SchoolTrackVacation)
      PropertyList.Add("SchoolTrackVacationTemplateID")
      PropertyList.Add("Name")
      PropertyList.Add("StartDate")
      PropertyList.Add("StopDate")
      PropertyList.Add("SchoolTrackID")

      If TryUpdateModel(TrackVacationRecord, PropertyList.ToArray, form.ToValueProvider) Then
        Return TrackVacationRecord
      Else
        Return entityRecord
      End If
    End Function

    Function Index() As ActionResult
      Return View()
    End Function

    'GET: /Setup/SchoolTrackVacation/Add
    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
      SetClientSideValidations()
      ViewData("parentId") = parentId

      Dim TrackVacationRecord As SchoolTrackVacation
      Try
        TrackVacationRecord = SchoolTrackVacationRepository.[New]
      Catch valEx As ModelValidationException
        ProcessValidationErrors(valEx, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        TrackVacationRecord = RepositoryInterface.New()
      End Try

      TrackVacationRecord.SchoolTrackID = parentId

      Return View(TrackVacationRecord)
    End Function

    ''' <summary>
    ''' A failed lookup shows the Show view with a blank record. A refused delete shows a notice and
    ''' the Show view with the same vacation, whatever InlineStyleListing holds. Success returns
    ''' only the message text.
    ''' </summary>
    Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult
      SetClientSideValidations()
      ViewData("parentId") = parentId

      Dim TrackVacation As SchoolTrackVacation
      Try
        TrackVacation = RepositoryInterface.Find(id)
      Catch valEx As ModelValidationException
        ProcessValidationErrors(valEx, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        Return View("Show", RepositoryInterface.New)
      End Try

      Try
        RepositoryInterface.Delete(TrackVacation)
      Catch valEx As ModelValidationException
        ProcessValidationErrors(valEx, PrimaryRepository)
        If InlineStyleListing = False Then
          DisplayNotice(valEx.Message)
          Return View("Show", TrackVacation)
        Else
          DisplayNotice(valEx.Message)
          Return View("Show", TrackVacation)
        End If
      End Try

      Return Content(DeleteSuccessMessage)
    End Function

    ''' <summary>
    ''' Returns only the vacation's ID and name, and allows GET requests.
    ''' </summary>
    Public Function GetSchoolTrackVacation(ID As Integer) As JsonResult
      Dim TrackVacation = SchoolTrackVacationRepository.Find(ID)
      Return Json(New With {.id = TrackVacation.ID, .name = TrackVacation.Name}, JsonRequestBehavior.AllowGet)
    End Function
  End Class
End Namespace
