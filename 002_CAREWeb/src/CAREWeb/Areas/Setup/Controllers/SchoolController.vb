' Runs the setup screens for schools: listing schools under a district, adding, showing, deleting
' and searching them, and returning one school as JSON. Before every action, OnActionExecuting
' builds a data repository for the signed-in user and makes a school repository the primary one
' for the EntityListController base. It also registers that repository's validator and puts
' labels, column widths, flags and success messages in place. Posted forms come back through
' BindModel, which copies only a fixed set of fields onto the entity. Actions that meet a
' validation or system error record it and still return a view, backed by an empty list or a blank
' record.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Setup.Controllers

Public Class SchoolController
    Inherits EntityListController(Of School)

    ''' <summary>
    ''' Both repositories are rebuilt for each action in OnActionExecuting, so each action sees
    ''' instances tied to the current user name.
    ''' </summary>
    Private SchoolRepository As SchoolRepository
    Private SchoolDistrictRepository As SchoolDistrictRepository

    ''' <summary>
    ''' Every repository here is built from the same context and user name. The base handler is
    ''' called last, after the primary repository, validator, flags and messages are set.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
      CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
      SchoolRepository = New SchoolRepository(CAREDataRepository.Entities, User.Identity.Name)
      SchoolDistrictRepository = CAREDataRepository.SchoolDistrictRepository
      SetPrimaryRepository(SchoolRepository)
      CustomPropertyObjectName = "SetupSchoolForm"
      AddValidator(SchoolRepository.SchoolValidator)
      ' Because this is False, a refused delete redirects to the list content with a notice
      ' instead of redisplaying the record.
      InlineStyleListing = False
      ViewData("SetupItem") = "School"
      ViewData("SetupItemDisplay") = "School"

      ViewData("ActionButton_Width") = "7%"
      ViewData("Name_Width") = "87%"

      CreateSuccessMessage = "The entry was successfully created."
      DeleteSuccessMessage = "The entry was successfully deleted."
      UpdateSuccessMessage = "The entry was successfully updated."

      ViewData("UserAgent") = Request.Headers("User-Agent")
      MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' Only the listed properties are bound from the form, so other posted fields never reach the
    ''' entity. A new record arrives with ID 0 and takes the next "SchoolID" value from
    ''' Utilities.GetNextID, while an edited record with ID 42 keeps 42. When binding fails, the
    ''' same object comes back without a new ID.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
      Dim SchoolRecord = CType(entityRecord, School)
      PropertyList.Add("Name")
      PropertyList.Add("Address1")
      PropertyList.Add("Address2")
      PropertyList.Add("City")
      PropertyList.Add("State")
      PropertyList.Add("ZipCode")
      PropertyList.Add("Phone")
      PropertyList.Add("Extension")
      PropertyList.Add("SchoolDistrictID")
      PropertyList.Add("Inactive")
      PropertyList.Add("Contact")
      PropertyList.Add("EmailAddress")

      If TryUpdateModel(SchoolRecord, PropertyList.ToArray, form.ToValueProvider) Then
        If SchoolRecord.ID = 0 Then SchoolRecord.ID = Utilities.GetNextID("SchoolID")
        Return SchoolRecord
      Else
        Return entityRecord
      End If
    End Function

    Function Index() As ActionResult
      Return View()
    End Function

    Function SchoolList(DistrictID As Integer?, SchoolID As Integer?) As ActionResult
      ViewData("parentId") = DistrictID
      ViewData("id") = SchoolID
      Return View("List")
    End Function

    ''' <summary>
    ''' A validation or system error is recorded and an empty list is rendered, so the ListContent
    ''' view always gets a model.
    ''' </summary>
    Function SchoolListContent(parentId As Integer?, id As Integer?) As ActionResult
      ViewData("parentId") = parentId
      Dim schools As List(Of School)
      Try
        schools = SchoolRepository.SchoolList(parentId, id)
      Catch valEx As ModelValidation.ModelValidationException
        ProcessValidationErrors(valEx, PrimaryRepository)
        schools = New List(Of School)
      Catch ex As Exception
        ProcessSystemError(ex)
        schools = New List(Of School)
      End Try

      Return View("ListContent", schools)
    End Function

    'GET: /Setup/School/Add
    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
      SetClientSideValidations()
      ViewData("parentId") = parentId
      Dim SchoolDistrict = SchoolDistrictRepository.Find(parentId)
      Dim SchoolRecord As School
      Try
        SchoolRecord = SchoolRepository.[New]
      Catch valEx As ModelValidation.ModelValidationException
        ProcessValidationErrors(valEx, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        SchoolRecord = RepositoryInterface.New()
      End Try
      If SchoolDistrict IsNot Nothing Then
        SchoolRecord.SchoolDistrictID = parentId
        SchoolRecord.SchoolDistrict = SchoolDistrict
      End If
      Return View(SchoolRecord)
    End Function

    ''' <summary>
    ''' Answers GET requests with the school's fields. districtName is null when the school has no
    ''' district attached.
    ''' </summary>
    Function Find(ID As Integer) As JsonResult
      Dim School As CAREData.School = SchoolRepository.Find(ID)
      Return Json(New With {.districtID = School.SchoolDistrictID, .districtName = If(School.SchoolDistrict IsNot Nothing, School.SchoolDistrict.Name, Nothing), .name = School.Name, .id = School.ID, .address1 = School.Address1, .address2 = School.Address2, .city = School.City, .state = School.State, .zipcode = School.ZipCode, .phone = School.Phone, .extension = School.Extension, .contact = School.Contact, .emailAddress = School.EmailAddress, .inactive = School.Inactive}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' A failed lookup shows the Show view with a blank record. A refused delete redirects to
    ''' ListContent for the same parent, since InlineStyleListing is False here. Success returns the
    ''' message text rather than a view.
    ''' </summary>
    Public Overrides Function Delete(id As Integer, Optional parentId As Integer = 0) As ActionResult

      SetClientSideValidations()
      ViewData("parentId") = parentId

      Dim School As School
      Try
        School = RepositoryInterface.Find(id)
      Catch valEx As ModelValidation.ModelValidationException
        ProcessValidationErrors(valEx, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        Return View("Show", RepositoryInterface.New)
      End Try

      Try
        RepositoryInterface.Delete(School)
      Catch valEx As ModelValidation.ModelValidationException
        ProcessValidationErrors(valEx, PrimaryRepository)
        If InlineStyleListing = False Then
          DisplayNotice(valEx.Message)
          Return RedirectToAction("ListContent", New With {Key .parentId = parentId})
        Else
          DisplayNotice(valEx.Message)
          Return View("Show", School)
        End If
      End Try

      Return Content(DeleteSuccessMessage)
    End Function

    ''' <summary>
    ''' The caller's url is kept in ViewData as "CalledForm" before the base builds the Show result.
    ''' </summary>
    Public Overrides Function Show(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
      ViewData("CalledForm") = url
      Return MyBase.Show(id, parentId, url)
    End Function

    Function ShowSearch(CalledFromSchoolDistrict As String) As ActionResult
      ViewData("CalledFromSchoolDistrict") = CalledFromSchoolDistrict
      Return View("_Search")
    End Function

    ''' <summary>
    ''' All four criteria go straight to the repository search, and the _SearchResults partial
    ''' renders whatever list comes back.
    ''' </summary>
    Function Search(id As Integer?, Name As String, StreetAddress As String, City As String) As ActionResult
      Dim SchoolList = SchoolRepository.Search(id, Name, StreetAddress, City)
      Return View("_SearchResults", SchoolList)
    End Function

  End Class
End Namespace
