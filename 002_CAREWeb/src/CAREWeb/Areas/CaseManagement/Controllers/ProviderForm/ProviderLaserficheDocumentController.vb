' Serves a provider's documents, stored as binary data on each record, through an MVC controller
' built on a generic entity list base. Before every action, OnActionExecuting finds a parent id in
' the route or query string and sets up the document and provider repositories for that id, so
' each action works on that one provider's records. Create and Update bind a fixed set of form
' fields and then copy the uploaded file's name, content type and bytes onto the record.
' ShowDocument sends the stored bytes back as a file download, and the nested DocumentResult
' writes either raw bytes or a fixed message to the response.
Imports System.Web
Imports System.Web.Mvc
Imports CAREData
Imports System.Data.Entity
Imports System.Web.UI.WebControls

Namespace CAREWeb.Areas.CaseManagement.Controllers.ProviderForm
    Public Class ProviderLaserficheDocumentController
        Inherits EntityListController(Of ProviderDocument)

        ''' <summary>
        ''' Set again on every request in OnActionExecuting for the resolved parent id, and used by
        ''' all the list, create and update actions.
        ''' </summary>
        Private ProviderDocumentRepository As ProviderLaserficheDocumentRepository
        ''' <summary>
        ''' Set up for the same parent id; Add uses it to check that the parent provider exists, and
        ''' ShowDocument uses it to load a document.
        ''' </summary>
        Private ProviderRepository As ProviderRepository

        ''' <summary>
        ''' Special Properties 
        '''   CustomPropertyObjectName -- Set to have View(s) display Header "for {CustomPropertyObjectName}" (eg for PatientID = "... for Patient 5")
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' Created first, with the current user's name, because both scoped repositories below
            ' are obtained from it.
            CAREDataRepository = New CAREDataRepository(_CAREContext, Me.User.Identity.Name)

            'Get Object Parent ID from Request
            Dim parentId As Integer = CType(filterContext.RouteData.Values("id"), Integer)
            If parentId = 0 Then
                parentId = filterContext.HttpContext.Request.QueryString("id")
            End If
            If parentId = 0 Then
                parentId = filterContext.HttpContext.Request.QueryString("parentid")
            End If
            If parentId = 0 Then
                parentId = filterContext.RouteData.Values("parentid")
            End If

            ProviderDocumentRepository = CAREDataRepository.ProviderLaserficheDocumentRepository(parentId)

            ProviderRepository = CAREDataRepository.ProviderRepository(parentId)

            ' The primary repository must be set before ObjectName is read and before the base
            ' class runs, so the generic base actions work against the document repository.
            SetPrimaryRepository(ProviderDocumentRepository)

            CustomPropertyObjectName = PrimaryRepository.ObjectName

            AddValidator(ProviderDocumentRepository.ProviderDocumentValidations)
            ' Puts the category ordering in ViewData so the document views can group or sort
            ' documents by category.
            ViewData("CategorySortOrder") = ProviderDocumentRepository.GetCategorySortOrder

            CreateSuccessMessage = "The provider document was successfully created."
            DeleteSuccessMessage = "The provider document was successfully deleted."
            UpdateSuccessMessage = "The provider document was successfully updated."

            ' Called last so that the repository, validator and messages above are already in
            ' place when the base logic runs.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Binds only the five listed properties from the form, so fields such as DocumentData and
        ''' DocumentContentType are never taken from posted values; Create and Update set those from
        ''' the uploaded file. On a failed bind the same object comes back and the errors stay in
        ''' ModelState.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
            Dim typedEntity As ProviderDocument = entityRecord

            PropertyList.Add("ProviderID")
            PropertyList.Add("Date")
            PropertyList.Add("Description")
            PropertyList.Add("DocumentCategoryID")
            PropertyList.Add("Filepath")

            If TryUpdateModel(typedEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return typedEntity
            End If
            Return entityRecord
        End Function

        ''' <summary>
        ''' Fetches no data; it only renders the List view with the parent id and query terms.
        ''' </summary>
        Function ListBySearchQuery(Optional parentId As Integer = 0, Optional query() As String = Nothing) As ActionResult
            ViewData("parentId") = parentId
            ViewData("query") = query
            Return View("List")
        End Function

        Function ListContentBySearchQuery(Optional parentId As Integer = 0, Optional ByVal query As String = Nothing) As ActionResult
            ViewData("parentId") = parentId
            ' The view gets the query split on commas, so "a,b" becomes {"a","b"}, while the
            ' repository receives the raw string.
            ViewData("query") = If(query Is Nothing, Nothing, query.Split(","))
            Dim items As List(Of ProviderDocument)
            Try
                Dim total As Integer? = 0
                items = ProviderDocumentRepository.ListByQuery(parentId, query)
                If (items IsNot Nothing) Then
                    total = items.Count
                End If
            Catch ex As ModelValidation.ModelValidationException
                ' On either kind of failure, the error is recorded and an empty list is rendered
                ' so the view still receives a list.
                ProcessValidationErrors(ex, PrimaryRepository)
                items = New List(Of ProviderDocument)
            Catch ex As Exception
                ProcessSystemError(ex)
                items = New List(Of ProviderDocument)
            End Try

            Return View("ListContent", items)
        End Function

        Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
            SetClientSideValidations()
            ViewData("parentID") = parentId

            'making sure there is a valid provider parent object
            Try
                ' Find throws a validation exception when the parent cannot be loaded; the errors
                ' are recorded, but the blank form is still shown.
                ProviderRepository.Find(parentId)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                Dim parentProvider = New Provider
            End Try

            Dim newProviderDocument As New ProviderDocument
            newProviderDocument.Date = Today
            Return View(newProviderDocument)
        End Function

        Overrides Function Create(form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            SetClientSideValidations()
            Dim entityRecord = New Object
            Try
                ' A new record comes from the repository. If security validation rejects it,
                ' validation is turned off just long enough to get a blank record and is then
                ' turned back on.
                entityRecord = RepositoryInterface.[New]()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                'create  new document, make sure that there is nothing from what the user entered in case of error
                PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.[New]()
                PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            entityRecord = BindModel(entityRecord, form)
            'set path and content type
            Dim postedFile As HttpPostedFileBase = Request.Files("Filepath")
            ' GetFileName keeps only the name part of the client-supplied path, so "C:\docs\a.pdf"
            ' is stored as "a.pdf".
            entityRecord.Filepath = System.IO.Path.GetFileName(postedFile.FileName)
            entityRecord.DocumentContentType = postedFile.ContentType
            'set binary data
            Dim fileLength As Integer = postedFile.ContentLength
            ' An upper bound of fileLength - 1 gives an array of exactly fileLength bytes; a
            ' zero-length upload gives an empty array.
            Dim fileData(fileLength - 1) As Byte
            postedFile.InputStream.Read(fileData, 0, fileLength)
            entityRecord.DocumentData = fileData

            If (entityRecord.ID IsNot Nothing) And (entityRecord.ID = 0) Then
                'If controller doesn't define Key, use FormCollection
                entityRecord.ID = form("ID")
            End If
            Try
                entityRecord = RepositoryInterface.Create(entityRecord)
                ' InlineStyleListing chooses where to go after success: the new record's Show page
                ' with a notice, or the provider's Documents page.
                If InlineStyleListing = False Then
                    DisplayNotice(CreateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = entityRecord.ID, .parentId = parentId})
                Else
                    Return RedirectToAction("Documents", "Provider", New With {.id = parentId})
                End If
            Catch ex As ModelValidation.ModelValidationException
                ' A validation failure sends the user back to the provider's Documents page with
                ' the message as a notice, while any other error shows the Add view again with the
                ' bound record.
                ProcessValidationErrors(ex, PrimaryRepository)
                DisplayNotice(ex.Message)
                Return RedirectToAction("Documents", "Provider", New With {.id = parentId})
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Add", entityRecord)
            End Try
        End Function

        <HttpPost>
        Overrides Function Update(id As Integer, form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId
            SetClientSideValidations()
            ' Copies ViewData into TempData so the values are still there after the redirects
            ' below.
            CopyTo(ViewData, TempData)
            Dim entityRecord = New Object
            Try
                entityRecord = RepositoryInterface.Find(id)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                'create new object since there is an issue
                PrimaryRepository.SecurityValidations.CancelValidation = True
                ' As in Create, validation is turned off briefly to get a blank record after the
                ' lookup failed, so the Edit view has an object to render.
                entityRecord = RepositoryInterface.[New]()
                PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", entityRecord)
                End If
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                entityRecord = RepositoryInterface.[New]()
                PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    Return View("Edit", entityRecord)
                End If
            End Try
            ' The bind changes only the whitelisted fields on the loaded record, so when no new
            ' file is uploaded the stored bytes and content type stay as they were.
            entityRecord = BindModel(entityRecord, form)
            'if the file got replaced, update the entity record to include path, content type, and binary data
            If Request.Files("Filepath").ContentLength > 0 Then
                'set path and content type
                Dim postedFile As HttpPostedFileBase = Request.Files("Filepath")
                entityRecord.Filepath = System.IO.Path.GetFileName(postedFile.FileName)
                entityRecord.DocumentContentType = postedFile.ContentType
                'set binary data
                Dim fileLength As Integer = postedFile.ContentLength
                Dim fileData(fileLength - 1) As Byte
                postedFile.InputStream.Read(fileData, 0, fileLength)
                entityRecord.DocumentData = fileData
            End If

            Try
                entityRecord = RepositoryInterface.Update(entityRecord)
                ' A successful update always goes back to the provider's Documents page, whatever
                ' InlineStyleListing is set to.
                Return RedirectToAction("Documents", "Provider", New With {.id = parentId})
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                Return View("Edit", entityRecord)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Edit", entityRecord)
            End Try
        End Function

        ' GET 
        ''' <summary>
        ''' View for showing document contents
        ''' </summary>
        Public Function ShowDocument(providerDocumentID As Integer) As ActionResult
            Dim document As ProviderDocument = ProviderRepository.ProviderDocument(providerDocumentID)
            ' Passing a file name to File makes the response a download named after the stored
            ' Filepath, with the stored content type.
            Return File(document.DocumentData, document.DocumentContentType, document.Filepath)
        End Function

        ''' <summary>
        ''' Result to provide document contents
        ''' </summary>
        Public Class DocumentResult
            Inherits ActionResult

            ''' <summary>
            ''' ExecuteResult reads only DocumentData and ContentType.
            ''' </summary>
            Public SourceFileName As String
            Public DocumentData() As Byte
            Public ContentType As String

            ''' <summary>
            ''' This constructor leaves DocumentData as Nothing, so a result built this way writes
            ''' the fixed message in ExecuteResult instead of file content.
            ''' </summary>
            Public Sub New(strSourcefileName As String, strContentType As String)
                Me.SourceFileName = strSourcefileName
                ContentType = strContentType
            End Sub

            Public Sub New(binDocumentData() As Byte, strContentType As String)
                Me.DocumentData = binDocumentData
                ContentType = strContentType
            End Sub

            Overrides Sub ExecuteResult(ByVal context As ControllerContext)
                Dim response As HttpResponseBase = context.HttpContext.Response
                ' Clears any buffered output and turns off caching so that only this document's
                ' bytes are sent and the browser does not cache them.
                response.Clear()
                response.Cache.SetCacheability(HttpCacheability.NoCache)
                response.ContentType = Me.ContentType

                If (DocumentData IsNot Nothing) Then
                    Dim memoryStream As New IO.MemoryStream(Me.DocumentData)
                    memoryStream.WriteTo(response.OutputStream)
                    memoryStream.Dispose()
                Else
                    ' When there is no data, the message is written as UTF-8 bytes, but the
                    ' response keeps the content type that was passed to the constructor.
                    Dim memoryStream As New IO.MemoryStream(System.Text.Encoding.UTF8.GetBytes("Unable to open file path. Cannot open the specified file."))
                    memoryStream.WriteTo(response.OutputStream)
                    memoryStream.Dispose()
                End If
            End Sub
        End Class
    End Class
End Namespace
