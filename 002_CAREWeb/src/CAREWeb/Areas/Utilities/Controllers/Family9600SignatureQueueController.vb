' Serves the queue of family 9600 records awaiting signature. Before each action it builds a
' CAREDataRepository for the signed-in user, gets the queue repository scoped to the parentId from
' the route or query string, and registers that repository and its signature validator as primary.
' ListContent renders the rows from ListOf9600, or an empty list when that call fails.
' SignatureCriteriaForm renders the signature pad partial. SaveSignature stores a posted signature
' image against a report, but only after checking the user's rights on the report's family.
Imports System.Web.Mvc
Imports Newtonsoft.Json.Linq
Imports System.Net
Imports CAREWeb.ModelExtensions
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.UtilitiesArea.Controllers

    Public Class Family9600SignatureQueueController
        Inherits EntityListController(Of MELRATIA9600)

        Private Family9600SignatureQueueRepository As Family9600SignatureQueueRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ' The route value wins, and a missing route value converts to 0; only then is the
            ' query string read.
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")
            If parentId = 0 Then parentId = CInt(filterContext.HttpContext.Request.QueryString("parentId"))

            Family9600SignatureQueueRepository = CAREDataRepository.Family9600SignatureQueueRepository(parentId)

            ' This makes PrimaryRepository, which ListContent hands to ProcessValidationErrors,
            ' the parent-scoped queue repository.
            SetPrimaryRepository(Family9600SignatureQueueRepository)

            CustomPropertyObjectName = " Family9600SignatureQueueForm"

            AddValidator(Family9600SignatureQueueRepository.SignatureValidator)

            'The message that is displayed on the screen after the record is successfully saved
            CreateSuccessMessage = "The family contact record was successfully created."
            DeleteSuccessMessage = "The family contact record was successfully deleted."
            UpdateSuccessMessage = "The family contact record was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")
            ' The views get this system option as an integer flag, and CInt throws if the stored
            ' option is not numeric.
            ViewData("DisableSignature") = CInt(CAREDataRepository.GetSystemOption("Disable9600Signature"))
            ' The base call runs last, so the repository, validator, messages and view data are
            ' all in place before the base class's own pre-action work.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim FamilyContact As MELRATIA9600 = entityRecord
            ' TryUpdateModel binds only the names in the inherited PropertyList, so FamilyID is
            ' added to that whitelist. Both branches return the same object, because FamilyContact
            ' is the entityRecord reference.
            PropertyList.Add("FamilyID")

            If TryUpdateModel(FamilyContact, PropertyList.ToArray, form.ToValueProvider()) Then
                Return FamilyContact
            Else
                Return entityRecord
            End If
        End Function

        ' GET: Utilities/Family9600SignatureQueue
        Function Index() As ActionResult
            Return View()
        End Function

        Public Overrides Function ListContent(Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            Dim listELCQueue As List(Of Family_lstELCD9600_Result)

            ' ModelValidationException goes through ProcessValidationErrors and any other
            ' exception through ProcessSystemError; in either case the view gets an empty list
            ' rather than Nothing.
            Try
                listELCQueue = Family9600SignatureQueueRepository.ListOf9600(parentId)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                listELCQueue = New List(Of Family_lstELCD9600_Result)
            Catch ex As Exception
                ProcessSystemError(ex)
                listELCQueue = New List(Of Family_lstELCD9600_Result)
            End Try
            Return View(listELCQueue)
        End Function

        'signature
        Function SignatureCriteriaForm(ID As Integer) As ActionResult
            ViewData("UserName") = User.Identity.Name
            ' The record ID is handed to the _Signature view under the key UserID.
            ViewData("UserID") = ID
            Return View("_Signature")
        End Function

        <HttpPost()>
        <ValidateAntiForgeryToken()>
        Function SaveSignature(form As FormCollection) As JsonResult
            Dim ReportID As Integer = form("ReportID")
            Dim report = Family9600SignatureQueueRepository.Find(ReportID)
            ' The report must exist and the current user must hold Add rights on its family.
            ' Otherwise Failure is returned and nothing is saved.
            If report Is Nothing OrElse Not Family9600SignatureQueueRepository.SecurityValidations.CheckUserDataRestrictionRights(CAREDataRepository.UserID, "Add", SecurityValidator.RestrictionType.Family, report.FamilyID) Then Return Json(New With {Key .Status = "Failure"})
            ' The image row records the report ID, the posted image, the server time, the current
            ' user and the IP address held in session.
            Dim _MELRATIA9600Image As New MELRATIA9600Image
            _MELRATIA9600Image.C9600ReportID = ReportID
            _MELRATIA9600Image.Image = form("Signature")
            _MELRATIA9600Image.EntryDate = DateTime.Now
            _MELRATIA9600Image.EntryUserID = CAREDataRepository.UserID
            _MELRATIA9600Image.IPAddress = Session("IPAddress")
            CAREDataRepository.Entities.MELRATIA9600Image.AddObject(_MELRATIA9600Image)
            ' SaveChanges commits the new row at once on the entity context.
            CAREDataRepository.Entities.SaveChanges()
            Return Json(New With {Key .Status = "Success"}, JsonRequestBehavior.AllowGet)
        End Function
    End Class
End Namespace
