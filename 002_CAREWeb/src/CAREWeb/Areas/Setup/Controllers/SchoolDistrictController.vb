Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.CAREWeb


Namespace CAREWeb.Areas.Setup.Controllers

  Public Class SchoolDistrictController
    Inherits EntityListController(Of CAREData.SchoolDistrict)

    Private SchoolDistrictRepository As CAREData.SchoolDistrictRepository

    ''' <summary>
    ''' Called before the action method is invoked
    ''' </summary>
    ''' <param name="filterContext"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

      'Initialize Data Repositories
      CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
      SchoolDistrictRepository = New CAREData.SchoolDistrictRepository(CAREDataRepository.Entities, User.Identity.Name)

      'Cast repositories to their types
      SetPrimaryRepository(SchoolDistrictRepository)
      CustomPropertyObjectName = "SetupSchoolDistrictForm"
      AddValidator(SchoolDistrictRepository.SchoolDistrictValidator)


      'Initialize the ViewData.
      ViewData("SetupItem") = "School District"
      ViewData("SetupItemDisplay") = "School District"
      ViewData("Name_Width") = "87%"

      CreateSuccessMessage = "The entry was successfully created."
      DeleteSuccessMessage = "The entry was successfully deleted."
      UpdateSuccessMessage = "The entry was successfully updated."
      ViewData("UserAgent") = Request.Headers("User-Agent")
      MyBase.OnActionExecuting(filterContext)

    End Sub
    ''' <summary>
    ''' Update(model) Binding method - used to bind model based on User Interface Form Layout
    ''' </summary>
    ''' <param name="entityRecord"></param>
    ''' <param name="form"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
      Dim objectToBind As CAREData.SchoolDistrict = CType(entityRecord, CAREData.SchoolDistrict)

      PropertyList.Add("Name")

      If TryUpdateModel(objectToBind, PropertyList.ToArray, form.ToValueProvider) Then
        ' A new district (ID 0) gets its key as SaveSchoolDistrict gives it.
        If objectToBind.ID = 0 Then objectToBind.ID = GetNextID("SchoolDistrictID")
        Return objectToBind
      End If

      Return entityRecord

    End Function

    Function Index(Optional ByVal id As Integer = 0) As ActionResult

      ViewData("DistrictID") = id

      Return View()

    End Function

    Function Criteria(Optional ByVal id As Integer = 0) As ActionResult
      ViewData("DistrictID") = id
      Dim SchoolDistrict As CAREData.SchoolDistrict = SchoolDistrictRepository.Find(id)
      ViewData("DistrictName") = If(SchoolDistrict Is Nothing, "", SchoolDistrict.Name)
      Return View("_Criteria")
    End Function

    Function GetSchoolDistrict(ByVal ID As Integer) As JsonResult
      Dim SchoolDistrict As CAREData.SchoolDistrict = SchoolDistrictRepository.Find(ID)
      If SchoolDistrict Is Nothing Then Return Json(Nothing, JsonRequestBehavior.AllowGet)
      Return Json(New With {.id = SchoolDistrict.ID, .name = SchoolDistrict.Name}, JsonRequestBehavior.AllowGet)
    End Function


#Region "Search"
    ''' <summary>
    ''' Set the view for doing a search.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function ShowSearch() As ActionResult
      Return View("_Search")
    End Function

    Function Search(ByVal id As Integer?, ByVal Name As String) As ActionResult
      Dim Results As List(Of CAREData.SchoolDistrictSearch) = SchoolDistrictRepository.Search(id, Name)

      'Display Results
      Return View("_SearchResults", Results)
    End Function

    ''' <summary>
    ''' Deletes a School District
    ''' </summary>
    ''' <param name="DistrictID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpPost()>
    Function DeleteSchoolDistrict(ByVal DistrictID As Integer) As JsonResult
      Dim Record As CAREData.SchoolDistrict = SchoolDistrictRepository.Find(DistrictID)
      Dim Success = Nothing
      Dim ErrMsg As String = ""

      Try
        Success = SchoolDistrictRepository.Delete(Record)
      Catch ex As ModelValidation.ModelValidationException
        ErrMsg = ex.Message
      End Try

      Return Json(New With {.result = Success, .msg = ErrMsg}, JsonRequestBehavior.AllowGet)

    End Function
    ''' <summary>
    ''' Saves a School District.
    ''' </summary>
    ''' <param name="DistrictID"></param>
    ''' <param name="Mode"></param>
    ''' <param name="DistrictName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function SaveSchoolDistrict(ByVal Mode As String, ByVal DistrictID As Integer?, ByVal DistrictName As String) As JsonResult
      Dim Record As CAREData.SchoolDistrict
      Dim RecordSaved As CAREData.SchoolDistrict

      If Mode = "Add" Then
        Record = New CAREData.SchoolDistrict
        Record.ID = GetNextID("SchoolDistrictID")
        Record.Name = DistrictName
        RecordSaved = DirectCast(SchoolDistrictRepository, CAREData.EntityRepository(Of CAREData.SchoolDistrict)).Create(Record)
      Else
        Record = SchoolDistrictRepository.Find(DistrictID)
        Record.Name = DistrictName
        RecordSaved = DirectCast(SchoolDistrictRepository, CAREData.EntityRepository(Of CAREData.SchoolDistrict)).Update(Record)
      End If

      Return Json(New With {.DistrictID = RecordSaved.ID}, JsonRequestBehavior.AllowGet)

    End Function
    ''' <summary>
    ''' Creates a View that is used to manage a SchoolDistrict's records between School Terms, Schools, and Vacations.
    ''' </summary>
    ''' <param name="parentId">The School District's ID.</param>
    ''' <param name="id">The School Term Year.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function SchoolAndVacationList(ByVal parentId As Integer?, id As Integer?) As ActionResult
      ViewData("parentId") = parentId
      ViewData("id") = id

      Return View()
    End Function

#End Region

  End Class


End Namespace
