' Serves the 8501 queue screen on the same pattern as the family 9600 signature queue.
' OnActionExecuting builds a CAREDataRepository for the signed-in user and registers the 8501
' queue repository and its signature validator as primary before the base setup runs. ListContent
' renders the rows returned by the repository's List for the given parentId, or an empty list on
' failure. SignatureCriteriaForm renders the signature pad partial. SaveSignature stores the
' posted signature as a MELRATIA9600Image row keyed by the posted ReportID.
Imports System.Web.Mvc
Imports Newtonsoft.Json.Linq
Imports System.Net
Imports CAREWeb.ModelExtensions
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.UtilitiesArea.Controllers

    Public Class _8501QueueController
        Inherits EntityListController(Of FENVARIO8501Queue)

        Private _8501QueueRepository As _8501QueueRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")
            If parentId = 0 Then parentId = CInt(filterContext.HttpContext.Request.QueryString("parentId"))

            _8501QueueRepository = CAREDataRepository._8501QueueRepository

            ' Registering the repository as primary ties ProcessValidationErrors in ListContent to
            ' this queue repository.
            SetPrimaryRepository(_8501QueueRepository)

            CustomPropertyObjectName = "8501QueueForm"

            AddValidator(_8501QueueRepository.SignatureValidator)

            'The message that is displayed on the screen after the record is successfully saved
            CreateSuccessMessage = "The family contact record was successfully created."
            DeleteSuccessMessage = "The family contact record was successfully deleted."
            UpdateSuccessMessage = "The family contact record was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")
            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim FamilyContact As FENVARIO8501Queue = entityRecord
            ' FamilyID and EffectiveDate join the binding whitelist, so TryUpdateModel copies only
            ' the names in PropertyList from the posted form.
            PropertyList.Add("FamilyID")
            PropertyList.Add("EffectiveDate")

            If TryUpdateModel(FamilyContact, PropertyList.ToArray, form.ToValueProvider()) Then
                Return FamilyContact
            Else
                Return entityRecord
            End If
        End Function

        ' GET: Utilities/_8501Queue
        Function Index() As ActionResult
            Return View()
        End Function

        Public Overrides Function ListContent(Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            Dim listFILQueue As List(Of FENVARIO8501Queue)

            Try
                ' ModelValidationException is reported against the primary repository and any
                ' other exception as a system error; either way the view still receives an empty
                ' list.
                listFILQueue = _8501QueueRepository.List(parentId)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                listFILQueue = New List(Of FENVARIO8501Queue)
            Catch ex As Exception
                ProcessSystemError(ex)
                listFILQueue = New List(Of FENVARIO8501Queue)
            End Try
            Return View(listFILQueue)
        End Function

        'signature

        Function SignatureCriteriaForm(ID As Integer) As ActionResult
            ViewData("UserName") = User.Identity.Name
            ' The record ID is handed to the _Signature view under the key UserID.
            ViewData("UserID") = ID
            Return View("_Signature")
        End Function

        <HttpPost()>
        Function SaveSignature(form As FormCollection) As JsonResult
            ' The form value is converted to Integer implicitly, so a non-numeric ReportID throws
            ' before anything is saved.
            Dim ReportID As Integer = form("ReportID")
            ' The signature goes into the same MELRATIA9600Image table the 9600 queue writes to,
            ' keyed by C9600ReportID, along with the current user, the server time and the session
            ' IP address.
            Dim _MELRATIA9600Image As New MELRATIA9600Image
            _MELRATIA9600Image.C9600ReportID = ReportID
            _MELRATIA9600Image.Image = form("Signature")
            _MELRATIA9600Image.EntryDate = DateTime.Now
            _MELRATIA9600Image.EntryUserID = CAREDataRepository.UserID
            _MELRATIA9600Image.IPAddress = Session("IPAddress")
            CAREDataRepository.Entities.MELRATIA9600Image.AddObject(_MELRATIA9600Image)
            ' The row is committed directly on the entity context, and Success is returned
            ' whenever SaveChanges does not throw.
            CAREDataRepository.Entities.SaveChanges()
            Return Json(New With {Key .Status = "Success"}, JsonRequestBehavior.AllowGet)
        End Function
    End Class
End Namespace
