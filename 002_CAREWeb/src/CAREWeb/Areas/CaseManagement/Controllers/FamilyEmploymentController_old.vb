' Handles a family's employment records: adding, listing, showing, updating and deleting them.
' OnActionExecuting runs before every action and builds the repositories from the shared context
' and the signed-in user's name, then loads the sub-form rights into ViewData. Add and Show fill
' the dropdown data and the mode flag that the form view needs. Create and Update copy a fixed set
' of form fields onto the entity, then either save and redirect to Show or re-render the form with
' a model error. ReturnParentTypes builds the two parent choices from the family record.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class FamilyEmploymentController_old
        Inherits SecureController

        ' Call repositories
        Private CAREDataRepository As CAREDataRepository
        ''' <summary>
        ''' These fields are assigned again for each request in OnActionExecuting, so every action
        ''' depends on that hook having run first.
        ''' </summary>
        Private FamilyRepository As FamilyRepository
        Private FamilyEmploymentRepository As FamilyEmploymentRepository


        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            ' don't put things before .. makes calling base slow
            MyBase.OnActionExecuting(filterContext)

            ' Both child repositories below are obtained from this one instance, which carries the
            ' current user's name.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            FamilyRepository = CAREDataRepository.FamilyRepository()
            FamilyEmploymentRepository = CAREDataRepository.FamilyEmploymentRepository()

            SetPrimaryRepository(FamilyEmploymentRepository)

            'Bringing in security 
            Dim securityList As New List(Of String)
            ' These names are looked up in a single rights query, and the views read the result as
            ' SubFormSecurity, so a new sub-form needs its name added here.
            securityList.Add("FamilyForm")
            securityList.Add("FamilyCommunicationForm")
            securityList.Add("FamilyComplianceForm")
            securityList.Add("FamilyNotesForm")
            securityList.Add("FamilyDocumentForm")
            securityList.Add("FamilyEmploymentForm")
            securityList.Add("FamilyIncomeFeeForm")
            securityList.Add("FamilySchoolForm")
            securityList.Add("FamilyStatusForm")

            ViewData("SubFormSecurity") = CAREDataRepository.SecurityRepository.FindAllObjectRights(securityList)
        End Sub

        ' GET: /CaseManagement/FamilyEmployment/CompanyLookUp
        '
        <HttpGet()>
        Function CompanyLookUp() As ActionResult
            ' The entry is named CompanyName, but it holds the whole employer sequence sorted by
            ' Name, not a single name.
            ViewData("CompanyName") = FamilyEmploymentRepository.Employers().OrderBy(Function(n) n.Name)

            Return View()
        End Function

        ' GET: /CaseManagement/FamilyEmployment/Add
        '
        <HttpGet()>
        Function Add(ByVal familyID As Integer) As ActionResult
            ViewData("ParentTypes") = ReturnParentTypes(familyID)
            ViewData("IndustryType") = FamilyEmploymentRepository.FamilyIndustries()
            ViewData("FamilyID") = familyID
            ViewData("Mode") = "Add"

            ' create a new
            Dim newFamilyEmployment As New FamilyEmployment With {.FamilyID = familyID, .EntryDate = Date.Now}

            ' The entity only has FamilyID and EntryDate set and is not saved here; saving happens
            ' in Create.
            Return View(newFamilyEmployment)
        End Function

        ' POST: /CaseManagement/FamilyEmployment/Create
        <HttpPost()>
        Function Create(ByVal familyID As Integer, ByVal familyEmploymentData As FormCollection) As ActionResult
            Dim newFamilyEmployment As New FamilyEmployment
            Try
                'Initalizing a blank member
                newFamilyEmployment = FamilyEmploymentRepository.[New]()
            Catch ex As Exception
                ' This returns the "New" view with a plain object, and no ViewData has been filled
                ' yet at this point.
                Return View("New", New FamilyEmployment)
            End Try

            ' return to the add screen
            ViewData("Mode") = "Add"
            ViewData("ParentTypes") = ReturnParentTypes(familyID)
            ViewData("IndustryType") = FamilyEmploymentRepository.FamilyIndustries()
            ViewData("FamilyID") = familyID

            ' The family is attached before binding, so a re-rendered Add view still has it.
            newFamilyEmployment.Family = FamilyRepository.Find(familyID)

            'Update the values from our form to the values in our FamilyEmployment Object
            Dim isValid As Boolean = TryUpdateModel(newFamilyEmployment, New String() {"ParentType", "IndustryType", "CompanyName", "Address1", "Address2", "City", "State", "ZipCode", "StartDate", "StopDate", "Notes"}, familyEmploymentData.ToValueProvider)

            ' TryUpdateModel copies only the listed fields, so ID, FamilyID and EntryDate keep the
            ' values the repository's New() gave them. The dropdown ViewData was filled above so
            ' that this error view renders complete.
            If Not isValid Then
                ModelState.AddModelError("message", "There was an error adding the family employment.  Please review the errors below.")
                Return View("Add", newFamilyEmployment)
            End If

            Try
                ' The ID is assigned from the "FamilyEmploymentID" sequence before Create, because
                ' the record is not given one by the binding step.
                newFamilyEmployment.ID = Utilities.GetNextID("FamilyEmploymentID")
                newFamilyEmployment = FamilyEmploymentRepository.Create(newFamilyEmployment)


                DisplayNotice("The Employment information was successfully updated!")
                ' The redirect takes its keys from the object that Create returned, not from the
                ' posted familyID.
                Return RedirectToAction("Show", New With {.FamilyID = newFamilyEmployment.FamilyID, .ID = newFamilyEmployment.ID})

            Catch ex As Exception

                ModelState.AddModelError("message", "There was an error adding the family employment.")
                Return View("Add", newFamilyEmployment)

            End Try

        End Function

        ' POST: /CaseManagement/FamilyEmployment/Delete
        '
        <HttpPost()>
        Function Delete(familyID As Integer, ID As Integer) As String
            ' This returns a plain string rather than a view: "Done" plus the family ID on success
            ' (family 42 gives "Done42"), or the exception's message on failure.
            Dim familyEmployment As FamilyEmployment = FamilyEmploymentRepository.Find(ID)

            Try
                FamilyEmploymentRepository.Delete(familyEmployment)
                Return "Done" & familyID
            Catch ex As Exception
                Return ex.Message
            End Try

        End Function

        ' GET: /CaseManagement/FamilyEmployment/List
        '
        <HttpGet()>
        Function List(ByVal familyID As Integer) As ActionResult
            ' Only the family ID is set here; the rows are loaded separately by ListContent.
            ViewData("FamilyID") = familyID

            Return View()
        End Function

        ' GET: /CaseManagement/FamilyEmployment/ListContent
        '
        <HttpGet()>
        Function ListContent(ByVal familyID As Integer) As ActionResult
            Dim employers As List(Of FamilyEmployment) = FamilyRepository.FamilyEmployments(familyID)
            ViewData("FamilyID") = familyID

            ' Reading ParentName on every record forces it to be evaluated before the view
            ' renders; the value itself is discarded.
            For Each employer In employers
                Dim noop As String = employer.ParentName
            Next

            Return View(employers)
        End Function

        ' GET: /CaseManagement/FamilyEmployment/Show/2135
        '
        <HttpGet()>
        Function Show(ByVal familyID As Integer, ByVal ID As Integer) As ActionResult
            ' This record is loaded through FamilyRepository, while Update reloads it through
            ' FamilyEmploymentRepository.Find. The familyID is used only for the dropdowns and
            ' ViewData.
            Dim employerDate As FamilyEmployment = FamilyRepository.FamilyEmployment(ID)

            ' return to the edit screen
            ViewData("Mode") = "Edit"
            ViewData("ParentTypes") = ReturnParentTypes(familyID)
            ViewData("IndustryType") = FamilyEmploymentRepository.FamilyIndustries()
            ViewData("FamilyID") = familyID
            ViewData("ID") = ID

            Return View(employerDate)
        End Function

        ' POST: /CaseManagement/FamilyEmployment/Update/2135
        '
        <HttpPost()>
        Function Update(ByVal familyID As Integer, ByVal ID As Integer, ByVal familyEmploymentData As FormCollection) As ActionResult
            Dim existingEmploymentDate As FamilyEmployment = FamilyEmploymentRepository.Find(ID)

            ' Set Industry Type to null so it doesn't overwrite
            familyEmploymentData("IndustryType") = Nothing

            ' This uses the same field list as Create, but IndustryType has just been cleared in
            ' the posted data. The ViewData below is filled after binding so that both error paths
            ' render a complete form.
            Dim isValid As Boolean = TryUpdateModel(existingEmploymentDate, New String() {"ParentType", "CompanyName", "IndustryType", "Address1", "Address2", "City", "State", "ZipCode", "StartDate", "StopDate", "Notes"}, familyEmploymentData.ToValueProvider)

            ViewData("ParentTypes") = ReturnParentTypes(familyID)
            ViewData("IndustryType") = FamilyEmploymentRepository.FamilyIndustries()
            ViewData("Mode") = "Edit"
            ViewData("FamilyID") = familyID
            ViewData("ID") = ID

            ' On success, control falls through to the redirect. Both failure paths re-render Show
            ' with the bound values and a "message" model error.
            If isValid Then
                Try
                    existingEmploymentDate = FamilyEmploymentRepository.Update(existingEmploymentDate)
                Catch updateEx As Exception
                    ModelState.AddModelError("message", "There was an error updating the family employment.")
                    Return View("Show", existingEmploymentDate)
                End Try

            Else
                ModelState.AddModelError("message", "There was an error updating the family employment.  Please review the errors below.")
                Return View("Show", existingEmploymentDate)

            End If

            Return RedirectToAction("Show", New With {.FamilyID = existingEmploymentDate.FamilyID, .ID = existingEmploymentDate.ID})

        End Function

        ''' <summary>
        ''' ID 1 is the primary parent and ID 0 the secondary. A blank name is replaced by a
        ''' placeholder: a PrimaryName of "  " trims to "" and becomes "[Primary Parent]", and a
        ''' Nothing name also trims to "".
        ''' </summary>
        Function ReturnParentTypes(familyID As Integer) As List(Of Parent)
            Dim families = New List(Of Parent)()

            Dim currentFamily As Family = FamilyRepository.Find(familyID)

            families.Add(New Parent With {.ID = 1, .Text = If(Trim(currentFamily.PrimaryName) <> "", currentFamily.PrimaryName, "[Primary Parent]")})
            families.Add(New Parent With {.ID = 0, .Text = If(Trim(currentFamily.SecondaryName) <> "", currentFamily.SecondaryName, "[Secondary Parent]")})

            Return families
        End Function

        Class ParentType
            Public Property ID As String
            Public Property Text As String
        End Class

        ''' <summary>
        ''' The views receive these items as ParentTypes, and the Byte ID holds the 1 or 0 set in
        ''' ReturnParentTypes.
        ''' </summary>
        Class Parent
            Public Property ID As Byte
            Public Property Text As String
        End Class
    End Class

End Namespace
