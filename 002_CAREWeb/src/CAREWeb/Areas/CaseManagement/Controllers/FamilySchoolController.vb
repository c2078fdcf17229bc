' Two controllers serve family school records, where a school is tied to a family and to one of
' its two parents. FamilySchoolController relies on EntityListController for create, show and
' update. Per request it builds repositories scoped to the parent family id, registers validators
' and form security before calling the base class, binds only a fixed list of properties, and can
' prefill a new record from a need status. FamilySchoolController_old does the same work with
' hand-written actions on SecureController, taking the family id as an explicit familyID argument.
' Both controllers build the parent choice list the same way.
Imports System.Web.Mvc
Imports System.Collections.Generic
Imports CAREData
Imports CAREWeb.Utilities
Imports Newtonsoft.Json
Imports System.Linq.Expressions

Namespace CAREWeb.Areas.CaseManagement.Controllers
  Public Class FamilySchoolController
    Inherits EntityListController(Of FamilySchool)
    Private FamilySchoolRepository As FamilySchoolRepository
    Private FamilyNeedStatusRepository As FamilyNeedStatusRepository
    Private FamilyRepository As FamilyRepository

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
      ' A new CAREDataRepository is built for every action from the shared context and the
      ' signed-in user's name, so each repository taken from it below is bound to that user.
      CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

      ' The parent family id is read from route data first and from the query string only when the
      ' route gives 0. Every repository set up below depends on this id.
      Dim id As Integer = CInt(filterContext.RouteData.Values.Item("parentId"))
      If (id = 0) Then
        id = CInt(filterContext.HttpContext.Request.QueryString("parentId"))
      End If

      ' The school repository is scoped to the parent family. ReturnParentTypes uses it to look up
      ' that family, and AddSchool uses the need status repository to prefill new records.
      FamilySchoolRepository = CAREDataRepository.FamilySchoolRepository(id)
      FamilyNeedStatusRepository = CAREDataRepository.FamilyNeedStatusRepository

      ' The primary repository, custom property form name, validator and messages must be set
      ' before MyBase.OnActionExecuting runs, because the base call comes last.
      SetPrimaryRepository(FamilySchoolRepository)
      CustomPropertyObjectName = "FamilySchoolForm"
      AddValidator(FamilySchoolRepository.FamilySchoolValidations)

      InlineStyleListing = False
      CreateSuccessMessage = "The family school record was successfully created."
      DeleteSuccessMessage = "The family school record was successfully deleted."
      UpdateSuccessMessage = "The family school record was successfully updated."

      ' Set up form security
      Dim formNames As New List(Of String) From {
                "FamilySchoolForm",
                "FamilySchoolScheduleForm"}

      ' Gives views the current user's rights on the school form and the school schedule form.
      ViewData("FormSecurity") = CAREDataRepository.SecurityRepository.FindAllObjectRights(formNames)

      'call base after property set 
      MyBase.OnActionExecuting(filterContext)
    End Sub
    ''' <summary>
    ''' Only the listed properties can be copied from the posted form, so fields such as ID and
    ''' EntryDate are never bound here. recordToWork is the same object as entityRecord because
    ''' CType does not copy a reference, so both branches return one instance. When binding fails,
    ''' that instance keeps whatever properties did bind.
    ''' </summary>
    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
      Dim recordToWork As FamilySchool = CType(entityRecord, FamilySchool)

      PropertyList.Add("FamilyID")
      PropertyList.Add("FamilyNeedStatusID")
      PropertyList.Add("SchoolID")
      PropertyList.Add("ParentType")
      PropertyList.Add("Name")
      PropertyList.Add("Address1")
      PropertyList.Add("Address2")
      PropertyList.Add("City")
      PropertyList.Add("State")
      PropertyList.Add("ZipCode")
      PropertyList.Add("GradesReceived")
      PropertyList.Add("StartDate")
      PropertyList.Add("StopDate")
      PropertyList.Add("Notes")

      If TryUpdateModel(recordToWork, PropertyList.ToArray(), form.ToValueProvider) Then
        Return recordToWork
      Else
        Return entityRecord
      End If
    End Function

    ''' <summary>
    ''' Renders the Add view with a new record prefilled from the query. Date arguments that are
    ''' left out default to the zero value of Date.
    ''' </summary>
    Function AddSchool(Optional parentId As Integer = 0, Optional FamilyNeedStatusID As Integer = 0, Optional StartDate As Date = #12:00:00 AM#, Optional StopDate As Date = #12:00:00 AM#, Optional CallerForm As String = Nothing) As ActionResult
      ViewData.Item("Mode") = "AddSchool"
      ViewData.Item("ParentTypes") = Me.ReturnParentTypes(parentId)
      ViewData.Item("IndustryType") = Nothing
      ViewData.Item("FamilyID") = parentId
      SetClientSideValidations()

      ViewData.Item("parentId") = parentId

      ViewData.Item("CallerForm") = CallerForm
      Dim record As FamilySchool
      ' Find runs before the Try block, so an exception it throws is not caught by the validation
      ' handler below.
      Dim familyNeedStatus As FamilyNeedStatus = FamilyNeedStatusRepository.Find(FamilyNeedStatusID)
      Try
        record = FamilySchoolRepository.[New]()
        record.FamilyNeedStatusID = FamilyNeedStatusID
        ' When the need status exists, FamilyMemberID 2 gives ParentType 0, which
        ' ReturnParentTypes labels as the secondary parent. Any other value, such as 1, gives
        ' ParentType 1, the primary parent. When no need status is found, ParentType keeps the
        ' value New() gave it.
        If familyNeedStatus IsNot Nothing Then
          ' Set ParentType based on FamilyMemberID of need status.
          If familyNeedStatus.FamilyMemberID = 2 Then
            record.ParentType = 0
          Else
            record.ParentType = 1
          End If
        End If
        record.StartDate = StartDate
        record.StopDate = StopDate
      Catch exValidation As ModelValidation.ModelValidationException
        ProcessValidationErrors(exValidation, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        record = FamilySchoolRepository.[New]()
      End Try
      Return View("Add", record)
    End Function

    <HttpPost>
    Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult
      ViewData.Item("Mode") = "AddSchool"
      form.Item("FamilyID") = parentId
      form.Item("ID") = GetNextID("FamilySchoolID")
      form.Item("ZipCode") = form.Item("ZipCode").Replace("-", "")
      ' CallerForm is stored in TempData so it is still available on the request that follows the
      ' base Create.
      TempData.Item("CallerForm") = form.Item("CallerForm")
      Return MyBase.Create(form, parentId)
    End Function

    <HttpGet>
    Public Overrides Function Show(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
      ViewData.Item("Mode") = "EditSchool"
      ViewData.Item("ParentTypes") = Me.ReturnParentTypes(parentId)
      ViewData.Item("IndustryType") = Nothing
      ViewData.Item("FamilyID") = parentId
      ViewData.Item("ID") = id
      Return MyBase.Show(id, parentId, "")
    End Function

    <HttpPost>
    Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As ActionResult
      ViewData.Item("Mode") = "EditSchool"
      ViewData.Item("FamilyID") = parentId
      ' Strips dashes from the zip code the same way Create does, so edited and new records store
      ' it in one format.
      form.Item("ZipCode") = form.Item("ZipCode").Replace("-", "")
      Return MyBase.Update(id, form, parentId)
    End Function

    ''' <summary>
    ''' Builds the two-entry parent choice list. ID 1 is the primary parent and ID 0 is the
    ''' secondary parent, matching the ParentType values set in AddSchool. A blank or
    ''' whitespace-only name is replaced with a bracketed placeholder, and Trim turns Nothing into
    ''' an empty string, so a missing name also gets the placeholder. The family must exist, because
    ''' its properties are read without a Nothing check.
    ''' </summary>
    Public Function ReturnParentTypes(ByVal familyID As Integer) As List(Of Parent)
      Dim returnValue As New List(Of Parent)
      Dim FamilyRecord As Family = FamilySchoolRepository.FindFamily(familyID)
      returnValue.Add(New Parent() With {
                      .ID = 1,
                      .Text = If(Trim(FamilyRecord.PrimaryName) <> "", FamilyRecord.PrimaryName, "[Primary Parent]")})
      returnValue.Add(New Parent() With {
                      .ID = 0,
                      .Text = If(Trim(FamilyRecord.SecondaryName) <> "", FamilyRecord.SecondaryName, "[Secondary Parent]")})
      Return returnValue
    End Function

#Region "Public Classes"
    Public Class ParentType
      Property ID As String
      Property Text As String
    End Class

    ''' <summary>
    ''' Byte is wide enough for the only IDs assigned, 0 and 1.
    ''' </summary>
    Public Class Parent
      Property ID As Byte
      Property Text As String
    End Class

#End Region
  End Class

  ''' <summary>
  ''' Handles the same records with explicit Add, Create, Delete, List, Show and Update actions. The
  ''' school repository here is not scoped by family, so each action receives familyID itself.
  ''' </summary>
  Public Class FamilySchoolController_old
    Inherits SecureController

#Region "Properties"
    Private CAREDataRepository As CAREDataRepository
    Private FamilyRepository As FamilyRepository
    Private FamilySchoolRepository As FamilySchoolRepository
#End Region

    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
      ' Unlike the controller above, this one calls the base class first and sets up its
      ' repositories afterwards.
      MyBase.OnActionExecuting(filterContext)

      CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
      FamilyRepository = CAREDataRepository.FamilyRepository
      FamilySchoolRepository = CAREDataRepository.FamilySchoolRepository
      SetPrimaryRepository(FamilySchoolRepository)

      ' Set up subform security
      Dim subFormNames As New List(Of String) From {
                "FamilyForm",
                "FamilyCommunicationForm",
                "FamilyComplianceForm",
                "FamilyNotesForm",
                "FamilyDocumentForm",
                "FamilySchoolForm",
                "FamilyIncomeFeeForm",
                "FamilySchoolForm",
                "FamilyStatusForm"
                }

      ' Gives views the user's rights on every family subform named in the list.
      ViewData("SubFormSecurity") = CAREDataRepository.SecurityRepository.FindAllObjectRights(subFormNames)
    End Sub

#Region "Actions"

    <HttpGet>
    Function Add(ByVal familyID As Integer) As ActionResult
      ' Loads the custom properties for FamilySchoolForm. The client-side rules are then the
      ' school validations followed by the custom property validations, and the hidden fields come
      ' from the same custom property setup.
      CAREDataRepository.FamilyRepository.CustomPropertiesValidations.GetCustomProperties("FamilySchoolForm")
      Dim ClientSideValidations As New List(Of ModelValidation.ValidationBase)
      ClientSideValidations.AddRange(FamilySchoolRepository.FamilySchoolValidations.ClientSideValidations())
      ClientSideValidations.AddRange(FamilySchoolRepository.CustomPropertiesValidations.ClientSideValidations())
      ViewData.Item("ClientSideValidations") = ClientSideValidations
      ViewData.Item("HiddenFields") = FamilySchoolRepository.CustomPropertiesValidations.HiddenFields
      ViewData("ParentTypes") = ReturnParentTypes(familyID)
      ViewData("FamilyID") = familyID
      ViewData.Item("Mode") = "Add"
      ' The new record already carries the family id and the current time as EntryDate before
      ' anything is posted.
      Return MyBase.View(New FamilySchool() With {.FamilyID = familyID, .EntryDate = DateTime.Now})
    End Function

    <HttpPost>
    Function Create(ByVal familyID As Integer, ByVal familySchoolData As System.Web.Mvc.FormCollection) As ActionResult

      Dim aFamilySchool As New FamilySchool
      Try
        ' If New throws, the "New" view is rendered with an empty record and nothing is bound or
        ' saved.
        aFamilySchool = FamilySchoolRepository.[New]
      Catch ex As Exception
        Return MyBase.View("New", New FamilySchool)
      End Try

      ViewData.Item("Mode") = "Add"
      ViewData("ParentTypes") = ReturnParentTypes(familyID)

      ' Copies only the listed user-editable fields. Its result is not tested, and ID and FamilyID
      ' are assigned afterwards, so the form cannot supply them.
      TryUpdateModel(aFamilySchool, New String() {
                     "ParentType",
                     "Name",
                     "Address1", "Address2", "City", "State", "ZipCode",
                     "StartDate",
                     "StopDate",
                     "GradesReceived",
                     "Notes"}, familySchoolData.ToValueProvider())
      Try

        aFamilySchool.ID = CInt(Utilities.GetNextID("FamilySchoolID"))
        aFamilySchool.FamilyID = familyID

        aFamilySchool = FamilySchoolRepository.Create(aFamilySchool)
        ' Redirects to Show using the saved record's FamilyID and ID; any exception re-renders Add
        ' with the entered record.
        Return MyBase.RedirectToAction("Show", New With {.FamilyID = aFamilySchool.FamilyID, .ID = aFamilySchool.ID})
      Catch ex As Exception
        DisplayNotice("There was an error creating the family school.  " & ex.Message)
        Return MyBase.View("Add", aFamilySchool)
      End Try

    End Function

    <HttpPost>
    Function Delete(ByVal familyID As Integer, ByVal ID As Integer) As String
      Dim aFamilySchool = FamilySchoolRepository.Find(ID)
      Try
        FamilySchoolRepository.Delete(aFamilySchool)
        Return "Done" & familyID
      Catch ex As Exception
        Return ex.Message
      End Try
    End Function


    <HttpGet>
    Function List(ByVal familyID As Integer) As ActionResult
      ViewData("FamilyID") = familyID
      Return View()
    End Function

    <HttpGet>
    Function ListContent(ByVal familyID As Integer) As ActionResult
      Dim aFamily = FamilyRepository.FamilySchools(familyID)
      ViewData("FamilyID") = familyID
      Return MyBase.View(aFamily)
    End Function

    <HttpGet>
    Function Show(ByVal familyID As Integer, ByVal ID As Integer) As ActionResult
      FamilyRepository.CustomPropertiesValidations.GetCustomProperties("FamilySchoolForm", False)
      Dim ClientSideValidations As New List(Of ModelValidation.ValidationBase)
      ClientSideValidations.AddRange(FamilySchoolRepository.FamilySchoolValidations.ClientSideValidations())
      ClientSideValidations.AddRange(FamilySchoolRepository.CustomPropertiesValidations.ClientSideValidations())
      ViewData.Item("ClientSideValidations") = ClientSideValidations
      ViewData.Item("HiddenFields") = FamilySchoolRepository.CustomPropertiesValidations.HiddenFields
      ' The record shown is looked up by ID alone through FamilyRepository, and familyID is used
      ' only for the parent list and ViewData.
      Dim aFamilySchoolRecord As FamilySchool = FamilyRepository.FamilySchool(ID)
      ViewData.Item("Mode") = "Edit"
      ViewData("ParentTypes") = ReturnParentTypes(familyID)
      ViewData("FamilyID") = familyID
      ViewData("ID") = ID
      Return MyBase.View(aFamilySchoolRecord)
    End Function

    <HttpPost>
    Function Update(ByVal familyID As Integer, ByVal ID As Integer, ByVal familySchoolData As System.Web.Mvc.FormCollection) As ActionResult
      Dim aFamilySchool = FamilySchoolRepository.Find(ID)
      'The industryType value gets sent to the server even though it is empty on the form, this causes a
      'validation error.  To solve this problem I am making the value null before updating the model.
      familySchoolData.Item("IndustryType") = Nothing
      Dim updateSuccess As Boolean = TryUpdateModel(aFamilySchool, New String() {
                     "ParentType",
                     "Name",
                     "Address1", "Address2", "City", "State", "ZipCode",
                     "StartDate",
                     "StopDate",
                     "GradesReceived",
                     "Notes"}, familySchoolData.ToValueProvider())
      ViewData("ParentTypes") = ReturnParentTypes(familyID)
      ViewData.Item("Mode") = "Edit"
      ViewData("FamilyID") = familyID
      ViewData("ID") = ID
      ' Both outcomes end in a redirect to Show, so a failure is reported only through
      ' DisplayNotice. The redirect target uses the FamilyID and ID of the record found by Find,
      ' not the familyID argument.
      If updateSuccess Then
        Try
          aFamilySchool = FamilySchoolRepository.Update(aFamilySchool)
        Catch ex As Exception
          DisplayNotice("There was an error updating the family school.  " & ex.Message)
        End Try
      Else
        DisplayNotice("There was an error updating the family school.  Please review the entered values.")
      End If
      Return MyBase.RedirectToAction("Show", New With {.FamilyID = aFamilySchool.FamilyID, .ID = aFamilySchool.ID})
    End Function

#End Region

#Region "Functions"

    ''' <summary>
    ''' Same list as the other controller's ReturnParentTypes, except that the family is looked up
    ''' with FamilyRepository.Find.
    ''' </summary>
    Function ReturnParentTypes(ByVal familyID As Integer) As List(Of Parent)
      Dim returnValue As New List(Of Parent)
      Dim FamilyRecord As Family = FamilyRepository.Find(familyID)
      returnValue.Add(New Parent() With {
                      .ID = 1,
                      .Text = If(Trim(FamilyRecord.PrimaryName) <> "", FamilyRecord.PrimaryName, "[Primary Parent]")})
      returnValue.Add(New Parent() With {
                      .ID = 0,
                      .Text = If(Trim(FamilyRecord.SecondaryName) <> "", FamilyRecord.SecondaryName, "[Secondary Parent]")})
      Return returnValue
    End Function

#End Region

#Region "Public Classes"
    Public Class ParentType
      Property ID As String
      Property Text As String
    End Class

    Public Class Parent
      Property ID As Byte
      Property Text As String
    End Class
#End Region


  End Class
End Namespace
