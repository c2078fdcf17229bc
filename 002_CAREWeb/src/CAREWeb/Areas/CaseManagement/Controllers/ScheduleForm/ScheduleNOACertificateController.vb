' Manages the certificates attached to one schedule: creating, showing, updating and listing them,
' plus small JSON and partial endpoints that the certificate pages call. Before every action,
' OnActionExecuting builds a data repository for the request, scoped to the parent schedule id,
' and registers it as the primary repository and validator used by the shared EntityListController
' actions. Each action then fills ViewData before handing off to the base action: schedule dates,
' certificate format options and the documents assigned to the certificate. Create is implemented
' in full here rather than in the base class. It binds a whitelisted set of form fields, saves
' through the schedule-scoped repository and redirects to Show, carrying the posted document
' selection value along.
Option Explicit On

Imports System.Web.Mvc

Imports CAREData
Imports CAREWeb.CAREWeb.Grid
Imports CAREWeb.CAREWeb.Helper

Namespace CAREWeb.Areas.CaseManagement.Controllers.ScheduleForm
    Public Class ScheduleNOACertificateController
        Inherits EntityListController(Of CAREData.Certificate)

        Dim ScheduleNOACertificateRepository As CAREData.ScheduleNOACertificateRepository
        Dim ScheduleRepository As CAREData.ScheduleRepository
#Region "ScheduleNOACertificate"
        ''' <summary>
        ''' The parent schedule id comes from the route values, or from the query string when the
        ''' route has none. For an Integer, "= Nothing" tests for 0, so a route value of 0 also
        ''' falls back to the query string. The repository, validator and messages must be set
        ''' before the base call at the end, because the base action logic reads them.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

            Dim parentId As Integer = filterContext.RouteData.Values.Item("parentId")

            If (parentId = Nothing) Then
                parentId = filterContext.HttpContext.Request.QueryString.Item("parentId")
            End If

            ScheduleNOACertificateRepository = CAREDataRepository.ScheduleNOACertificateRepository(parentId)

            SetPrimaryRepository(ScheduleNOACertificateRepository)
            AddValidator(ScheduleNOACertificateRepository.ScheduleNOACertificateValidations)
            InlineStyleListing = FALSE

            CreateSuccessMessage = "The certificate was successfully created."
            DeleteSuccessMessage = "The certificate was successfully deleted."
            UpdateSuccessMessage = "The certificate was successfully updated."
            ' Views get the delete permission as 1 or 0, not as a Boolean.
            ViewData.Item("HasDeleteRights") = IIf(PrimaryRepository.SecurityValidations.HasDeleteRights(PrimaryRepository.CannotDeleteMessage), 1, 0)

            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Only the listed properties are copied from the form; any other posted field is ignored.
        ''' The cast does not create a new object, so both branches return the same instance. When
        ''' binding fails, that instance may already be partly updated, and the errors stay in
        ''' ModelState.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
            Dim record = CType(entityRecord, Certificate)
            PropertyList.Add("CreationDate")
            PropertyList.Add("EffectiveDate")
            PropertyList.Add("RequireActiveSchedule")
            PropertyList.Add("Notes")
            PropertyList.Add("CertificateReportTypeID")
            PropertyList.Add("PrintAddress")
            PropertyList.Add("Spanish")
            PropertyList.Add("Amendment")
            PropertyList.Add("IncludeAllChildren")

            If TryUpdateModel(Of Certificate)(record, PropertyList.ToArray, form.ToValueProvider) Then
                Return record
            Else
                Return entityRecord
            End If

        End Function

        ''' <summary>
        ''' The schedule repository is created lazily with a scope of 0 and is used only to look up
        ''' the schedule by parentId. The default EffectiveDate is the schedule's StartDate, or
        ''' today when StartDate is empty. If no schedule is found, EffectiveDate is not set at all.
        ''' </summary>
        Public Overrides Function List(Optional ByVal parentId As Integer = Nothing) As System.Web.Mvc.ActionResult
            If ScheduleRepository Is Nothing Then ScheduleRepository = CAREDataRepository.ScheduleRepository(0)
            Dim schedule = ScheduleRepository.Find(parentId)

            If schedule IsNot Nothing Then
                ViewData.Item("EffectiveDate") = If(schedule.StartDate.HasValue, schedule.StartDate, Date.Today)
            End If

            ViewData("CertificateMappedFormatID") = ScheduleNOACertificateRepository.GetCertificateOptionMappedID()
            ViewData("PrintAddressOpt") = ScheduleNOACertificateRepository.GetPrintAddressOption()
            Return MyBase.List(parentId)
        End Function

        ''' <summary>
        ''' Prepares a blank Add form. It starts with an empty assigned-document list, no document
        ''' selection and no report display after saving. The schedule's start and stop dates and
        ''' the certificate and provider format settings are passed to the view.
        ''' </summary>
        Public Overrides Function Add(Optional ByVal parentId As Integer = Nothing) As ActionResult
            If ScheduleRepository Is Nothing Then ScheduleRepository = CAREDataRepository.ScheduleRepository(0)

            ViewData.Item("Mode") = "Add"
            ViewData.Item("AssignedDocuments") = New List(Of Dropdown)
            ViewData.Item("SelectDocuments") = ""
            TempData.Item("DisplayReportAfterSave") = False
            Dim CertificateOptionID As Integer = ScheduleNOACertificateRepository.GetCertificateOptionID()
            Dim schedule = ScheduleRepository.Find(parentId)
            Dim providerNOAFormat As Byte = CAREDataRepository.GetSystemOption("ProviderNOAFormat")

            ViewData.Item("StartDate") = schedule.StartDate
            ViewData.Item("StopDate") = schedule.StopDate

            ViewData("CertificateMappedFormatID") = ScheduleNOACertificateRepository.GetCertificateOptionMappedID()
            ViewData("PVNOAFormatID") = providerNOAFormat
            ViewData.Item("CertificateFormatName") = ScheduleNOACertificateRepository.GetCertificateOptionName(CertificateOptionID)

            Return MyBase.Add(parentId)
        End Function

        ''' <summary>
        ''' If creating the blank record raises a validation exception, the errors are recorded
        ''' first. The record is then created again with security validation cancelled, so the form
        ''' can still be bound and redisplayed. The flag is reset to False straight afterwards.
        ''' </summary>
        Public Overrides Function Create(ByVal form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = Nothing) As System.Web.Mvc.ActionResult
            ViewData.Item("Mode") = "Add"
            ViewData.Item("SelectDocuments") = form("SelectDocuments")
            TempData.Item("DisplayReportAfterSave") = form("DisplayReportAfterSave")
            ViewData.Item("parentId") = parentId
            SetClientSideValidations()

            Dim entityRecord = New Object

            Try
                entityRecord = RepositoryInterface.New
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.New
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            entityRecord = BindModel(entityRecord, form)
            ' When the bound record still has ID 0, the ID posted in the form is copied in
            ' instead.
            If entityRecord.ID IsNot Nothing And entityRecord.ID = 0 Then
                entityRecord.ID = form("ID")
            End If
            Try
                entityRecord = ScheduleNOACertificateRepository.Create(entityRecord, parentId)
                ' Both branches redirect to Show with the same id, parentId and
                ' DocumentSelectionUrl. Only the non-inline branch adds the success notice, and
                ' OnActionExecuting always sets InlineStyleListing to False.
                If InlineStyleListing = False Then
                    DisplayNotice(CreateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = entityRecord.ID, .parentId = parentId, .DocumentSelectionUrl = ViewData.Item("SelectDocuments")})
                Else
                    Return RedirectToAction("Show", New With {.id = entityRecord.ID, .parentId = parentId, .DocumentSelectionUrl = ViewData.Item("SelectDocuments")})
                End If
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                ViewData.Item("AssignedDocuments") = New List(Of Dropdown)
                Return View("Add", entityRecord)
            Catch ex As Exception
                ProcessSystemError(ex)
                ViewData.Item("AssignedDocuments") = New List(Of Dropdown)
                Return View("Add", entityRecord)
            End Try
        End Function

        ''' <summary>
        ''' Switches the form to Edit mode and loads the documents assigned to certificate id, which
        ''' is what RequiredDocuments(id, True) returns. The format and schedule data match what Add
        ''' provides. The document selection value is kept in ViewData and an empty string is passed
        ''' to the base Show.
        ''' </summary>
        Public Overrides Function Show(ByVal id As Integer, Optional ByVal parentId As Integer = Nothing, Optional ByVal DocumentSelectionUrl As String = "") As System.Web.Mvc.ActionResult
            If ScheduleRepository Is Nothing Then ScheduleRepository = CAREDataRepository.ScheduleRepository(0)
            ViewData.Item("Mode") = "Edit"
            ViewData.Item("AssignedDocuments") = ScheduleNOACertificateRepository.RequiredDocuments(id, True)
            ViewData.Item("SelectDocuments") = DocumentSelectionUrl
            Dim CertificateOptionID As Integer = ScheduleNOACertificateRepository.GetCertificateOptionID()
            Dim providerNOAFormat As Byte = CAREDataRepository.GetSystemOption("ProviderNOAFormat")
            Dim schedule = ScheduleRepository.Find(parentId)
            ViewData.Item("CertificateFormatID") = CertificateOptionID
            ViewData.Item("PVNOAFormatID") = providerNOAFormat
            ViewData.Item("CertificateFormatName") = ScheduleNOACertificateRepository.GetCertificateOptionName(CertificateOptionID)

            ViewData.Item("StartDate") = schedule.StartDate
            ViewData.Item("StopDate") = schedule.StopDate
            Return MyBase.Show(id, parentId, "")
        End Function

        ''' <summary>
        ''' Edit mode and the assigned documents are set before the base Update, so they are in
        ''' place if the base re-renders the form after a failed save.
        ''' </summary>
        Public Overrides Function Update(ByVal id As Integer, ByVal form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = Nothing) As System.Web.Mvc.ActionResult
            ViewData.Item("Mode") = "Edit"
            ViewData.Item("AssignedDocuments") = ScheduleNOACertificateRepository.RequiredDocuments(id, True)
            TempData.Item("SelectDocuments") = ""
            ViewData.Item("DisplayReportAfterSave") = False
            Return MyBase.Update(id, form, parentId)
        End Function

        ''' <summary>
        ''' Returns the templates for a NOA type and language as an id-to-label map, ordered by
        ''' TemplateType. For example, type "Standard" with text "Hello" becomes the label "Standard
        ''' | Hello". Dictionary.Add throws if two templates share an ID.
        ''' </summary>
        <HttpGet()>
        Public Function GetNOATemplateListing(ByVal NOATypeID As Integer, ByVal Spanish As Boolean) As JsonResult
            Dim ddlTemplateListing As New Dictionary(Of String, String)
            Dim ncList As List(Of ProviderNOATemplate) = Me.ScheduleNOACertificateRepository.GetNOATemplateListing(NOATypeID, Spanish)
            ncList = ncList.OrderBy(Function(nc) nc.TemplateType).ToList

            For Each nc As CAREData.ProviderNOATemplate In ncList
                ddlTemplateListing.Add(nc.ID, nc.TemplateType + " | " + nc.NOAText)
            Next

            Return Json(New With {.template = ddlTemplateListing}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Returns an empty string when the schedule has no start date. Otherwise the date is
        ''' converted to a string through the current culture.
        ''' </summary>
        <HttpGet()>
        Public Function GetEffectiveDate(ByVal scheduleId As Integer) As JsonResult
            Dim objEffDate As Nullable(Of Date) = Me.ScheduleNOACertificateRepository.getScheduleStartDate(scheduleId)

            Dim effectiveDate As String = ""
            If objEffDate.HasValue Then effectiveDate = objEffDate.Value
            Return Json(New With {.effectiveDate = effectiveDate}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Loads both sides of the document picker: RequiredDocuments with True gives the documents
        ''' assigned to the certificate, and with False gives the rest.
        ''' </summary>
        <HttpGet()>
        Public Function RequiredDocumentSelector(parentID As Integer, id As Integer?) As System.Web.Mvc.ActionResult
            ViewData.Item("ScheduleID") = parentID
            ViewData.Item("CertificateID") = id

            ViewData.Item("AssignedDocuments") = Me.ScheduleNOACertificateRepository.RequiredDocuments(id, True)
            ViewData.Item("UnassignedDocuments") = Me.ScheduleNOACertificateRepository.RequiredDocuments(id, False)

            Return View()
        End Function

        ''' <summary>
        ''' Both lists are loaded before the update, so the picker view can still render if the
        ''' update throws. The exception message then goes to ErrorSummary.
        ''' </summary>
        <HttpPost()>
        Public Function UpdateDocuments(ByVal parentID As Integer, ByVal id As Integer, ByVal form As System.Web.Mvc.FormCollection) As ActionResult
            ViewData.Item("ScheduleID") = parentID
            ViewData.Item("CertificateID") = id
            ViewData.Item("AssignedDocuments") = Me.ScheduleNOACertificateRepository.RequiredDocuments(id, True)
            ViewData.Item("UnassignedDocuments") = Me.ScheduleNOACertificateRepository.RequiredDocuments(id, False)

            Dim entityRecord = New Certificate

            Dim assigneddocument() As String = New String() {}
            ' assigned_documents arrives as a comma-separated list of ids. If the field is
            ' missing, an empty array is passed on.
            If form("assigned_documents") IsNot Nothing Then
                assigneddocument = form("assigned_documents").Split(",")
            End If

            Try
                Dim certificate As Certificate = Me.ScheduleNOACertificateRepository.Find(id)
                Me.ScheduleNOACertificateRepository.UpdateDocuments(id, assigneddocument, parentID)
                ' The lists are reloaded after the update so the view shows the saved assignment.
                ViewData.Item("AssignedDocuments") = Me.ScheduleNOACertificateRepository.RequiredDocuments(id, True)
                ViewData.Item("UnassignedDocuments") = Me.ScheduleNOACertificateRepository.RequiredDocuments(id, False)
                Return View("RequiredDocumentSelector")
            Catch ex As Exception
                ViewData.Item("ErrorSummary") = ex.Message
                Return View("RequiredDocumentSelector")
            End Try
        End Function

        ''' <summary>
        ''' Returns the assigned documents as a map from ID string to name, sorted by name for the
        ''' dropdown.
        ''' </summary>
        Public Function RequiredDocuments(ByVal parentID As Integer, ByVal id As Integer) As System.Web.Mvc.JsonResult
            Dim temp As List(Of ProviderRequiredDocument) = Me.ScheduleNOACertificateRepository.RequiredDocuments(id, True)
            Dim ddlAssignedDocuments As New Dictionary(Of String, String)
            For Each item In temp
                ddlAssignedDocuments.Add(item.ID.ToString, item.Name)
            Next
            ddlAssignedDocuments = ddlAssignedDocuments.OrderBy(Function(x) x.Value).ToDictionary(Function(x) x.Key, Function(x) x.Value)
            Return Json(New With {.docs = ddlAssignedDocuments}, JsonRequestBehavior.AllowGet)
        End Function

#End Region

        ''' <summary>
        ''' A simple id and name pair, used here as the element type of the empty AssignedDocuments
        ''' lists.
        ''' </summary>
        Public Class Dropdown
            Public Property ID As Byte
            Public Property Name As String
        End Class

    End Class
End Namespace
