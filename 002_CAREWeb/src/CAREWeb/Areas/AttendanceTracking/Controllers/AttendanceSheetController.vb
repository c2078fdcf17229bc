' Creates attendance sheets. OnActionExecuting sets up, from a per-request data repository, the
' sheet repository as the primary repository, names the status form's custom properties and
' registers the sheet validator, then hands off to the base controller. NewAttendanceSheet renders
' the entry form with previous-month defaults, and the JSON lookups fill the child, provider and
' program fields. CreateAttendanceSheet binds the posted form through BindModel's property list,
' saves the sheet and then records its first status entry.
Imports System.Data.Entity
Imports System.Web
Imports CAREData
Imports System.Web.Mvc

Namespace CAREWeb.Areas.AttendanceTracking.Controllers
    Public Class AttendanceSheetController
        Inherits EntityListController(Of AttendanceSheet)

        Private AttendanceSheetRepository As AttendanceSheetRepository
        ''' <summary>
        ''' Not set in OnActionExecuting; CreateAttendanceSheet fetches it from the data repository
        ''' on first use.
        ''' </summary>
        Private AttendanceSheetStatusEntry As AttendanceSheetStatusEntryRepository

        Public Validator As New CriteriaValidator

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(_CAREContext, Me.User.Identity.Name)
            AttendanceSheetRepository = CAREDataRepository.AttendanceSheetRepository

            Me.SetPrimaryRepository(AttendanceSheetRepository)

            CustomPropertyObjectName = "AttendanceSheetStatusForm"

            AddValidator(AttendanceSheetRepository.AttendanceSheetValidator)

            Me.InlineStyleListing = False
            ' The base hook runs last, after the primary repository, custom property name and
            ' validator are in place.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        ''' <summary>
        ''' Only the listed properties are copied from the form, so ID is never bound here.
        ''' TryUpdateModel records binding errors in ModelState, and on failure the method returns
        ''' entityRecord.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim vEntity As AttendanceSheet = entityRecord

            'create a list of all of the properties that can be transferred from the page to the database

            PropertyList.Add("ChildID")
            PropertyList.Add("ProviderID")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            PropertyList.Add("DateCreated")
            PropertyList.Add("ProgramID")
            PropertyList.Add("UserID")


            'Try to update the model
            Dim validate As Boolean = TryUpdateModel(vEntity, PropertyList.ToArray(), form.ToValueProvider)

            If Not validate Then

                Return entityRecord

            End If

            Return vEntity

        End Function


        Function CreateAttendanceSheet(form As FormCollection, Optional parentId As Integer = 0) As JsonResult

            ViewData("parentId") = parentId

            SetClientSideValidations()

            Dim newAttSheet As AttendanceSheet

            Dim NewEntityID = New Object

            If AttendanceSheetStatusEntry Is Nothing Then

                AttendanceSheetStatusEntry = CAREDataRepository.AttendanceSheetStatusEntryRepository

            End If


            Try

                ' If creating a blank sheet throws a validation error, the errors are recorded and
                ' New is retried with validation switched off. Validation is then switched back on
                ' so later calls are checked again.
                newAttSheet = Me.RepositoryInterface.New

            Catch ex As ModelValidation.ModelValidationException

                ProcessValidationErrors(ex, Me.PrimaryRepository)

                Me.PrimaryRepository.SecurityValidations.CancelValidation = True
                newAttSheet = Me.RepositoryInterface.New
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False

            End Try


            NewEntityID = newAttSheet
            ' NewEntityID is typed Object, so ChildID, ProviderID and ID below are resolved at run
            ' time.
            NewEntityID = BindModel(NewEntityID, form)

            'POPULATE ChildName AND ProviderName
            ViewData("ChildName") = AttendanceSheetRepository.ChildName(NewEntityID.ChildID)
            ViewData("ProviderName") = AttendanceSheetRepository.ProviderName(NewEntityID.ProviderID)

            If NewEntityID.ID IsNot Nothing And NewEntityID.ID = 0 Then 'for a new attendance sheet, populate ID when NewEntityID.ID = 0

                NewEntityID.ID = form("ID")

            End If

            'CREATE THE NEW ATTENDANCE SHEET ID AND MAKE AN ATTENDANCE SHEET ENTRY FOR THAT NEW STATUS ID

            Try

                ' The sheet is saved first because the status entry needs its new ID; the status
                ' comes from the form's AttendanceSheetStatusID and is dated now.
                NewEntityID = RepositoryInterface.Create(NewEntityID)
                AttendanceSheetStatusEntry.Create(New AttendanceSheetStatusEntry With {.AttendanceSheetID = NewEntityID.ID, .AttendanceSheetStatusID = form("AttendanceSheetStatusID"), .StatusDate = Date.Now})


            Catch ex As ModelValidation.ModelValidationException

                ' On a validation failure the errors are recorded and the same JSON shape comes
                ' back, carrying whatever ID the entity holds.
                ProcessValidationErrors(ex, Me.PrimaryRepository)

                Return Json(New With {.id = NewEntityID.ID}, JsonRequestBehavior.AllowGet)

            End Try


            Return Json(New With {.id = NewEntityID.ID}, JsonRequestBehavior.AllowGet)

        End Function

        Function NewAttendanceSheet() As ActionResult

            SetClientSideValidations()

            ViewData("UserID") = AttendanceSheetRepository.UserID

            Dim CurrentDate As DateTime = DateTime.Now()
            ' Same previous-month default as the history search: the first to the last day of the
            ' month before today.
            Dim PrevMonthLastDate As DateTime = New DateTime(CurrentDate.Year, CurrentDate.Month, 1)
            ViewData("StartDate") = DateAdd(DateInterval.Month, -1, PrevMonthLastDate)
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, PrevMonthLastDate)

            ' Program list requested with no child or dates given.
            ViewData("ProgramID") = CAREDataRepository.Entities.NewTimeSheet_Program(Nothing, Nothing, Nothing).ToList

            Return View("New")

        End Function

        <HttpGet()>
        Function ChildProviderInfo(ByVal childID As Integer?, ByVal StartDate As Date?, ByVal StopDate As Date?) As JsonResult

            Dim masterCodes As IEnumerable(Of Object) = New List(Of Object)

            Dim NewTimeSheet_Provider As NewTimeSheet_Provider_Item
            ' Takes the first provider row for the child and range; the ?. operators leave pvname
            ' and pvID null when there is none.
            NewTimeSheet_Provider = CAREDataRepository.Entities.NewTimeSheet_Provider(childID, StartDate, StopDate).FirstOrDefault()

            Dim clientName As String = AttendanceSheetRepository.ChildName(childID)

            masterCodes = CAREDataRepository.Entities.NewTimeSheet_Program(childID, StartDate, StopDate).ToList

            Return Json(New With {.name = clientName, .pvname = NewTimeSheet_Provider?.ProviderName, .pvID = NewTimeSheet_Provider?.ProviderID, .prg = masterCodes.ToList()}, JsonRequestBehavior.AllowGet)

        End Function

        <HttpGet()>
        Function ChildName(ByVal childID As Integer?) As JsonResult

            Dim chName As String = AttendanceSheetRepository.ChildName(childID)

            Return Json(New With {.name = chName}, JsonRequestBehavior.AllowGet)
        End Function

        <HttpGet()>
        Public Function providerName(ByVal providerID As Integer?) As JsonResult

            Dim provName As String = AttendanceSheetRepository.ProviderName(providerID)

            Return Json(New With {.name = provName}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Same rule container as in the history controller: Validate runs every rule and can only
        ''' turn IsValid to False.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits CAREData.ModelValidation.ValidatorBase
            Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object)

            Public FormData As Object

            Public Sub New()

                Me.Validations = New List(Of CAREData.ModelValidation.ValidationBase)

            End Sub


            Public Function Validate(ByRef FormData As Object) As Boolean Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object).Validate

                Me.FormData = FormData

                For Each Val As CAREData.ModelValidation.ValidationBase In Me.Validations
                    If Not Val.Validate(Me.FormData) Then Me.IsValid = False
                Next

                Return Me.IsValid

            End Function

        End Class

    End Class


End Namespace
