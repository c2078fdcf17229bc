Imports CAREData
Imports CAREWeb.Utilities
Imports System.Web.Mvc

Namespace CAREWeb.Areas.CaseManagement.Controllers

    ''' <summary>
    ''' Controller for provider records; the repositories are rebuilt for every action, so no state
    ''' carries over between requests.
    ''' </summary>
    Public Class ProviderController_Old
        Inherits SecureController


        Private CAREDataRepository As CAREDataRepository
        Private ProviderRepository As ProviderRepository

        ''' <summary>
        ''' Runs before every action, so each action can rely on both repository fields being set.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            'create a new secured repository
            CAREDataRepository = New CAREDataRepository(New CAREEntities, User.Identity.Name)
            ProviderRepository = CAREDataRepository.ProviderRepository(0)
            SetPrimaryRepository(ProviderRepository)

            '+++ VIRTUAL SUBFORMS SECTION - object rights for each subform on ProviderInformation page ++
            Dim objectList As New List(Of String)
            ' These names must match the object names known to the security repository; the
            ' provider page reads their rights from ViewData("SubFormSecurity").
            objectList.Add("ProviderForm")
            objectList.Add("ClassroomForm")
            objectList.Add("ProviderStatusForm")
            objectList.Add("ProviderOnScheduleForm")
            objectList.Add("ProviderDocumentForm")
            objectList.Add("ProviderLaserficheDocumentForm")
            objectList.Add("ProviderRMRForm")
            objectList.Add("Provider_subProgramsForm")
            objectList.Add("Provider_subRatebookForm")
            objectList.Add("Provider_subNonOperationalDaysForm")
            objectList.Add("Provider_subTrustlineForm")
            objectList.Add("ProviderComplianceForm")
            ' Rights for all sub-forms are fetched in one call, so every view from this controller
            ' has them.
            ViewData("SubFormSecurity") = CAREDataRepository.SecurityRepository.FindAllObjectRights(objectList)
            '+++ END VIRTUAL SUBFORMS SECTION +++
        End Sub

        ''' <summary>
        ''' Creates a new provider and inserts it into the provider table
        ''' </summary>
        ''' <param name="providerData"></param>
        ''' <returns></returns>
        ''' <remarks>Provider records area inserted with an ID fetched from the ID Sequence table without
        ''' incrementing the value in the sequence table. The ID MUST be inspected in the sequence table and
        ''' incremented manually!!!
        ''' </remarks>
        <HttpPost()> _
         Function Create(ByVal providerData As FormCollection) As ActionResult
            Dim newProvider As Provider
            Dim validationExceptions As New List(Of ModelValidation.ValidationBase)
            validationExceptions.AddRange(ProviderRepository.CustomPropertiesValidations.ClientSideValidations)
            ' ViewData("ClientSideValidations") must already hold a list here, because AddRange is
            ' called on it late-bound.
            ViewData("ClientSideValidations").AddRange(validationExceptions)

            Try
                newProvider = ProviderRepository.[New]()
            Catch vEx As ModelValidation.ModelValidationException
                ProcessValidationErrors(vEx, ProviderRepository)
                Return View("New", New Provider)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("New", New Provider)
            End Try

            ' Only the fields listed in UpdateProviderInformation are bound; if binding fails, its
            ' errors stay in ModelState and are shown on the New view.
            If (UpdateProviderInformation(providerData, newProvider)) Then
                Try
                    'get the new id
                    newProvider.ID = GetNextID("ProviderID")
                    newProvider = ProviderRepository.Create(newProvider)
                    TempData("notice") = "The provider was successfully created!"
                    Return RedirectToAction("Show", New With {.id = newProvider.ID})
                Catch vEx As ModelValidation.ModelValidationException
                    ProcessValidationErrors(vEx, ProviderRepository)
                    Return View("New", newProvider)
                Catch ex As Exception
                    ProcessSystemError(ex)
                    Return View("New", newProvider)
                End Try
            Else
                ViewData("ErrorSummary") = "There was an error adding the provider. Please review the errors below."
                Return View("New", newProvider)
            End If
        End Function

        ''' <summary>
        ''' Deletes a provider record from the table
        ''' </summary>
        ''' <param name="id">ID of the provider to be deleted</param>
        ''' <returns></returns>
        ''' <remarks>This delete function will work in limited circumstances only. It presumes that the provider is new without any records associated
        ''' with it. If deletion fails, its most likely because we have integrity constraints (Otherwise, the provider is set to inactive. If we follow
        ''' that route: screens will have to be refashioned as Create/Edit. Deactivate will set provider status form none ACTIVE and make it
        ''' READONLY with an UNDO option.
        ''' </remarks>
        <HttpPost()> _
         Function Delete(ByVal id As Integer) As ActionResult
            Dim provider As Provider

            Try
                provider = ProviderRepository.Find(id)
            Catch vEx As ModelValidation.ModelValidationException
                ProcessValidationErrors(vEx, ProviderRepository)
                Return View("Show", New Provider)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Show", New Provider)
            End Try

            ' Any error other than a validation error is reported as possibly caused by related
            ' records, and the user is sent back to the same provider.
            Try
                ProviderRepository.Delete(provider)
                TempData("notice") = "The provider was successfully deleted."
                ' Id 0 is used because the deleted record can no longer be shown.
                Return RedirectToAction("Show", New With {.id = 0})
            Catch vEx As ModelValidation.ModelValidationException
                ProcessValidationErrors(vEx, ProviderRepository)
                Return View("Show", provider)
            Catch ex As Exception
                TempData("notice") = "This provider cannot be deleted at this time. They may have existing trnsactions."
                Return RedirectToAction("Show", New With {.id = id})
            End Try
        End Function

        ''' <summary>
        ''' Returns a provider instance for the user to fill out based on 
        ''' </summary>
        ''' <returns></returns>
        <HttpGet()> _
         Function [New]() As ActionResult
            Dim newProvider As Provider
            Dim validationExceptions As New List(Of ModelValidation.ValidationBase)
            validationExceptions.AddRange(ProviderRepository.CustomPropertiesValidations.ClientSideValidations)
            ViewData("ClientSideValidations").AddRange(validationExceptions)

            Try
                newProvider = ProviderRepository.[New]()
            Catch vEx As ModelValidation.ModelValidationException
                ' A validation error still shows the form with an empty provider, while a system
                ' error leaves the form.
                ProcessValidationErrors(vEx, ProviderRepository)
                newProvider = New Provider
            Catch ex As Exception
                ProcessSystemError(ex)
                Return RedirectToAction("Show", New With {.id = 0})
            End Try

            Return View(newProvider)
        End Function

        ''' <summary>
        ''' Shows Provider Information info
        ''' </summary>
        ''' <returns>Provider information view</returns>
        Function Show(id As Integer) As ActionResult
            Dim provider As Provider
            Dim validationExceptions As New List(Of ModelValidation.ValidationBase)
            validationExceptions.AddRange(ProviderRepository.CustomPropertiesValidations.ClientSideValidations)
            ViewData("ClientSideValidations").AddRange(validationExceptions)

            Try
                provider = ProviderRepository.Find(id)
            Catch vEx As ModelValidation.ModelValidationException
                ProcessValidationErrors(vEx, ProviderRepository)
                provider = New Provider
            Catch ex As Exception
                ProcessSystemError(ex)
                provider = New Provider
            End Try

            Return View(provider)
        End Function

        ''' <summary>
        ''' Updates provider information
        ''' </summary>
        ''' <param name="id">ID of the provider</param>
        ''' <param name="providerData">Fields to be updated</param>
        ''' <returns></returns>
        <HttpPost()> _
         Function Update(ByVal id As Integer, ByVal providerData As FormCollection) As ActionResult
            Dim provider As Provider
            Dim validationExceptions As New List(Of ModelValidation.ValidationBase)
            validationExceptions.AddRange(ProviderRepository.CustomPropertiesValidations.ClientSideValidations)
            ViewData("ClientSideValidations").AddRange(validationExceptions)

            Try
                provider = ProviderRepository.Find(id)
            Catch vEx As ModelValidation.ModelValidationException
                ProcessValidationErrors(vEx, ProviderRepository)
                Return View("Show", New Provider)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Show", New Provider)
            End Try

            ' A failed bind returns to the Show view with its errors; otherwise the exceptions from
            ' Update decide which view is returned.
            If Not UpdateProviderInformation(providerData, provider) Then
                ViewData("ErrorSummary") = "There was an error updating the provider. Please review the errors below."
                Return View("Show", provider)
            End If

            Try
                ProviderRepository.Update(provider, Nothing)
                TempData("notice") = "The provider was successfully updated!"
                Return RedirectToAction("Show", New With {.id = provider.ID})
            Catch vEx As ModelValidation.ModelValidationException
                ProcessValidationErrors(vEx, ProviderRepository)
                Return View("Show", provider)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Show", provider)
            End Try
        End Function

        ''' <summary>
        ''' Handles provider lookup on any of the provider forms based of the provider ID that
        ''' was followed by a forward slash
        ''' </summary>
        ''' <param name="providerID">Provider ID acquired automatically by the lookup script</param>
        ''' <returns>Control to the form the search was conducted on with the current provider record in view</returns>
        ''' <remarks>The master layout contains the script file that acquires the provider ID from the url</remarks>
        <HttpPost()>
        Function LookupID(ByVal providerID As Integer) As ActionResult
            'we use the page that made the post to set the controller and the action
            Dim arUrl = Request.UrlReferrer.Segments
            ' The action and id come from the referring URL's last two segments. For example,
            ' "/CaseManagement/Provider/Show/42" gives action "Show" and id 42. A missing referrer
            ' or a non-numeric last segment fails here, before the Try.
            Dim action As String = arUrl(arUrl.Length - 2).Replace("/", "")
            Dim id As Integer = CInt(arUrl(arUrl.Length - 1).Replace("/", ""))

            Try
                'attempt to find the provider
                If ProviderRepository.Find(providerID).ID = 0 Then
                    'stay on the same form if the provider was not found
                    providerID = id
                    DisplayNotice("The provider you searched for was not found.")
                End If
            Catch vEx As ModelValidation.ModelValidationException
                ' After a lookup error the redirect still goes to the searched providerID.
                ProcessValidationErrors(vEx, ProviderRepository)
            Catch ex As Exception
                ProcessSystemError(ex)
            End Try

            'return the control to the form calling this function with the new id
            Return RedirectToAction(action, New With {.id = providerID})
        End Function

        ''' <summary>
        ''' Show the provider information search window
        ''' </summary>
        ''' <returns></returns>
        <HttpGet>
        Public Function ShowSearch() As ActionResult
            Return View("_Search")
        End Function

#Region "Utility Functions"
        ''' <summary>
        ''' Load errors are stored in ViewData("Errors") rather than thrown, so the view still
        ''' renders.
        ''' </summary>
        Private Sub PopulateProviderInformationLists()
            Try
                'general dropdowns
                ViewData("NativeLanguages") = CAREDataRepository.NativeLanguages(True).OrderBy(Function(n) n.Name)
            Catch ex As Exception
                ViewData("Errors") = ex.Message
            End Try
        End Sub

        Protected Sub PopulateCharacteristicsDropdowns()
            ViewData("NativeLanguages") = ProviderRepository.NativeLanguages()
        End Sub

        Protected Sub PopulateDemographicDropdowns()
            ViewData("ProviderTypes") = ProviderRepository.ProviderTypes()
            ViewData("Specialists") = ProviderRepository.Specialists()
        End Sub

        Protected Sub PopulateGeneralDropdowns()
            ViewData("RMRDescriptions") = ProviderRepository.RMRDescriptions()
            ViewData("DirectDepositAccountTypes") = ProviderRepository.DirectDepositAccountTypes()
            ViewData("ProviderClassifications") = ProviderRepository.Classifications
        End Sub

        ''' <summary>
        ''' Copies form values to provider object
        ''' </summary>
        ''' <param name="providerData">FormCollection of posted values</param>
        ''' <param name="providerRecord">Provider record to be updated. NOTE: ByRef!</param>
        ''' <returns>True if the update succeeded, false if not</returns>
        Private Function UpdateProviderInformation(ByVal providerData As FormCollection, ByRef providerRecord As Provider) As Boolean
            ' Only these property names are copied from the form, and any other posted field is
            ' ignored. A new form field must be added here to be saved. The record is changed in
            ' place.
            Return TryUpdateModel(providerRecord,
               {
               "Name", "PayeeName", "Director", "ProviderTypeID", "SpecialistID", "Category", 'demographic information
               "Address1", "Address2", "City", "State", "ZipCode", "MailAddress1", "MailAddress2", "MailCity", "MailState", "MailZipCode",
               "Phone", "Extension", "CellPhone", "Fax", "Email"},
               providerData.ToValueProvider)
        End Function

#End Region

    End Class


End Namespace
