' Manages the contact records attached to a family service need: name, communication type, phone
' number and extension. OnActionExecuting builds the repositories, registers the contacts
' repository and its validator with the base list controller, and turns off inline-style listing.
' BindModel binds a fixed property list for the base create and edit flow. DeleteDetail and
' UpdateDetail each work on a single record by id, returning JSON or the Show or Edit view.
Imports CAREWeb.NotificationService
Imports CAREWeb.CAREWeb.Areas.ATS.Controllers
Imports System.Web.Mvc
Imports CAREData
Imports System.Web.UI

Namespace CAREWeb.Areas.CaseManagement.Controllers
  Public Class FamilyServiceNeedContactsController
    Inherits EntityListController(Of FamilyServiceNeedContact)

    Private FamilyServiceNeedContactsRepository As FamilyServiceNeedContactsRepository
    Private FamilyRepository As FamilyRepository

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The repository and the validator are registered before MyBase.OnActionExecuting, so the base
    ''' controller uses them for the action being run.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

      ' Instantiate a repositories to access the data model.
      CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
      FamilyRepository = CAREDataRepository.FamilyRepository(0)

      ' Get the parentId from the context
      Dim FamilyEmploymentID As Integer = filterContext.RouteData.Values("parentId")
      If FamilyEmploymentID = 0 Then
        FamilyEmploymentID = filterContext.HttpContext.Request.QueryString("parentId")
      End If
      If FamilyEmploymentID = 0 Then
        FamilyEmploymentID = filterContext.RouteData.Values("Id")
      End If
      If FamilyEmploymentID = 0 Then
        FamilyEmploymentID = filterContext.HttpContext.Request.QueryString("Id")
      End If

      FamilyServiceNeedContactsRepository = CAREDataRepository.FamilyServiceNeedContactsRepository(0)
      SetPrimaryRepository(FamilyServiceNeedContactsRepository)

      ' Derive custom property object name from the prefix of the view being processed
      CustomPropertyObjectName = "FamilyServiceNeedContacts"

      AddValidator(FamilyServiceNeedContactsRepository.FamilyServiceNeedContactsValidator)

      InlineStyleListing = False

      MyBase.OnActionExecuting(filterContext)

    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

      Dim FamilyServiceNeedContact As FamilyServiceNeedContact = entityRecord

      ' TryUpdateModel binds only these properties. FamilyServiceNeedID links the contact to its
      ' service need.
      PropertyList.Add("FamilyServiceNeedID")
      PropertyList.Add("CommTypeID")
      PropertyList.Add("ContactName")
      PropertyList.Add("PhoneNumber")
      PropertyList.Add("Extension")

      If TryUpdateModel(FamilyServiceNeedContact, PropertyList.ToArray, form.ToValueProvider) Then
        Return FamilyServiceNeedContact
      End If
      Return entityRecord
    End Function
    <HttpPost>
    Function DeleteDetail(id As Integer) As JsonResult
      Dim detailRecord As FamilyServiceNeedContact = FamilyServiceNeedContactsRepository.Find(id)

      Dim DeleteSuccess As Boolean = FamilyServiceNeedContactsRepository.DeleteDetail(detailRecord)

      Return Json(New With {.result = DeleteSuccess}, JsonRequestBehavior.AllowGet)

    End Function

    <ValidateInput(False)>
    Public Function UpdateDetail(form As FormCollection) As ActionResult

      Dim entityRecord As New FamilyServiceNeedContact
      Dim id As String = form("id")

      ' Initialize repositories required for entity property data bindings
      If FamilyServiceNeedContactsRepository Is Nothing Then
        FamilyServiceNeedContactsRepository = CAREDataRepository.FamilyServiceNeedContactsRepository(0)
      End If

      Try
        entityRecord = FamilyServiceNeedContactsRepository.Find(id)

        entityRecord.ContactName = form("ContactName")
        entityRecord.CommTypeID = form("ContactTypeID")
        entityRecord.PhoneNumber = form("PhoneNumber")
        entityRecord.Extension = form("Extension")

        FamilyServiceNeedContactsRepository.UpdateDetail(entityRecord)

        Return View("Show", entityRecord)

      Catch ex As ModelValidation.ModelValidationException
        ' Validation failures are recorded against the primary repository and shown as a notice.
        ' The Edit view is then shown again with the posted values already applied to the record.
        Dim baseException As Exception = ex
        ProcessValidationErrors(baseException, PrimaryRepository)
        ex = baseException
        DisplayNotice(ex.Message)
        Return View("Edit", entityRecord)

      Catch ex As Exception
        ' Process base system errors
        Dim baseException As Exception = ex
        ' Any other error is processed as a system error and also returns the Edit view with the
        ' message as a notice.
        ProcessSystemError(baseException)
        DisplayNotice(ex.Message)
        Return View("Edit", entityRecord)
      End Try
    End Function

  End Class
End Namespace
