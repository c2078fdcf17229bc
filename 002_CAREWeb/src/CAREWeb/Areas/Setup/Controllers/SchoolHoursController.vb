' Serves the School Hours setup list on EntityListController, where each record is tied to a
' school through SchoolID. Before each action it takes the school repository from
' CAREDataRepository and builds the hours repository. BindModel binds the name and the Monday to
' Friday hour fields, and gives new records an ID from GetNextID. Add presets SchoolID from
' parentId, and GetSchoolHours and Information return one record as JSON or as a partial view.
Imports System.Web.Mvc
Imports vb = Microsoft.VisualBasic
Imports cc = CAREData.ControlConstants
Imports EF = System.Data.Entity
Imports ExtMethods = CAREData.ExtensionMethods

Namespace CAREWeb.Areas.Setup.Controllers
Public Class SchoolHoursController : Inherits EntityListController(Of CAREData.SchoolHour)
    Private SchoolHoursRepository As CAREData.SchoolHoursRepository
    Private SchoolRepository As CAREData.SchoolRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        Me.CAREDataRepository =
            New CAREData.CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)

        ' Taken from CAREDataRepository, so it must be assigned after CAREDataRepository is
        ' created.
        Me.SchoolRepository = CAREDataRepository.SchoolRepository

        Me.SchoolHoursRepository =
            New CAREData.SchoolHoursRepository(Me.CAREDataRepository.Entities, Me.User.Identity.Name)
        Me.PrimaryRepository = Me.SchoolHoursRepository
        Me.CustomPropertyObjectName = "SetupSchoolHoursForm"
        Me.AddValidator(Me.SchoolHoursRepository.SchoolHoursValidator)
        ViewData($"SetupItem") = "SchoolHours"
        ViewData($"SetupItemDisplay") = "School Hours"
        ViewData($"ActionButton_Width") = "7%"
        ViewData($"Name_Width") = "87%"
        Me.CreateSuccessMessage = "The entry was successfully created."
        Me.DeleteSuccessMessage = "The entry was successfully deleted."
        Me.UpdateSuccessMessage = "The entry was successfully updated."
        ViewData($"UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim entity As CAREData.SchoolHour = DirectCast(entityRecord, CAREData.SchoolHour)
        ' For each weekday, three fields are bound: Hours, HoursFrom and HoursTo.
        PropertyList.Add("SchoolID")
        PropertyList.Add("Name")
        PropertyList.Add("MondayHours")
        PropertyList.Add("MondayHoursFrom")
        PropertyList.Add("MondayHoursTo")
        PropertyList.Add("TuesdayHours")
        PropertyList.Add("TuesdayHoursFrom")
        PropertyList.Add("TuesdayHoursTo")
        PropertyList.Add("WednesdayHours")
        PropertyList.Add("WednesdayHoursFrom")
        PropertyList.Add("WednesdayHoursTo")
        PropertyList.Add("ThursdayHours")
        PropertyList.Add("ThursdayHoursFrom")
        PropertyList.Add("ThursdayHoursTo")
        PropertyList.Add("FridayHours")
        PropertyList.Add("FridayHoursFrom")
        PropertyList.Add("FridayHoursTo")

        If Me.TryUpdateModel(entity, PropertyList.ToArray, form.ToValueProvider) Then
            ' An ID of 0 marks a new record. It gets the next value of the SchoolHoursID sequence
            ' here, because a zero ID would not identify a stored row.
            If (entity.ID = 0) Then
                entity.ID = CInt(GetNextID("SchoolHoursID"))
            End If
            Return entity
        End If
        Return entityRecord
    End Function

    Function Index() As ActionResult
        Return Me.View()
    End Function

    ''' <summary>
    ''' Add builds a blank SchoolHour for parentId. If New() raises a validation error, the errors
    ''' are recorded, validation is cancelled, and New() is tried again through RepositoryInterface.
    ''' </summary>
    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
        SetClientSideValidations()
        ViewData("parentId") = parentId
        ' parentId defaults to 0, and the school check below handles a school that is not found.
        Dim school As CAREData.School = Me.SchoolRepository.Find(parentId)
        Dim entity As CAREData.SchoolHour
        Try
            entity = Me.SchoolHoursRepository.[New]()
        Catch ex As CAREData.ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, Me.PrimaryRepository)
            Me.PrimaryRepository.SecurityValidations.CancelValidation = True
            entity = Me.RepositoryInterface.[New]()
        End Try
        ' SchoolID is filled in only when a school was found, so with no match the new record
        ' keeps its default SchoolID.
        If school IsNot Nothing Then
            entity.SchoolID = school.ID
        End If
        Return Me.View(entity)
    End Function

    ''' <summary>
    ''' Returns only the id and the name of the record, and the JSON can be read with a GET request.
    ''' </summary>
    Public Function GetSchoolHours(ID As Integer) As JsonResult
        Dim schoolHour As CAREData.SchoolHour = Me.SchoolHoursRepository.Find(ID)
        Return Me.Json(New With {.id = schoolHour.ID, .name = schoolHour.Name}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' parentId goes into ViewData for the _Information partial view, together with the record
    ''' found by id.
    ''' </summary>
    Public Function Information(parentId As Integer, id As Integer) As ActionResult
        ViewData("parentId") = parentId
        Dim schoolHour As CAREData.SchoolHour = Me.SchoolHoursRepository.Find(id)
        Return Me.View("_Information", schoolHour)
    End Function

End Class
End Namespace
