' Handles setup screens for Agency records: creating, editing, updating and deleting agencies,
' plus uploading, keeping and clearing each agency's logo and two signature images.
' OnActionExecuting builds the repositories for the signed-in user before any action runs. The
' image repository is created lazily from the same data repository when an image method first
' needs it. Create and Update run SaveLogo first, which stores the uploaded files in a separate
' AgencyImage record and leaves the upload file names in TempData. They then bind a fixed
' whitelist of form fields, strip punctuation from phone and fax fields, and save. An empty upload
' is stored as a single byte, and Edit and SaveLogo treat that length as no image.
Imports CAREData
Imports System.Text.RegularExpressions
Imports System.Web
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Setup.Controllers
''' <summary>
''' Builds on the list-controller base for Agency; the overrides below replace its create, update
''' and delete actions to add image handling and phone cleanup.
''' </summary>
Public Class AgencyController
    Inherits EntityListController(Of Agency)

    ''' <summary>
    ''' Built per request in OnActionExecuting and shares the entity context of CAREDataRepository.
    ''' </summary>
    Private AgencyRepository As AgencyRepository
    ''' <summary>
    ''' Left unset until an image method needs it; each such method creates it from
    ''' CAREDataRepository when it is still Nothing, so any of them can run first.
    ''' </summary>
    Private AgencyImageRepository As AgencyImageRepository

    ''' <summary>
    ''' Runs before each action. The repositories are rebuilt for the current user name, and the
    ''' agency repository becomes the primary one with its validator attached. Only then does the
    ''' base handler run.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, Me.User.Identity.Name)
        AgencyRepository = New AgencyRepository(CAREDataRepository.Entities, Me.User.Identity.Name)
        SetPrimaryRepository(AgencyRepository)
        AddValidator(AgencyRepository.AgencyValidator)
        CreateSuccessMessage = ("The entry was successfully created.")
        DeleteSuccessMessage = ("The entry was successfully deleted.")
        UpdateSuccessMessage = ("The entry was successfully updated.")
        ViewData("UserAgent") = HttpContext.Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)

    End Sub

    ''' <summary>
    ''' Binds only the property names listed here from the posted form, so any field not in the list
    ''' keeps its current value on the entity. For example, a posted "ID" field is not listed, which
    ''' is why Create copies it separately after binding.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim castEntity As Agency = CType(entityRecord, Agency)
        PropertyList.Add("Name")
        PropertyList.Add("AgencyHearingName")
        PropertyList.Add("FIPSCountyID")
        PropertyList.Add("AgencyWLCode")
        PropertyList.Add("Address1")
        PropertyList.Add("Address2")
        PropertyList.Add("City")
        PropertyList.Add("State")
        PropertyList.Add("ZipCode")
        PropertyList.Add("HearingAddress1")
        PropertyList.Add("HearingAddress2")
        PropertyList.Add("HearingCity")
        PropertyList.Add("HearingState")
        PropertyList.Add("HearingZipCode")
        PropertyList.Add("LocalLegalAidAddress1")
        PropertyList.Add("LocalLegalAidAddress2")
        PropertyList.Add("LocalLegalAidCity")
        PropertyList.Add("LocalLegalAidState")
        PropertyList.Add("LocalLegalAidZipCode")
        PropertyList.Add("Phone")
        PropertyList.Add("Extension")
        PropertyList.Add("FaxNumber")
        PropertyList.Add("EmailAddress")
        PropertyList.Add("Website")
        PropertyList.Add("Contact")
        PropertyList.Add("NOAHeader")
        PropertyList.Add("AppealsContact")
        PropertyList.Add("AppealsContactPhone")
        PropertyList.Add("AppealsContactExtension")
        PropertyList.Add("AppealsEmail")
        PropertyList.Add("AppealsFax")
        PropertyList.Add("GAINCoordinator")
        PropertyList.Add("GAINCoordinatorPhone")
        PropertyList.Add("LicContact1")
        PropertyList.Add("LicContact1Phone")
        PropertyList.Add("LicContact2")
        PropertyList.Add("LicContact2Phone")
        PropertyList.Add("AgencyFeesPolicy")
        PropertyList.Add("AgencyFeesPolicySpanish")
        PropertyList.Add("DelinqFeesPolicy")
        PropertyList.Add("DelinqFeesPolicySpanish")
        PropertyList.Add("FIPSCode")
        PropertyList.Add("Location")
        PropertyList.Add("FederalIDNumber")
        PropertyList.Add("EmployerAccountNumber")

        PropertyList.Add("DepartmentPhone")
        PropertyList.Add("DepartmentExtension")
        PropertyList.Add("StateDepartment")
        PropertyList.Add("StateDivision")
        ' The suffixed groups repeat address and contact fields; each group needs its own entries
        ' here, and only some of them get the phone cleanup in Create and Update.
        PropertyList.Add("HearingAddress1_ZALDEMEX")
        PropertyList.Add("HearingAddress2_ZALDEMEX")
        PropertyList.Add("HearingCity_ZALDEMEX")
        PropertyList.Add("HearingState_ZALDEMEX")
        PropertyList.Add("HearingZipCode_ZALDEMEX")
        PropertyList.Add("Phone_ZALDEMEX")
        PropertyList.Add("Extension_ZALDEMEX")
        PropertyList.Add("FaxNumber_ZALDEMEX")
        PropertyList.Add("EmailAddress_ZALDEMEX")
        PropertyList.Add("FIPSCode_ZALDEMEX")
        PropertyList.Add("Contact_ZALDEMEX")
        PropertyList.Add("Location_ZALDEMEX")
        PropertyList.Add("Website_ZALDEMEX")
        PropertyList.Add("AppealsContact_ZALDEMEX")
        PropertyList.Add("AppealsContactPhone_ZALDEMEX")
        PropertyList.Add("AppealsContactExtension_ZALDEMEX")
        PropertyList.Add("AppealsEmail_ZALDEMEX")
        PropertyList.Add("AppealsFax_ZALDEMEX")
        PropertyList.Add("GAINCoordinator_ZALDEMEX")
        PropertyList.Add("GAINCoordinatorPhone_ZALDEMEX")

        PropertyList.Add("DepartmentPhone_ZALDEMEX")
        PropertyList.Add("DepartmentExtension_ZALDEMEX")
        PropertyList.Add("StateDepartment_ZALDEMEX")
        PropertyList.Add("StateDivision_ZALDEMEX")
        PropertyList.Add("HearingAddress1_ZENROVEX")
        PropertyList.Add("HearingAddress2_ZENROVEX")
        PropertyList.Add("HearingCity_ZENROVEX")
        PropertyList.Add("HearingState_ZENROVEX")
        PropertyList.Add("HearingZipCode_ZENROVEX")
        PropertyList.Add("AppealsContact_ZENROVEX")
        PropertyList.Add("AppealsContactPhone_ZENROVEX")
        PropertyList.Add("AppealsContactExtension_ZENROVEX")
        PropertyList.Add("AppealsEmail_ZENROVEX")
        PropertyList.Add("AppealsFax_ZENROVEX")

        PropertyList.Add("HearingAddress1_DALLAFEN")
        PropertyList.Add("HearingAddress2_DALLAFEN")
        PropertyList.Add("HearingCity_DALLAFEN")
        PropertyList.Add("HearingState_DALLAFEN")
        PropertyList.Add("HearingZipCode_DALLAFEN")
        PropertyList.Add("Phone_DALLAFEN")
        PropertyList.Add("Extension_DALLAFEN")
        PropertyList.Add("FaxNumber_DALLAFEN")
        PropertyList.Add("EmailAddress_DALLAFEN")
        PropertyList.Add("Website_DALLAFEN")

        ' Both branches return the same object, since the CType cast does not copy it; binding
        ' failures are left in ModelState.
        If TryUpdateModel(castEntity, PropertyList.ToArray, form.ToValueProvider) Then
            Return (castEntity)
        Else
            Return (entityRecord)
        End If
    End Function
    ''' <summary>
    ''' Sets LogoStored for the edit view before handing off to the base Edit. A stored image counts
    ''' only when it is longer than one byte, because SaveLogo stores an empty logo upload as a
    ''' single byte; a missing image record or a null image both give False.
    ''' </summary>
    Public Overrides Function Edit(ByVal id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
        If AgencyImageRepository Is Nothing Then AgencyImageRepository = CAREDataRepository.AgencyImageRepository()

        Dim AgencyImage As AgencyImage
        AgencyImage = AgencyImageRepository.FindByAgencyID(id)

        If AgencyImage IsNot Nothing Then
            ViewData("LogoStored") = If(AgencyImage.Image IsNot Nothing, AgencyImage.Image.Length > 1, False)
        Else
            ViewData("LogoStored") = False
        End If
        Return MyBase.Edit(id, parentId, url)
    End Function

    ''' <summary>
    ''' Saves the images first, then builds a blank agency, binds the form onto it and creates it.
    ''' </summary>
    Public Overrides Function Create(ByVal form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult
        SaveLogo(form)
        ViewData("parentId") = parentId
        SetClientSideValidations()
        Dim newEntity As Agency
        Dim createdEntity As Object = New Object
        Try
            ' If the new entity fails validation, the errors are recorded and New is called again
            ' with validation switched off for that one call, so binding always has an entity to
            ' fill.
            newEntity = RepositoryInterface.New
        Catch ex As ModelValidation.ModelValidationException

            ProcessValidationErrors(ex, PrimaryRepository)

            PrimaryRepository.SecurityValidations.CancelValidation = True
            newEntity = RepositoryInterface.New
            PrimaryRepository.SecurityValidations.CancelValidation = False

        End Try
        createdEntity = newEntity
        createdEntity = BindModel(createdEntity, form)
        ' When binding leaves ID at 0, the form's ID value is copied in, because ID is not in the
        ' BindModel whitelist.
        If createdEntity.ID IsNot Nothing And createdEntity.ID = 0 Then createdEntity.ID = form("ID")

        'To Save User-typed Phone numbers as 10 digit strings to DB
        createdEntity.Phone = If(createdEntity.Phone IsNot Nothing, Regex.Replace(createdEntity.Phone, "[\(|\)|\-|\s]", ""), Nothing)
        ' The pattern is a single character class, so it strips parentheses, hyphens, whitespace
        ' and the literal pipe. For example, "(555) 123-4567" becomes "5551234567". A null field
        ' stays Nothing rather than becoming an empty string.
        createdEntity.AppealsContactPhone = If(createdEntity.AppealsContactPhone IsNot Nothing, Regex.Replace(createdEntity.AppealsContactPhone, "[\(|\)|\-|\s]", ""), Nothing)
        createdEntity.GAINCoordinatorPhone = If(createdEntity.GAINCoordinatorPhone IsNot Nothing, Regex.Replace(createdEntity.GAINCoordinatorPhone, "[\(|\)|\-|\s]", ""), Nothing)
        createdEntity.LicContact1Phone = If(createdEntity.LicContact1Phone IsNot Nothing, Regex.Replace(createdEntity.LicContact1Phone, "[\(|\)|\-|\s]", ""), Nothing)
        createdEntity.LicContact2Phone = If(createdEntity.LicContact2Phone IsNot Nothing, Regex.Replace(createdEntity.LicContact2Phone, "[\(|\)|\-|\s]", ""), Nothing)

        ' The suffixed fields listed here get the same cleanup; suffixed fields not listed are
        ' saved as typed.
        createdEntity.Phone_ZALDEMEX = If(createdEntity.Phone_ZALDEMEX IsNot Nothing, Regex.Replace(createdEntity.Phone_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)
        createdEntity.FaxNumber_ZALDEMEX = If(createdEntity.FaxNumber_ZALDEMEX IsNot Nothing, Regex.Replace(createdEntity.FaxNumber_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)
        createdEntity.DepartmentPhone_ZALDEMEX = If(createdEntity.DepartmentPhone_ZALDEMEX IsNot Nothing, Regex.Replace(createdEntity.DepartmentPhone_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)
        createdEntity.AppealsContactPhone_ZALDEMEX = If(createdEntity.AppealsContactPhone_ZALDEMEX IsNot Nothing, Regex.Replace(createdEntity.AppealsContactPhone_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)
        createdEntity.AppealsContactPhone_ZENROVEX = If(createdEntity.AppealsContactPhone_ZENROVEX IsNot Nothing, Regex.Replace(createdEntity.AppealsContactPhone_ZENROVEX, "[\(|\)|\-|\s]", ""), Nothing)

        createdEntity.AppealsFax_ZENROVEX = If(createdEntity.AppealsFax_ZENROVEX IsNot Nothing, Regex.Replace(createdEntity.AppealsFax_ZENROVEX, "[\(|\)|\-|\s]", ""), Nothing)

        createdEntity.AppealsFax_ZALDEMEX = If(createdEntity.AppealsFax_ZALDEMEX IsNot Nothing, Regex.Replace(createdEntity.AppealsFax_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)
        createdEntity.GAINCoordinatorPhone_ZALDEMEX = If(createdEntity.GAINCoordinatorPhone_ZALDEMEX IsNot Nothing, Regex.Replace(createdEntity.GAINCoordinatorPhone_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)

        createdEntity.Phone_DALLAFEN = If(createdEntity.Phone_DALLAFEN IsNot Nothing, Regex.Replace(createdEntity.Phone_DALLAFEN, "[\(|\)|\-|\s]", ""), Nothing)
        createdEntity.FaxNumber_DALLAFEN = If(createdEntity.FaxNumber_DALLAFEN IsNot Nothing, Regex.Replace(createdEntity.FaxNumber_DALLAFEN, "[\(|\)|\-|\s]", ""), Nothing)


        'Try to create a new record
        Try
            ' Every outcome redirects to Index. Validation errors are recorded through
            ' ProcessValidationErrors first, and any other error through ProcessSystemError.
            createdEntity = RepositoryInterface.Create(createdEntity)
            Return RedirectToAction("Index")
        Catch ex As ModelValidation.ModelValidationException
            'Model was not created successfully 
            ProcessValidationErrors(ex, PrimaryRepository)
            Return RedirectToAction("Index")
        Catch ex As Exception
            ProcessSystemError(ex)
            Return RedirectToAction("Index")
        End Try

    End Function
    ''' <summary>
    ''' Order matters: SaveLogo runs before binding, so the upload file names it puts in TempData
    ''' are there to copy onto the agency below.
    ''' </summary>
    Public Overrides Function Update(ByVal id As Integer, ByVal form As System.Web.Mvc.FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult
        ViewData("parentId") = parentId
        SaveLogo(form)
        SetClientSideValidations()
        ViewData.CopyTo(TempData)

        Dim foundEntity As Agency
        Dim updatedEntity As Object = New Object

        Try
            ' A failed Find records its errors and builds a blank entity, with validation paused
            ' only for that call. InlineStyleListing then picks between redirecting to Show and
            ' rendering the Edit view with that blank entity.
            foundEntity = RepositoryInterface.Find(id)
        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            foundEntity = RepositoryInterface.New()
            PrimaryRepository.SecurityValidations.CancelValidation = False

            If InlineStyleListing = False Then
                ' After a failed Find, the redirect uses the requested id, not the ID of the
                ' blank entity.
                Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
            Else
                Return View("Edit", foundEntity)
            End If
        Catch ex As Exception
            ' Any other error takes the same path after being handed to ProcessSystemError.
            ProcessSystemError(ex)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            foundEntity = RepositoryInterface.New()
            PrimaryRepository.SecurityValidations.CancelValidation = False
            If InlineStyleListing = False Then
                Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
            Else
                Return View("Edit", foundEntity)
            End If
        End Try

        updatedEntity = foundEntity
        ' Binding over the found entity keeps the stored values of every field missing from the
        ' whitelist.
        updatedEntity = BindModel(updatedEntity, form)

        ' Each file-name field is changed only when SaveLogo recorded a name for that input.
        If TempData("LogoFileName") <> Nothing Then
            updatedEntity.LogoFile = TempData("LogoFileName")
        End If

        If TempData("Sig1FileName") <> Nothing Then
            updatedEntity.SignatureFile1 = TempData("Sig1FileName")
        End If

        If TempData("Sig2FileName") <> Nothing Then
            updatedEntity.SignatureFile2 = TempData("Sig2FileName")
        End If

        'To Save User-typed Phone numbers as 10 digit strings to DB
        updatedEntity.Phone = If(updatedEntity.Phone IsNot Nothing, Regex.Replace(updatedEntity.Phone, "[\(|\)|\-|\s]", ""), Nothing)
        ' Same cleanup as in Create; here the general fax fields AppealsFax and FaxNumber are
        ' stripped as well.
        updatedEntity.AppealsContactPhone = If(updatedEntity.AppealsContactPhone IsNot Nothing, Regex.Replace(updatedEntity.AppealsContactPhone, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.GAINCoordinatorPhone = If(updatedEntity.GAINCoordinatorPhone IsNot Nothing, Regex.Replace(updatedEntity.GAINCoordinatorPhone, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.LicContact1Phone = If(updatedEntity.LicContact1Phone IsNot Nothing, Regex.Replace(updatedEntity.LicContact1Phone, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.LicContact2Phone = If(updatedEntity.LicContact2Phone IsNot Nothing, Regex.Replace(updatedEntity.LicContact2Phone, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.AppealsFax = If(updatedEntity.AppealsFax IsNot Nothing, Regex.Replace(updatedEntity.AppealsFax, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.FaxNumber = If(updatedEntity.FaxNumber IsNot Nothing, Regex.Replace(updatedEntity.FaxNumber, "[\(|\)|\-|\s]", ""), Nothing)

        updatedEntity.Phone_ZALDEMEX = If(updatedEntity.Phone_ZALDEMEX IsNot Nothing, Regex.Replace(updatedEntity.Phone_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.FaxNumber_ZALDEMEX = If(updatedEntity.FaxNumber_ZALDEMEX IsNot Nothing, Regex.Replace(updatedEntity.FaxNumber_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.DepartmentPhone_ZALDEMEX = If(updatedEntity.DepartmentPhone_ZALDEMEX IsNot Nothing, Regex.Replace(updatedEntity.DepartmentPhone_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.AppealsContactPhone_ZALDEMEX = If(updatedEntity.AppealsContactPhone_ZALDEMEX IsNot Nothing, Regex.Replace(updatedEntity.AppealsContactPhone_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.AppealsContactPhone_ZENROVEX = If(updatedEntity.AppealsContactPhone_ZENROVEX IsNot Nothing, Regex.Replace(updatedEntity.AppealsContactPhone_ZENROVEX, "[\(|\)|\-|\s]", ""), Nothing)

        updatedEntity.AppealsFax_ZENROVEX = If(updatedEntity.AppealsFax_ZENROVEX IsNot Nothing, Regex.Replace(updatedEntity.AppealsFax_ZENROVEX, "[\(|\)|\-|\s]", ""), Nothing)

        updatedEntity.AppealsFax_ZALDEMEX = If(updatedEntity.AppealsFax_ZALDEMEX IsNot Nothing, Regex.Replace(updatedEntity.AppealsFax_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.GAINCoordinatorPhone_ZALDEMEX = If(updatedEntity.GAINCoordinatorPhone_ZALDEMEX IsNot Nothing, Regex.Replace(updatedEntity.GAINCoordinatorPhone_ZALDEMEX, "[\(|\)|\-|\s]", ""), Nothing)

        updatedEntity.Phone_DALLAFEN = If(updatedEntity.Phone_DALLAFEN IsNot Nothing, Regex.Replace(updatedEntity.Phone_DALLAFEN, "[\(|\)|\-|\s]", ""), Nothing)
        updatedEntity.FaxNumber_DALLAFEN = If(updatedEntity.FaxNumber_DALLAFEN IsNot Nothing, Regex.Replace(updatedEntity.FaxNumber_DALLAFEN, "[\(|\)|\-|\s]", ""), Nothing)

        'Try to update the record.
        Try
            ' Validation and system errors are recorded, and the user lands on Index in every
            ' case, as in Create.
            updatedEntity = RepositoryInterface.Update(updatedEntity)
            Return RedirectToAction("Index")
        Catch ex As ModelValidation.ModelValidationException
            'Model was not updated successfully
            ProcessValidationErrors(ex, PrimaryRepository)
            Return RedirectToAction("Index")
        Catch ex As Exception
            ProcessSystemError(ex)
            Return RedirectToAction("Index")
        End Try

    End Function
    ''' <summary>
    ''' Looks up the agency and then deletes it, returning the success text as plain content rather
    ''' than a view.
    ''' </summary>
    Public Overrides Function Delete(ByVal id As Integer, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult
        SetClientSideValidations()
        ViewData("parentId") = parentId
        Dim entity As Agency
        Try
            entity = RepositoryInterface.Find(id)
        Catch ex As ModelValidation.ModelValidationException
            ' A failed lookup renders Show with a blank entity created while validation is paused.
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            Return View("Show", RepositoryInterface.New)
        End Try

        Try
            RepositoryInterface.Delete(entity)
        Catch ex As ModelValidation.ModelValidationException
            ' A rejected delete shows its message as a notice. InlineStyleListing then decides
            ' whether to redirect to the list content for the parent or to re-render the entity.
            ProcessValidationErrors(ex, PrimaryRepository)
            If InlineStyleListing = False Then
                DisplayNotice(ex.Message)
                Return RedirectToAction("ListContent", New With {parentId})
            Else
                DisplayNotice(ex.Message)
                Return View("Show", entity)
            End If

        End Try

        Return Content(DeleteSuccessMessage)

    End Function

    ''' <summary>
    ''' Clears one stored image chosen by FileName: "Filepath" for the logo, or "Signature1" or
    ''' "Signature2" for a signature. The bytes and content type are removed from the image record
    ''' and the file name from the agency. Any other name changes nothing, but both records are
    ''' still saved.
    ''' </summary>
    Function DeleteLogo(FileName As String, AgencyID As Integer) As System.Web.Mvc.ActionResult

        If AgencyImageRepository Is Nothing Then AgencyImageRepository = CAREDataRepository.AgencyImageRepository()
        Dim agencyImage As AgencyImage
        Dim agency As Agency

        Try
            'Query Parameters
            agency = AgencyRepository.Find(AgencyID)
            agencyImage = AgencyImageRepository.FindByAgencyID(AgencyID)

            If FileName = "Filepath" Then
                'clear out the image, the imageType and Filepath
                agencyImage.Image = Nothing
                agencyImage.ImageType = ""
                agency.LogoFile = Nothing
            ElseIf FileName = "Signature1" Then
                agencyImage.Signature1 = Nothing
                agencyImage.Signature1Type = ""
                agency.SignatureFile1 = Nothing
            ElseIf FileName = "Signature2" Then
                agencyImage.Signature2 = Nothing
                agencyImage.Signature2Type = ""
                agency.SignatureFile2 = Nothing
            End If

            'Commit to database
            Try
                ' Each save has its own handler, so a validation failure on the agency still lets
                ' the image record be saved.
                AgencyRepository.Update(agency)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
            End Try
            Try
                AgencyImageRepository.Update(agencyImage)
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
            End Try

        Catch ex As ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
        End Try
        ' The success text is returned whatever happened above; validation failures are only
        ' recorded through ProcessValidationErrors.
        Return Content(DeleteSuccessMessage)

    End Function
    ''' <summary>
    ''' Reads the three file inputs named Filepath, Signature1 and Signature2 into the agency's
    ''' image record. The record is found by the form's AgencyID, or created when none exists. This
    ''' must run before binding in Create and Update, because it leaves each upload's file name in
    ''' TempData for Update to copy onto the agency.
    ''' </summary>
    Sub SaveLogo(form As System.Web.Mvc.FormCollection)
        'Saves both the logo and the signatures

        If AgencyImageRepository Is Nothing Then AgencyImageRepository = CAREDataRepository.AgencyImageRepository()

        Dim ExistingAgencyImage As AgencyImage
        Dim AgencyImage As AgencyImage

        Dim previousImage
        ExistingAgencyImage = AgencyImageRepository.FindByAgencyID(CInt(form("AgencyID")))
        If ExistingAgencyImage IsNot Nothing Then
            AgencyImage = ExistingAgencyImage
            ' The stored logo is kept so an empty logo upload can restore it below.
            previousImage = ExistingAgencyImage.Image
        Else
            AgencyImage = AgencyImageRepository.[New]
        End If

        Dim LogoFileUpload As HttpPostedFileBase = Request.Files("Filepath")
        Dim Sig1FileUpload As HttpPostedFileBase = Request.Files("Signature1")
        Dim Sig2FileUpload As HttpPostedFileBase = Request.Files("Signature2")

        Dim LogofileName As String = LogoFileUpload.FileName
        Dim Sig1fileName As String = Sig1FileUpload.FileName
        Dim Sig2FileName As String = Sig2FileUpload.FileName

        ' Content types are taken from the uploads as they are, including for inputs left empty.
        AgencyImage.ImageType = LogoFileUpload.ContentType
        AgencyImage.Signature1Type = Sig1FileUpload.ContentType
        AgencyImage.Signature2Type = Sig2FileUpload.ContentType

        Dim LogofileLength As Integer = LogoFileUpload.ContentLength
        Dim Sig1FileLength As Integer = Sig1FileUpload.ContentLength
        Dim Sig2FileLength As Integer = Sig2FileUpload.ContentLength


        ' A VB array bound is the upper index, so each buffer holds ContentLength + 1 bytes. A
        ' 2048-byte upload gives 2049 bytes with the last one left zero, and an empty input gives
        ' exactly one byte.
        Dim LogofileData(LogofileLength) As Byte
        Dim Sig1FileData(Sig1FileLength) As Byte
        Dim Sig2FileData(Sig2FileLength) As Byte

        LogoFileUpload.InputStream.Read(LogofileData, 0, LogofileLength)
        Sig1FileUpload.InputStream.Read(Sig1FileData, 0, Sig1FileLength)
        Sig2FileUpload.InputStream.Read(Sig2FileData, 0, Sig2FileLength)

        ' The logo is always replaced here; for existing records the one-byte case is undone
        ' below.
        AgencyImage.Image = LogofileData
        ' An empty signature input keeps the stored signature, as the logo does below.
        If Sig1FileLength > 0 OrElse ExistingAgencyImage Is Nothing Then AgencyImage.Signature1 = Sig1FileData
        If Sig2FileLength > 0 OrElse ExistingAgencyImage Is Nothing Then AgencyImage.Signature2 = Sig2FileData

        AgencyImage.AgencyID = form("AgencyID")
        ' Whether the image record already existed decides between create and update, and which
        ' notice is shown.
        If ExistingAgencyImage Is Nothing Then
            AgencyImage = AgencyImageRepository.Create(AgencyImage)
            DisplayNotice("Agency was successfully created.")
        Else
            'If they didn't save a new image
            If AgencyImage.Image.Length <> 1 Then
                AgencyImage = AgencyImageRepository.Update(AgencyImage)
            Else
                AgencyImage.Image = previousImage
                AgencyImage = AgencyImageRepository.Update(AgencyImage)
            End If
            DisplayNotice("Agency was successfully updated.")
        End If

        ' Update reads these after binding to set LogoFile and the two signature file names on the
        ' agency.
        TempData("LogoFileName") = LogofileName
        TempData("Sig1FileName") = Sig1fileName
        TempData("Sig2FileName") = Sig2FileName

    End Sub

    ''' <summary>
    ''' Renders the logo selection view with a new, unsaved image record as its model.
    ''' </summary>
    Public Function AgencyLogo() As ActionResult
        If AgencyImageRepository Is Nothing Then AgencyImageRepository = CAREDataRepository.AgencyImageRepository()
        Dim AgencyImage As AgencyImage
        AgencyImage = AgencyImageRepository.[New]

        Return View("LogoSelection", AgencyImage)
    End Function

    ''' <summary>
    ''' Create and Update redirect here after every outcome.
    ''' </summary>
    Function Index() As ActionResult
        Return View()
    End Function

End Class
End Namespace
