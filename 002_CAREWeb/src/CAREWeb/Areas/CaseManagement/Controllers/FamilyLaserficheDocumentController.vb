Imports CAREWeb.Laserfiche
Imports System.Web
Imports System.Web.Mvc
Imports System.Web.UI
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers
  Public Class FamilyLaserficheDocumentController
    Inherits SecureController

    Private CAREDataRepository As CAREDataRepository
    Private FamilyRepository As FamilyRepository
    Private laserficheDocumentRepository As FamilyLaserficheDocumentRepository

    ''' <summary>
    ''' General Initialization.
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

      MyBase.OnActionExecuting(filterContext)

      ' Instantiate a repositories to access the data model.
      CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

      ' Default All View parentId to the ID of the corresponding parent Family Document object 
      Dim parentId As Integer = filterContext.RouteData.Values("parentId")
      If parentId = 0 Then
        parentId = filterContext.HttpContext.Request.QueryString("parentId")
      End If
      If parentId = 0 Then
        parentId = filterContext.RouteData.Values("familyID")
      End If
      If parentId = 0 Then
        parentId = filterContext.HttpContext.Request.QueryString("familyID")
      End If

      ' Instantiate a repositories to access the data model.
      laserficheDocumentRepository = CAREDataRepository.FamilyLaserficheDocumentRepository(parentId)
      FamilyRepository = CAREDataRepository.FamilyRepository(0)

      ' Assign the primary repository for this request
      SetPrimaryRepository(laserficheDocumentRepository)

      ViewData("CategorySortOrder") = laserficheDocumentRepository.GetCategorySortOrder

    End Sub

    ''' <summary>
    ''' GET: Add
    ''' </summary>
    ''' <param name="familyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpGet()>
    Public Function Add(ByVal familyID As Integer) As ActionResult
      ' Assign viewdata specific to the current request 
      ViewData("FamilyID") = familyID

      ' Initialize repositories required for entity property data bindings
      If laserficheDocumentRepository Is Nothing Then
        laserficheDocumentRepository = CAREDataRepository.FamilyLaserficheDocumentRepository(0)
      End If

      ' Load validation 
      FamilyRepository.CustomPropertiesValidations.GetCustomProperties(Nothing, False)

      Dim clientSideValidations = New List(Of ModelValidation.ValidationBase)
      clientSideValidations.AddRange(DirectCast(laserficheDocumentRepository.FamilyDocumentValidator, ModelValidation.ValidatorBase).ClientSideValidations)
      clientSideValidations.AddRange(DirectCast(laserficheDocumentRepository.CustomPropertiesValidations, ModelValidation.ValidatorBase).ClientSideValidations)
      ViewData("ClientSideValidations") = clientSideValidations

      Try
        FamilyRepository.Find(familyID)
      Catch ex As ModelValidation.ModelValidationException
        Dim baseException As Exception = ex
        ProcessValidationErrors(baseException, FamilyRepository)
        ex = baseException
        Dim dummy As New Family
      End Try

      ' Default the date to today
      Dim entityRecord As New FamilyDocument
      entityRecord.Date = Today

      Return View(entityRecord)

    End Function

    ''' <summary>
    ''' POST: Create
    ''' </summary>
    ''' <param name="familyID"></param>
    ''' <param name="form"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpPost()>
    Public Function Create(ByVal familyID As Integer, ByVal form As FormCollection) As ActionResult
      Dim family As Family = FamilyRepository.Find(familyID)
      Dim entityRecord As FamilyDocument
      Dim postedFile As HttpPostedFileBase

      If laserficheDocumentRepository Is Nothing Then
        laserficheDocumentRepository = CAREDataRepository.FamilyLaserficheDocumentRepository(0)
      End If

      entityRecord = New FamilyDocument
      entityRecord.Date = CDate(form("Date"))
      entityRecord.Description = form("Description")
      entityRecord.DocumentCategoryID = CInt(form("DocumentCategoryID"))

      ' Attempt to fetch the file from the Request object
      postedFile = Request.Files("FileUpload1")

      ' Confirm that a file has been posted
      If Not postedFile Is Nothing Then

        ' Name of the file on the client
        entityRecord.Filepath = System.IO.Path.GetFileName(postedFile.FileName)
        entityRecord.DocumentContentType = postedFile.ContentType

        ' Total length of the file received 
        Dim intDocumentSize As Integer = postedFile.ContentLength

        ' Create a byte array with the required length
        Dim bytDocumentData(intDocumentSize - 1) As Byte

        ' Force the control to load data into the stream
        postedFile.InputStream.Read(bytDocumentData, 0, intDocumentSize)

        ' Assign the binary property
        entityRecord.DocumentData = bytDocumentData

        ' Add document record to DocumentSet entity collection
        Try
          entityRecord = FamilyRepository.AddFamilyDocument(family, entityRecord)

        Catch ex As ModelValidation.ModelValidationException
          Dim baseException As Exception = ex
          Me.ProcessValidationErrors(baseException, laserficheDocumentRepository)
          ex = baseException
          DisplayNotice(ex.Message)

          Return RedirectToAction("Documents", "Family", New With {.id = familyID})

        Catch ex As Exception
          ' Process base system errors
          Dim baseException As Exception = ex
          ProcessSystemError(baseException)
          Return RedirectToAction("Documents", "Family", New With {.id = familyID})
        End Try

      End If

      Return RedirectToAction("Documents", "Family", New With {.id = familyID})
    End Function

    ''' <summary>
    ''' POST: Update
    ''' </summary>
    ''' <param name="familyID"></param>
    ''' <param name="familyDocumentID"></param>
    ''' <param name="form"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpPost()>
    Public Function Update(ByVal familyID As Integer, ByVal familyDocumentID As Integer, form As FormCollection) As ActionResult
      Dim entityRecord As FamilyDocument
      entityRecord = FamilyRepository.FamilyDocument(familyDocumentID)

      entityRecord.Date = CDate(form("Date"))
      entityRecord.Description = form("Description")
      entityRecord.DocumentCategoryID = CInt(form("DocumentCategoryID"))

      Dim postedFile As HttpPostedFileBase = Request.Files("FileUpload2")
      ' Confirm that a file has been posted
      If postedFile.ContentLength > 0 Then

        ' Name of the file on the client
        entityRecord.Filepath = System.IO.Path.GetFileName(postedFile.FileName)
        entityRecord.DocumentContentType = postedFile.ContentType

        ' Total length of the file received 
        Dim intDocumentSize As Integer = postedFile.ContentLength

        ' Create a byte array with the required length
        Dim bytDocumentData(intDocumentSize - 1) As Byte

        ' Force the control to load data into the stream
        postedFile.InputStream.Read(bytDocumentData, 0, intDocumentSize)

        ' Assign the binary property
        entityRecord.DocumentData = bytDocumentData

      End If

      Try
        ' Update the file
        entityRecord = FamilyRepository.UpdateFamilyDocument(entityRecord)

      Catch ex As ModelValidation.ModelValidationException
        Dim baseException As Exception = ex
        Me.ProcessValidationErrors(baseException, laserficheDocumentRepository)
        ex = baseException
        DisplayNotice(ex.Message)
        Return RedirectToAction("Documents", "Family", New With {.id = familyID})

      Catch ex As Exception
        ' Process base system errors
        Dim baseException As Exception = ex
        ProcessSystemError(baseException)
        Return RedirectToAction("Documents", "Family", New With {.id = familyID})
      End Try

      ' Make sure that a viewdata version exists
      ViewData("FamilyID") = familyID
      Return RedirectToAction("Documents", "Family", New With {.id = familyID})
    End Function

    ''' <summary>
    ''' POST: Delete
    ''' </summary>
    ''' <param name="familyID"></param>
    ''' <param name="familyDocumentID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpPost()>
    Public Function Delete(ByVal familyID As Integer, ByVal familyDocumentID As Integer) As ActionResult
      Dim family As Family = FamilyRepository.Find(familyID)
      Dim entityRecord As FamilyDocument = FamilyRepository.FamilyDocument(familyDocumentID)
      FamilyRepository.RemoveFamilyDocument(family, entityRecord)
      Return Content("The family document was successfully deleted.")
    End Function

    ''' <summary> 
    ''' GET: Edit
    ''' </summary>
    ''' <param name="familyID"></param>
    ''' <param name="familyDocumentID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpGet()>
    Public Function Edit(ByVal familyID As Integer, ByVal familyDocumentID As Integer) As ActionResult
      'Establish local repostory object
      Dim documentRepository As FamilyDocumentRepository = CAREDataRepository.FamilyDocumentRepository(0)

      ' Load validation 
      FamilyRepository.CustomPropertiesValidations.GetCustomProperties(Nothing, False)
      Dim clientSideValidations = New List(Of ModelValidation.ValidationBase)
      clientSideValidations.AddRange(DirectCast(documentRepository.FamilyDocumentValidator, ModelValidation.ValidatorBase).ClientSideValidations)
      clientSideValidations.AddRange(DirectCast(documentRepository.CustomPropertiesValidations, ModelValidation.ValidatorBase).ClientSideValidations)
      ViewData("ClientSideValidations") = clientSideValidations

      ' Get the selected object
      Dim entityRecord As FamilyDocument = FamilyRepository.FamilyDocument(familyDocumentID)
      ViewData("FamilyID") = familyID
      Return View(entityRecord)
    End Function


    ''' <summary>
    ''' GET: ListBySearchQuery
    ''' </summary>
    ''' <param name="parentId"></param>
    ''' <param name="query"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function ListBySearchQuery(Optional ByVal parentId As Integer = 0, Optional ByVal query As String() = Nothing) As ActionResult

      ' Assign view data specific to the current request
      ViewData("parentId") = parentId
      ViewData("query") = query

      ' Load the search results
      Return View("List")

    End Function

    ''' <summary>
    ''' GET: ListContentBySearchQuery
    ''' </summary>
    ''' <param name="parentId"></param>
    ''' <param name="query"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function ListContentBySearchQuery(Optional ByVal parentId As Integer = 0, Optional ByVal query As String = Nothing) As ActionResult

      ViewData("parentId") = parentId
      ViewData("query") = If(query Is Nothing, Nothing, query.Split(","))

      Dim customPropertiesQuery As Integer?
      Dim entityRecords As List(Of FamilyDocument)
      Try

        customPropertiesQuery = 0
        entityRecords = laserficheDocumentRepository.ListByQuery(parentId, query)

        If Not entityRecords Is Nothing Then
          customPropertiesQuery = entityRecords.Count
        End If

      Catch ex As ModelValidation.ModelValidationException
        Dim baseException As Exception = ex
        ProcessValidationErrors(baseException, PrimaryRepository)
        ex = baseException
        entityRecords = New List(Of FamilyDocument)
      Catch ex As Exception
        ' Process base system errors
        Dim baseException As Exception = ex
        ProcessSystemError(baseException)
        entityRecords = New List(Of FamilyDocument)
      End Try

      Return View("ListContent", entityRecords)

    End Function

    ''' <summary>
    ''' GET: List
    ''' </summary>
    ''' <param name="familyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function List(ByVal familyID As Integer) As ActionResult

      ' Assign the view data required for the layout
      ViewData("FamilyID") = familyID

      ' Bring up the first set 
      Try
        FamilyRepository.FamilyDocuments(familyID)
      Catch ex As ModelValidation.ModelValidationException
        Dim baseException As Exception = ex
        ProcessValidationErrors(baseException, FamilyRepository)
        ex = baseException
        Dim dummy As New List(Of FamilyDocument)
      End Try

      Return View()
    End Function

    ''' <summary>
    ''' GET: ListContent
    ''' </summary>
    ''' <param name="familyID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ListContent(ByVal familyID As Integer) As ActionResult

      ViewData("FamilyID") = familyID

      ' Bring up the first set 
      Dim documents As List(Of FamilyDocument)

      Try
        documents = FamilyRepository.FamilyDocuments(familyID)
      Catch ex As ModelValidation.ModelValidationException
        Dim baseException As Exception = ex
        ProcessValidationErrors(baseException, FamilyRepository)
        ex = baseException
        documents = New List(Of FamilyDocument)
      End Try

      Return View(documents)
    End Function

    ''' <summary>
    ''' GET: ShowDocument
    ''' </summary>
    ''' <param name="familyDocumentID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ShowDocument(ByVal familyDocumentID As Integer) As ActionResult
      Dim familyDocument As FamilyDocument = FamilyRepository.FamilyDocument(familyDocumentID)
      Return File(familyDocument.DocumentData, familyDocument.DocumentContentType, familyDocument.Filepath)
    End Function

    ''' <summary>
    '''  POST: Update Family Document 
    ''' </summary>
    ''' <param name="familyID"></param>
    ''' <param name="familyDocumentID"></param>
    ''' <param name="FileUpload"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpPost()>
    Public Function Upload(ByVal familyID As Integer, ByVal familyDocumentID As Integer, ByVal FileUpload As HttpPostedFileBase) As ActionResult

      Dim Family As Family = FamilyRepository.Find(familyID)
      Dim entityRecord As FamilyDocument
      Dim postedFile As HttpPostedFileBase

      ' Attempt to fetch the file from the Request object
      postedFile = Request.Files("FileUpload1")

      ' Confirm that a file has been posted
      If postedFile IsNot Nothing Then
        entityRecord = FamilyRepository.FamilyDocument(familyDocumentID)

        ' Name of the file on the client
        entityRecord.Filepath = System.IO.Path.GetFileName(postedFile.FileName)
        entityRecord.DocumentContentType = postedFile.ContentType

        ' Total length of the file received 
        Dim intDocumentSize As Integer = postedFile.ContentLength

        ' Create a byte array with the required length
        Dim bytDocumentData(intDocumentSize - 1) As Byte

        ' Force the control to load data into the stream
        postedFile.InputStream.Read(bytDocumentData, 0, intDocumentSize)

        ' Assign the binary property
        entityRecord.DocumentData = bytDocumentData

        ' Add document record to DocumentSet entity collection
        entityRecord = FamilyRepository.AddFamilyDocument(Family, entityRecord)

        ' Make sure that a viewdata version exists
        ViewData("FamilyID") = familyID

        Return View("Show", entityRecord)
      End If
      Return View()
    End Function

    Public Class DocumentResult
      Inherits ActionResult

      Public Sub New(ByVal strSourcefileName As String, ByVal strContentType As String)
        SourceFileName = strSourcefileName
        ContentType = strContentType
      End Sub

      Public Sub New(ByVal binDocumentData() As Byte, ByVal strContentType As String)
        DocumentData = binDocumentData
        ContentType = strContentType
      End Sub

      Public SourceFileName As String
      Public DocumentData() As Byte
      Public ContentType As String
      Public Overrides Sub ExecuteResult(ByVal context As System.Web.Mvc.ControllerContext)
        Dim Response As HttpResponseBase = context.HttpContext.Response

        Response.Clear()
        Response.Cache.SetCacheability(HttpCacheability.NoCache)
        Response.ContentType = ContentType

        If Not DocumentData Is Nothing Then
          Dim Stream As New IO.MemoryStream(DocumentData)
          Stream.WriteTo(Response.OutputStream)
          Stream.Dispose()
        Else
          Response.TransmitFile(SourceFileName)
        End If

      End Sub
    End Class

  End Class
End Namespace
