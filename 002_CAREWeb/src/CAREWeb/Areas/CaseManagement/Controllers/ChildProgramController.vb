' Manages the programs a child is enrolled in, scoped to the parentId from the route or the query
' string, using the generic list controller for listing, saving and deleting. Add and Edit are
' overridden to merge the program form's custom-property client checks into the standard client
' validations and to pass parentId to the view. Both of them always return a view with a record,
' falling back to a blank one on error. A separate group of actions drives NOA creation from the
' page: choosing the option, counting and listing templates for a child and effective date, and
' generating the NOA as JSON.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class ChildProgramController
        Inherits EntityListController(Of ChildProgram)


        Private ChildProgramRepository As ChildProgramRepository
        Private ChildRepository As ChildRepository


        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            'REPOSITORIES
            MyBase.CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            ' The route value wins; the query string is consulted only when the route yields 0.
            Dim parentID As Integer = filterContext.RouteData.Values("parentId")
            If parentID = 0 Then
                parentID = filterContext.HttpContext.Request.QueryString("parentId")
            End If

            ChildProgramRepository = CAREDataRepository.ChildProgramRepository(parentID)
            ChildRepository = CAREDataRepository.ChildRepository
            MyBase.SetPrimaryRepository(ChildProgramRepository)
            CustomPropertyObjectName = "ChildForm" 'ChildProgram branches to "ChildForm"
            'VALIDATORS
            AddValidator(ChildProgramRepository.ChildProgramValidations)
            CreateSuccessMessage = "The program was successfully created."
            DeleteSuccessMessage = "The program was successfully deleted."
            UpdateSuccessMessage = "The program was successfully updated."


            'VIEWDATA VALUES
            Dim Child As Child = ChildRepository.Find(parentID)


            ' The base setup is called only after the program repository, validators and messages
            ' are assigned, since its actions rely on them.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Sub New()

        End Sub


        ''' <summary>
        ''' Binding is restricted to the child, the dates and the program; a failed bind returns the
        ''' same instance with its errors left in ModelState.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
            ' tip: use form.ToValueProvider to include list items
            Dim cp As ChildProgram = entityRecord
            PropertyList.Add("ChildID")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            PropertyList.Add("ProgramID")

            If TryUpdateModel(cp, PropertyList.ToArray, form.ToValueProvider) Then
                Return cp
            Else
                Return entityRecord
            End If
        End Function

#Region "Add, Edit"

        'this is a multi-step process.  we want to set the "parent ID" in the viewdiata()
        Public Overrides Function Add(Optional ByVal parentId As Integer = 0) As ActionResult
            Dim cv As New List(Of ModelValidation.ValidationBase)
            ' The custom properties of ChildProgramForm are loaded first so that their client-side
            ' checks exist before they are copied.
            ChildProgramRepository.CustomPropertiesValidations.GetCustomProperties("ChildProgramForm", False)
            cv.AddRange(ChildProgramRepository.CustomPropertiesValidations.ClientSideValidations)

            ' This must run before the AddRange below, because the list being appended to is read
            ' from ViewData("ClientSideValidations").
            SetClientSideValidations()
            ViewData("ClientSideValidations").AddRange(cv)

            ViewData("parentId") = parentId

            Dim result As ChildProgram

            Try
                ' A user without edit rights gets no error page. The denial is raised as a
                ' ModelValidationException, caught just below, and shown as validation errors,
                ' while the view receives a blank record with validation cancelled.
                If ChildProgramRepository.SecurityValidations.HasEditRights(ChildProgramRepository.CannotAddMessage, 0) Then
                    result = ChildProgramRepository.[New](True)
                Else
                    Throw New ModelValidationException(ChildProgramRepository.SecurityValidations.ErrorSummary)
                End If
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                result = RepositoryInterface.New
            End Try

            Return View(result)
        End Function

        Public Overrides Function Edit(ByVal id As Integer, Optional ByVal parentId As Integer = 0, Optional url As String = "") As ActionResult
            Dim cv As New List(Of ModelValidation.ValidationBase)
            ChildProgramRepository.CustomPropertiesValidations.GetCustomProperties("ChildProgramForm", False)
            cv.AddRange(ChildProgramRepository.CustomPropertiesValidations.ClientSideValidations)

            SetClientSideValidations()
            ViewData("ClientSideValidations").AddRange(cv)

            ViewData("parentId") = parentId

            Dim result As ChildProgram
            Try
                ' Validation errors are reported as such, and any other error goes through
                ' ProcessSystemError. In both cases validation is cancelled and a blank record is
                ' shown, so the view still renders.
                result = RepositoryInterface.Find(id)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                result = RepositoryInterface.New
            Catch ex As Exception
                ProcessSystemError(ex)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                result = RepositoryInterface.New
            End Try
            Return View(result)
        End Function

#End Region

#Region "NOA's"

        ''' <summary>
        ''' ProgramNew selects the repository's setting for a new program versus a changed one; the
        ''' page receives it back as {option: value}.
        ''' </summary>
        Function GenerateNOAOption_NewProgram(ProgramNew As Boolean) As JsonResult

            Dim NOAOption As Integer

            If ProgramNew Then
                NOAOption = ChildProgramRepository.GenerateNewProgramNOA
            Else
                NOAOption = ChildProgramRepository.GenerateChangeProgramNOA
            End If

            Return Json(New With {.[option] = NOAOption}, JsonRequestBehavior.AllowGet)

        End Function

        Function NOATemplateCount(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String) As JsonResult

            'returns the count of active templates with Child service category
            Dim TemplateCount As Integer = ChildProgramRepository.NOATemplateCount(ChildID, EffectiveDate, NOACategoryCode)
            Return Json(New With {.count = TemplateCount}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Renders the template picker partial kept with the ChildProgramSchedule views; Count
        ''' tells the view how many templates matched.
        ''' </summary>
        Function NOATemplateSelection(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String, GenerateNOAOption As Integer) As ActionResult

            ViewData("ChildID") = ChildID
            ViewData("EffectiveDate") = EffectiveDate
            ViewData("GenerateNOAOption") = GenerateNOAOption

            'get effective Child templates passing in child id, effective date and noacategorycode "CHILD"
            Dim TemplateList As List(Of NOATemplateItem) = ChildProgramRepository.NOATemplateList(ChildID, EffectiveDate, NOACategoryCode)
            ViewData("Count") = TemplateList.Count

            Return View("~/Areas/CaseManagement/Views/ChildProgramSchedule/NOATemplateSelection.ascx", TemplateList)

        End Function

        ''' <summary>
        ''' A TemplateID of 0 means no template was picked, so one is first looked up from the
        ''' child, date and category. Either way the NOA is then generated, and its ID and family ID
        ''' are returned. EffectiveDate arrives as text and is parsed with CDate, which follows the
        ''' current culture's date format.
        ''' </summary>
        Function GenerateNOA(ChildID As Integer, EffectiveDate As String, NOACategoryCode As String, TemplateID As Integer) As JsonResult

            Dim NOA As FamilyNOA

            If TemplateID = 0 Then
                TemplateID = ChildProgramRepository.NOATemplateID(ChildID, CDate(EffectiveDate), NOACategoryCode)
                NOA = ChildProgramRepository.GenerateNOA(ChildID, CDate(EffectiveDate), TemplateID)
            Else
                NOA = ChildProgramRepository.GenerateNOA(ChildID, CDate(EffectiveDate), TemplateID)
            End If

            Return Json(New With {.NOAID = NOA.ID, .familyID = NOA.FamilyID}, JsonRequestBehavior.AllowGet)

        End Function

#End Region


    End Class
End Namespace
