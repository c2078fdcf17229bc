Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers.FamilyForm
    ''' <summary>
    ''' CalWORKs history entries for a family. Create and Update are overridden so their redirects
    ''' are keyed on FamilyST101ID instead of ID.
    ''' </summary>
    Public Class FamilyCalWORKsHistoryController
        Inherits EntityListController(Of FamilyCalWorksHistory_Detail)

        Dim FamilyCalWorksHistory_DetailRepository As FamilyCalWORKsHistoryRepository

        ''' <summary>
        ''' This method is called by ASP.NET MVC before any action is called on this controller.
        ''' </summary>
        ''' <param name="filterContext"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            Me.CAREDataRepository = New CAREDataRepository(Me._CAREContext, Me.User.Identity.Name)
            ' Route value first, then query string. If neither is present, the repository is
            ' scoped to 0.
            Dim parentId As Integer = filterContext.RouteData.Values("parentId")
            If parentId = 0 Then parentId = filterContext.HttpContext.Request.QueryString("parentId")
            Me.FamilyCalWorksHistory_DetailRepository = CAREDataRepository.FamilyCalWORKsHistoryRepository(parentId)
            Me.PrimaryRepository = Me.FamilyCalWorksHistory_DetailRepository
            CustomPropertyObjectName = "Family_subCalWORKsForm"
            Me.AddValidator(Me.FamilyCalWorksHistory_DetailRepository.FamilyCalWorksHistoryValidator)
            ' With this False, a successful Create or Update redirects to Show instead of
            ' rendering Show in place.
            InlineStyleListing = False
            CreateSuccessMessage = "The calworks history record was successfully created."
            DeleteSuccessMessage = "The calworks history record was successfully deleted."
            UpdateSuccessMessage = "The calworks history record was successfully updated."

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
            Dim orig As FamilyCalWorksHistory_Detail = entityRecord
            ' FamilyID is taken from the posted form, so the family link of the record comes from
            ' the submitted field.
            PropertyList.Add("FamilyID")
            PropertyList.Add("ST101Date")
            PropertyList.Add("RequestType")
            PropertyList.Add("AuthorizationDate")
            PropertyList.Add("DenialDate")
            PropertyList.Add("TerminatedDate")
            PropertyList.Add("EnhancedReferralDate")
            PropertyList.Add("TransferProgramDate")
            PropertyList.Add("IncomePayPeriodMultiplier")
            PropertyList.Add("ProgramID")
            PropertyList.Add("TransferAgencyDate")
            PropertyList.Add("AgencyCode")
            PropertyList.Add("ChangeDate")
            PropertyList.Add("ChangeNotes")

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

            'validations to be run are specified in the repository. Set in FamilyCalWorksHistoryController

            Dim newRecord As FamilyCalWorksHistory_Detail
            ' Typed as Object, so FamilyST101ID and the other members below are resolved by late
            ' binding at run time. A renamed property fails only when that line executes.
            Dim Record As Object = New Object()
            Dim returnValue As ActionResult
            ' If New raises a validation error, the catch calls New again with validation
            ' cancelled. An error from that second call is not caught here.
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
            ' A record that is still 0 after binding takes its key from the posted "ID" field. For
            ' example, ID=42 gives FamilyST101ID=42.
            If Record.FamilyST101ID IsNot Nothing And Record.FamilyST101ID = 0 Then
                Record.FamilyST101ID = form("ID")
            End If
            Try
                ' The saved record returned here supplies the FamilyST101ID used in the redirect.
                Record = FamilyCalWorksHistory_DetailRepository.Create(Record)
                If InlineStyleListing = False Then
                    DisplayNotice(CreateSuccessMessage)
                    ' parentId is carried into the redirect so the Show page stays on the same
                    ' family.
                    returnValue = RedirectToAction("Show", New With {.id = Record.FamilyST101ID, .parentId = parentId})
                Else
                    returnValue = View("Show", Record)
                End If
            Catch vEx As ModelValidation.ModelValidationException
                'model validation issues will be displayed to the user - form will be returned for correction in most circumstances
                ProcessValidationErrors(vEx, Me.PrimaryRepository)
                ' The validation message is shown as a notice, and Add is rendered again with the
                ' bound values for correction.
                DisplayNotice(vEx.Message)
                returnValue = View("Add", Record)
            Catch ex As Exception
                'system errors will be logged and handled by the global error handler
                ProcessSystemError(ex)
                ' Any other failure renders Add again with the bound record.
                returnValue = View("Add", Record)
            End Try

            Return returnValue

        End Function

        Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As System.Web.Mvc.ActionResult
            'Set view data so parentid can be passed along in the action links
            ViewData("parentId") = parentId

            SetClientSideValidations()
            CopyTo(ViewData, TempData)

            Dim newRecord As FamilyCalWorksHistory_Detail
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
                    ' The id in this redirect comes from the blank record, not from the requested
                    ' id.
                    Return RedirectToAction("Show", New With {.id = newRecord.FamilyST101ID, .parentId = parentId})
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
                    Return RedirectToAction("Show", New With {.id = newRecord.FamilyST101ID, .parentId = parentId})
                Else
                    returnValue = View("Edit", newRecord)
                    Return returnValue
                End If
            End Try

            Record = newRecord

            'Bind values from the form collection to the record.
            'Setting the context to the database triggers validations
            Record = BindModel(Record, form)

            Try
                Record = FamilyCalWorksHistory_DetailRepository.Update(Record)
                If InlineStyleListing = False Then
                    DisplayNotice(UpdateSuccessMessage)
                    returnValue = RedirectToAction("Show", New With {.id = Record.FamilyST101ID, .parentId = parentId})
                Else
                    returnValue = View("Show", Record)
                End If
            Catch vEx As ModelValidation.ModelValidationException
                'model validation issues will be displayed to the user - form will be returned for correction in most circumstances
                ProcessValidationErrors(vEx, Me.PrimaryRepository)
                ' When listing is not inline, a failed update redirects to Show, so the posted
                ' values are not shown again.
                If InlineStyleListing = False Then
                    returnValue = RedirectToAction("Show", New With {.id = Record.FamilyST101ID, .parentId = parentId})
                Else
                    returnValue = View("Edit", Record)
                End If
            Catch ex As Exception
                'system errors will be logged and handled by the global error handler
                ProcessSystemError(ex)
                ' System errors follow the same rule: redirect when not inline, otherwise render
                ' Edit with the bound record.
                If InlineStyleListing = False Then
                    returnValue = RedirectToAction("Show", New With {.id = Record.FamilyST101ID, .parentId = parentId})
                Else
                    returnValue = View("Edit", Record)
                End If
            End Try

            Return returnValue

        End Function


    End Class
End Namespace
