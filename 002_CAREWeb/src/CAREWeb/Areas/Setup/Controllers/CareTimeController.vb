Imports System.Data.Entity.Validation
Imports System.Web.Mvc
Imports CAREWeb.Extensions
Imports CAREData
Imports System.Web
Imports CAREWeb.CAREWeb
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.Setup.Controllers
  Public Class CareTimeController
    Inherits EntityListController(Of CAREData.CareTime)

    Private CareTimeRepository As CAREData.CareTimeRepository

    ''' <summary>
    ''' Handles operations prior to loading the view to initialize the repository and common viewbag values.
    ''' </summary>
    ''' <param name="filterContext">The filter context.</param>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

      'Initialize the CARE data repository
      CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

      ' The repository is built on the same Entities as CAREDataRepository, so both work through
      ' one context per request.
      CareTimeRepository = New CareTimeRepository(CAREDataRepository.Entities, User.Identity.Name)
      ' This is registered before the base call at the end of this method, so the base step sees
      ' this repository, its validator and the messages set here.
      Me.SetPrimaryRepository(CareTimeRepository)

      CustomPropertyObjectName = "SetupCareTimeForm"

      AddValidator(Me.CareTimeRepository.CareTimeValidator)

      ViewData("SetupItem") = "CareTime"
      ViewData("SetupItemDisplay") = "Care Time"

      ' ColumnWidth variables for Index View
      ViewData("ActionButton_Width") = "7%"
      ' The column widths add up to 94% (7 + 60 + 7 + 10 + 10).
      ViewData("Name_Width") = "60%"
      ViewData("Code_Width") = "7%"
      ViewData("HoursStart_Width") = "10%"
      ViewData("HoursStop_Width") = "10%"

      'Set user messages
      CreateSuccessMessage = "The entry was successfully created."
      DeleteSuccessMessage = "The entry was successfully deleted."
      UpdateSuccessMessage = "The entry was successfully updated."

      'grab the user agent string, to determine which type of browser the user is using.
      ViewData("UserAgent") = Request.Headers("User-Agent")


      'Call the base Actions
      MyBase.OnActionExecuting(filterContext)

    End Sub


    ''' <summary>
    ''' Binds the form fields to the model.
    ''' </summary>
    ''' <param name="entityRecord">The entity record.</param>
    ''' <param name="form">The form fields collection.</param>
    ''' <returns>Object.</returns>
    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object

      Dim careTime As CAREData.CareTime = entityRecord

      'Explicitly bind controller based generated form fields
      PropertyList.Add("Name")
      PropertyList.Add("Code")
      ' Only these four fields are taken from the form, and any other posted field is ignored.
      PropertyList.Add("HoursStart")
      PropertyList.Add("HoursStop")

      'Bind model will update the record with any values that are in the form.
      If TryUpdateModel(careTime, PropertyList.ToArray, form.ToValueProvider) Then
        Return careTime
      End If

      ' This is reached when binding fails. The errors are in ModelState, and the record may
      ' already hold some of the posted values.
      Return entityRecord

    End Function

    ''' <summary>
    ''' Shows the index view.
    ''' </summary>
    ''' <returns>ActionResult.</returns>
    Function Index() As ActionResult

      Return View()

    End Function

    ''' <summary>
    ''' Does the standard list creation but also adds some properties for querying.
    ''' </summary>
    ''' <param name="parentId">The parent identifier.</param>
    ''' <returns>ActionResult.</returns>
    Overrides Function ListContent(Optional parentId As Integer = 0) As ActionResult
      ' Picks up the overlap result left by Create or Update. TempData is cleared once it is read,
      ' so a later listing shows no overlap.
      ViewData("DateRangeOverlap") = TempData("DateRangeOverlap")
      Return MyBase.ListContent(parentId)
    End Function
    Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult

      ' An empty field becomes Nothing. Any other text is converted to Decimal, so non-numeric
      ' input throws before the create runs.
      Dim hrswork As Decimal? = If(form("HoursStop") = "", CType(Nothing, Decimal?), CDec(form("HoursStop")))
      Dim hrstart As Decimal? = If(form("HoursStart") = "", CType(Nothing, Decimal?), CDec(form("HoursStart")))
      ' TempData keeps the result into the next request, where ListContent copies it into
      ' ViewData.
      TempData("DateRangeOverlap") = CareTimeRepository.DateRangeOverlap(hrstart, hrswork, form("CareTimeID"))

      Return MyBase.Create(form, parentId)
    End Function
    Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As ActionResult

      ' Overlap is only checked when both hours are filled in. Otherwise no overlap result is
      ' stored for this update.
      If form("HoursStart") <> "" And form("HoursStop") <> "" Then


        Dim hrswork As Decimal = form("HoursStart")
        Dim hrstart As Decimal = form("HoursStop")
        ' Whatever the variable names say, the start hours go first and the stop hours second, the
        ' same order as in Create.
        TempData("DateRangeOverlap") = CareTimeRepository.DateRangeOverlap(hrswork, hrstart, form("CareTimeID"))
      End If

      Return MyBase.Update(id, form, parentId)
    End Function

  End Class
End Namespace
