Imports System.Web.Mvc
Imports CAREData
Imports System.Web

Namespace CAREWeb.Areas.Setup.Controllers
  Public Class ComplianceTaskController
    Inherits EntityListController(Of CAREData.ComplianceTask)

    Private ComplianceTaskRepository As CAREData.ComplianceTaskRepository

    ''' <summary>
    ''' Handles operations prior to loading the view to initialize the repository and common viewbag values.
    ''' </summary>
    ''' <param name="filterContext">The filter context.</param>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

      'Initialize the CARE data repository
      CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

      ComplianceTaskRepository = New ComplianceTaskRepository(CAREDataRepository.Entities, User.Identity.Name)
      ' This is registered before the base call, so the base step sees this repository, its
      ' validator and the messages set here.
      Me.SetPrimaryRepository(ComplianceTaskRepository)

      CustomPropertyObjectName = "SetupComplianceTaskForm"

      AddValidator(Me.ComplianceTaskRepository.ComplianceTaskValidator)

      ViewData("SetupItem") = "ComplianceTask"
      ViewData("SetupItemDisplay") = "Compliance Task"

      ' ColumnWidth variables for Index View
      ViewData("ActionButton_Width") = "7%"
      ' The column widths add up to 101% (7 + 7 + 66 + 7 + 7 + 7).
      ViewData("Code_Width") = "7%"
      ViewData("Name_Width") = "66%"
      ViewData("Family_Width") = "7%"
      ViewData("Provider_Width") = "7%"
      ViewData("Schedule_Width") = "7%"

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

      Dim complianceTask As CAREData.ComplianceTask = entityRecord

      'Explicitly bind controller based generated form fields

      PropertyList.Add("Name")
      PropertyList.Add("Code")
      PropertyList.Add("Family")
      PropertyList.Add("Provider")
      ' Only these five fields are taken from the form, and any other posted field is ignored.
      PropertyList.Add("Schedule")

      'Bind model will update the record with any values that are in the form.
      If TryUpdateModel(complianceTask, PropertyList.ToArray, form.ToValueProvider) Then
        Return complianceTask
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
    ''' Errors from the lookup or the delete are shown to the user rather than thrown.
    ''' </summary>
    Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult

      SetClientSideValidations()
      ViewData("parentId") = parentId

      'See if there are any dependencies
      Dim employeeRecord As CAREData.ComplianceTask
      Try
        employeeRecord = RepositoryInterface.Find(id)
      Catch ex As ModelValidation.ModelValidationException
        ' If the lookup fails validation, nothing is deleted and a blank new record is shown with
        ' security validation cancelled.
        ProcessValidationErrors(ex, Me.PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        Return View("Show", RepositoryInterface.New)
      End Try

      Try
        RepositoryInterface.Delete(employeeRecord)
      Catch ex As ModelValidation.ModelValidationException
        ProcessValidationErrors(ex, Me.PrimaryRepository)
        ' Without inline listing, the notice is shown and the user is sent back to the list. With
        ' inline listing, the same record stays on screen.
        If InlineStyleListing = False Then
          DisplayNotice(ex.Message)
          Return RedirectToAction("ListContent", New With {.parentId = parentId})
        Else
          'Stay on the page
          DisplayNotice(ex.Message)
          Return View("Show", employeeRecord)
        End If
      End Try

      ' On success the message is returned as plain text, not a view.
      Return Content(DeleteSuccessMessage)

    End Function
  End Class
End Namespace
