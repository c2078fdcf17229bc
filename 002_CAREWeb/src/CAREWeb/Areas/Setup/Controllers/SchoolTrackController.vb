' Runs the setup screens for school tracks, plus a copy-and-paste step between tracks. Before
' every action, OnActionExecuting makes a track repository the primary one, takes the school
' repository from the shared data repository, and sets labels, widths and messages. Add, BindModel
' and GetSchoolTrack work on single tracks, and Information shows one track together with its
' vacations. Copy loads date rules into the nested CriteriaValidator and hands their client-side
' form to the _Copy view. Paste then passes the chosen tracks and date range to the repository.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class SchoolTrackController
        Inherits EntityListController(Of SchoolTrack)
        Private SchoolTrackRepository As SchoolTrackRepository
        ''' <summary>
        ''' OnActionExecuting leaves this empty; Information fills it from CAREDataRepository on
        ''' first use.
        ''' </summary>
        Private SchoolTrackVacationRepository As SchoolTrackVacationRepository
        Private SchoolRepository As SchoolRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            SchoolTrackRepository = New SchoolTrackRepository(CAREDataRepository.Entities, User.Identity.Name)
            SchoolRepository = CAREDataRepository.SchoolRepository
            SetPrimaryRepository(SchoolTrackRepository)
            CustomPropertyObjectName = "SetupSchoolTrackForm"
            AddValidator(SchoolTrackRepository.SchoolTrackValidator)
            ViewData("SetupItem") = "SchoolTrack"
            ViewData("SetupItemDisplay") = "School Track"

            ViewData("ActionButton_Width") = "7%"
            ViewData("Name_Width") = "87%"

            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")
            MyBase.OnActionExecuting(filterContext)
        End Sub
        ''' <summary>
        ''' Copy adds the rules to this validator, and the shown actions use only its client-side
        ''' form.
        ''' </summary>
        Public Validator As New CriteriaValidator

        ''' <summary>
        ''' Only these four fields are bound from the form. A track with ID 0 is new and takes the
        ''' next "SchoolTrackID" value. A failed bind returns the same object without a new ID.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim TrackRecord = CType(entityRecord, SchoolTrack)
            PropertyList.Add("SchoolTrackTemplateID")
            PropertyList.Add("Inactive")
            PropertyList.Add("SchoolID")
            PropertyList.Add("Name")

            If TryUpdateModel(TrackRecord, PropertyList.ToArray, form.ToValueProvider) Then
                If TrackRecord.ID = 0 Then TrackRecord.ID = Utilities.GetNextID("SchoolTrackID")
                Return TrackRecord
            Else
                Return entityRecord
            End If
        End Function

        Function Index() As ActionResult
            Return View()
        End Function

        'GET: /Setup/SchoolTrack/Add
        Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
            SetClientSideValidations()
            ViewData("parentId") = parentId
            Dim School = SchoolRepository.Find(parentId)
            Dim TrackRecord As SchoolTrack
            Try
                TrackRecord = SchoolTrackRepository.[New]
            Catch valEx As ModelValidationException
                ProcessValidationErrors(valEx, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                TrackRecord = RepositoryInterface.New()
            End Try
            If School IsNot Nothing Then
                TrackRecord.SchoolID = School.ID
                TrackRecord.School = School
            End If
            Return View(TrackRecord)
        End Function

        ''' <summary>
        ''' Answers GET requests with null JSON when no track matches; otherwise it returns only the
        ''' track's ID and name.
        ''' </summary>
        Public Function GetSchoolTrack(ID As Integer) As JsonResult
            Dim Track = SchoolTrackRepository.Find(ID)
            If Track Is Nothing Then Return Json(Nothing, JsonRequestBehavior.AllowGet)
            Return Json(New With {.id = Track.ID, .name = Track.Name}, JsonRequestBehavior.AllowGet)
        End Function

        Public Function Information(parentId As Integer, id As Integer) As ActionResult
            ViewData("parentId") = parentId
            ' This relies on CAREDataRepository, which OnActionExecuting has already built for
            ' this request.
            If SchoolTrackVacationRepository Is Nothing Then SchoolTrackVacationRepository = CAREDataRepository.SchoolTrackVacationRepository
            Dim Track = SchoolTrackRepository.Find(id)
            ' Vacations are listed by the track ID and reach the view through ViewData, alongside
            ' the track model.
            Dim TrackVacationListing = SchoolTrackVacationRepository.List(id)
            ViewData("TrackVacationListing") = TrackVacationListing
            Return View("_Information", Track)
        End Function


#Region "Copy"
        ''' <summary>
        ''' Registers rules requiring both dates and a stop date on or after the start date; for
        ''' example, a start of 3 March with a stop of 1 March fails the range rule. Their
        ''' client-side form is passed to the _Copy partial.
        ''' </summary>
        Function Copy() As ActionResult
            Validator.Validations.Add(New Validations.ValidateDate("CriteriaStartDate", "A valid start date is required."))
            Validator.Validations.Add(New Validations.ValidateDate("CriteriaStopDate", "A valid stop date is required."))
            Validator.Validations.Add(New Validations.ValidateDateRange("CriteriaStartDate", "CriteriaStopDate", "The stop date must be on or after the start date."))
            Validator.Validations.Add(New Validations.ValidateNotEmpty("CriteriaStartDate", "You must enter a start date."))
            Validator.Validations.Add(New Validations.ValidateNotEmpty("CriteriaStopDate", "You must enter a stop date."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

            Return View("_Copy")
        End Function

        ''' <summary>
        ''' Type is passed to the repository unread here. The repository's success flag comes back
        ''' as JSON "result" to any GET caller.
        ''' </summary>
        Function Paste(Type As Byte, TrackIDFrom As Integer, TrackIDTo As Integer, StartDate As Date, Stopdate As Date) As JsonResult
            Dim Success = SchoolTrackRepository.Paste(Type, TrackIDFrom, TrackIDTo, StartDate, Stopdate)
            Return Json(New With {.result = Success}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Checks arbitrary form data against its list of rules. The list starts empty and is
        ''' filled by Copy.
        ''' </summary>
        Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)
            Sub New()
                Validations = New List(Of ValidationBase)
            End Sub
            Public FormData As Object

            ''' <summary>
            ''' Stores the data, then runs every rule without stopping at the first failure. IsValid
            ''' is only ever cleared here, so its starting value comes from ValidatorBase.
            ''' </summary>
            Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData

                For Each val As CAREData.ModelValidation.ValidationBase In Validations
                    If Not val.Validate(Me.FormData) Then
                        IsValid = False
                    End If
                Next
                Return IsValid
            End Function
        End Class

#End Region

    End Class
End Namespace
