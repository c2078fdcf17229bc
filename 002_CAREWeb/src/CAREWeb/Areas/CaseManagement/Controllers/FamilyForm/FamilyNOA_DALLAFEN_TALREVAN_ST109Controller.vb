Imports System.Web.Mvc
Imports CAREData
Imports System.Text.RegularExpressions

Namespace CAREWeb.Areas.CaseManagement.Controllers.FamilyForm
    ''' <summary>
    ''' Referral notices about provider vacancies. Phone numbers are reduced to digits before every
    ''' create and update.
    ''' </summary>
    Public Class FamilyNOA_DALLAFEN_TALREVAN_ST109Controller
        Inherits EntityListController(Of FamilyNOA_DALLAFEN_TALREVAN_ST109)

        Dim FamilyNOA_DALLAFEN_TALREVAN_ST109Repository As FamilyNOA_DALLAFEN_TALREVAN_ST109Repository

        ''' <summary>
        ''' This method is called by ASP.NET MVC before any action is called on this controller.
        ''' </summary>
        ''' <param name="filterContext"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            Me.CAREDataRepository = New CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)

            ' Unlike the other controllers, this repository is not scoped by a parent id. parentId
            ' reaches only the views and redirects.
            Me.FamilyNOA_DALLAFEN_TALREVAN_ST109Repository = CAREDataRepository.FamilyNOA_DALLAFEN_TALREVAN_ST109Repository
            Me.PrimaryRepository = Me.FamilyNOA_DALLAFEN_TALREVAN_ST109Repository
            CustomPropertyObjectName = "FamilyForm" 'This is required for child objects.

            Me.AddValidator(Me.FamilyNOA_DALLAFEN_TALREVAN_ST109Repository.FamilyNOA_DALLAFEN_TALREVAN_ST109Validator)
            CreateSuccessMessage = "The FamilyNOA DALLAFEN Referral record was successfully created."
            DeleteSuccessMessage = "The FamilyNOA DALLAFEN Referral record was successfully deleted."
            UpdateSuccessMessage = "The FamilyNOA DALLAFEN Referral record was successfully updated."

            MyBase.OnActionExecuting(filterContext)
        End Sub


        ''' <summary>
        ''' This method is responsible for reading the form collection and ... binding a client's values with a record.
        ''' </summary>
        ''' <param name="entityRecord">the record to map to</param>
        ''' <param name="form">the form values</param>
        ''' <returns>An object (Entity</returns>
        ''' <remarks>This method is called when creating or updating records.</remarks>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim orig As FamilyNOA_DALLAFEN_TALREVAN_ST109 = entityRecord

            ' Both key fields are bound from the posted form, so the record keys come from the
            ' submitted values.
            PropertyList.Add("FamilyNOAST109ID")
            PropertyList.Add("FamilyNOAID")
            PropertyList.Add("Providername")
            PropertyList.Add("DueDate")
            PropertyList.Add("Contactname")
            PropertyList.Add("Phonenumber")
            PropertyList.Add("VacancyDate")
            If TryUpdateModel(orig, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return orig
            Else
                Return entityRecord
            End If
        End Function

        Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult
            ViewData("parentId") = parentId

            'this sets which validations will be used for the client side
            SetClientSideValidations()

            'validations to be run are specified in the repository.

            Dim newRecord As FamilyNOA_DALLAFEN_TALREVAN_ST109
            ' Typed as Object, so Phonenumber and ID below are resolved by late binding at run
            ' time.
            Dim Record As Object = New Object()
            Dim returnValue As ActionResult
            Try
                newRecord = RepositoryInterface.[New]()
            Catch ex As ModelValidation.ModelValidationException
                'model validation issues will be displayed to the user - form will be returned for correction in most circumstances
                'Pass exceptions to the Repository - to set the error flag in the repository - so that client side input can be validated
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                'Cancel out validations because Record is new
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True
                'get record so that data is present on the form
                newRecord = RepositoryInterface.[New]()
                'Turn Off Cancellation - passing false here resulted in the FIRST request for a record failing..
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False
            End Try

            Record = newRecord
            'Bind values from the form collection to the record.
            'Setting the context to the database triggers validations
            Record = BindModel(Record, form)
            ' This runs after binding and before Create, so validation and storage see digits
            ' only. For example, "(555) 123-4567" becomes "5551234567". A null phone number is
            ' left as is.
            If Record.Phonenumber IsNot Nothing Then
                Record.Phonenumber = Regex.Replace(Record.Phonenumber, "[^0-9]", "")
            End If
            ' A record whose ID is still 0 takes it from the posted "ID" field.
            If Record.ID IsNot Nothing And Record.ID = 0 Then
                Record.ID = form("ID")
            End If
            Try
                Record = RepositoryInterface.Create(Record)
                If InlineStyleListing = False Then
                    DisplayNotice(CreateSuccessMessage)
                    returnValue = RedirectToAction("Show", New With {.id = Record.ID, .parentId = parentId})
                Else
                    returnValue = View("Show", Record)
                End If
            Catch vEx As ModelValidation.ModelValidationException
                'model validation issues will be displayed to the user - form will be returned for correction in most circumstances
                ProcessValidationErrors(vEx, Me.PrimaryRepository)
                ' Unlike the CalWORKs controller, no notice is displayed here. The errors reach
                ' the view only through ProcessValidationErrors.
                returnValue = View("Add", Record)
            Catch ex As Exception
                'system errors will be logged and handled by the global error handler
                ProcessSystemError(ex)
                returnValue = View("Add", Record)
            End Try

            Return returnValue

        End Function

        Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult
            'Set view data so parentid can be passed along in the action links
            ViewData("parentId") = parentId

            SetClientSideValidations()
            CopyTo(ViewData, TempData)

            Dim newRecord As FamilyNOA_DALLAFEN_TALREVAN_ST109
            Dim Record As Object = New Object()
            Dim returnValue As ActionResult
            Try
                ' If Find throws, both catches return at once with a blank record from New. The
                ' posted form is then never bound or saved.
                newRecord = RepositoryInterface.Find(id)
            Catch ex As ModelValidation.ModelValidationException
                'Pass exceptions to the Repository - to set the error flag in the repository - so that client side input can be validated
                ProcessValidationErrors(ex, Me.PrimaryRepository)
                'Cancel out validations because Record is new
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True
                'get record so that data is present on the form
                newRecord = RepositoryInterface.[New]()
                'Turn Off Cancellation - passing false here resulted in the FIRST request for a record failing..
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    ' The id in this redirect is the requested id, not the blank record's.
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    returnValue = View("Edit", newRecord)
                    Return returnValue
                End If
            Catch ex As Exception
                'system errors will be logged and handled by the global error handler
                ProcessSystemError(ex)
                'get record so that data is present on the form
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True
                newRecord = RepositoryInterface.[New]()
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False
                If InlineStyleListing = False Then
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
                Else
                    returnValue = View("Edit", newRecord)
                    Return returnValue
                End If
            End Try

            Record = newRecord

            'Bind values from the form collection to the record.
            'Setting the context to the database triggers validations
            Record = BindModel(Record, form)
            ' Applied again on update, so an edited number is also stored as digits only.
            If Record.Phonenumber IsNot Nothing Then
                Record.Phonenumber = Regex.Replace(Record.Phonenumber, "[^0-9]", "")
            End If

            Try
                Record = RepositoryInterface.Update(Record)
                If InlineStyleListing = False Then
                    DisplayNotice(UpdateSuccessMessage)
                    returnValue = RedirectToAction("Show", New With {.id = Record.ID, .parentId = parentId})
                Else
                    returnValue = View("Show", Record)
                End If
            Catch vEx As ModelValidation.ModelValidationException
                'model validation issues will be displayed to the user - form will be returned for correction in most circumstances
                ProcessValidationErrors(vEx, Me.PrimaryRepository)
                If InlineStyleListing = False Then
                    ' When listing is not inline, a failed update redirects to Show, so the posted
                    ' values are not shown again.
                    returnValue = RedirectToAction("Show", New With {.id = Record.ID, .parentId = parentId})
                Else
                    returnValue = View("Edit", Record)
                End If
            Catch ex As Exception
                'system errors will be logged and handled by the global error handler
                ProcessSystemError(ex)
                If InlineStyleListing = False Then
                    returnValue = RedirectToAction("Show", New With {.id = Record.ID, .parentId = parentId})
                Else
                    returnValue = View("Edit", Record)
                End If
            End Try

            Return returnValue

        End Function

    End Class
End Namespace
