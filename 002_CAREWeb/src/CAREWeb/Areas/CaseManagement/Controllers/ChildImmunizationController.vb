' Serves the immunization records of one child on top of the generic list controller, which
' handles listing, creating, editing and deleting. The child is identified by a parentId taken
' from the route or the query string. Before each request the controller builds the data
' repository for the signed-in user, scopes the immunization repository to that child, and hands
' it to the base class as the primary repository, along with the messages and validators the base
' actions use. Form posts are bound through a fixed property whitelist, while UpdateImmunization
' offers a separate JSON path that saves one record. CriteriaValidator runs a list of field checks
' over form data and supplies their client-side rules to the views.
Imports System.Linq.Expressions
Imports System.Web.Mvc
Imports CAREData
Imports System.Web.Script.Serialization
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Net.Http.Headers
Imports CAREData.ModelValidation.Interfaces

Namespace CAREWeb.Areas.CaseManagement.Controllers


    Public Class ChildImmunizationController
        Inherits EntityListController(Of ChildImmunization)

        Private ChildRepository As ChildRepository
        Private ChildImmunizationRepository As ChildImmunizationRepository
        Public Validator As New CriteriaValidator

        ''' <summary>
        ''' Everything the base actions need is configured here, so base OnActionExecuting is called
        ''' last, once the primary repository, validators and messages exist.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ChildRepository = CAREDataRepository.ChildRepository

            ' The route value takes priority and the query string is read only when the route
            ' gives 0; if neither supplies a value, the child ID stays 0.
            Dim parentID As Integer = filterContext.RouteData.Values("parentId")
            If parentID = 0 Then
                parentID = filterContext.HttpContext.Request.QueryString("parentId")
            End If

            ChildImmunizationRepository = CAREDataRepository.ChildImmunizationRepository(parentID)
            MyBase.SetPrimaryRepository(ChildImmunizationRepository)
            CustomPropertyObjectName = "ChildForm"
            AddValidator(ChildImmunizationRepository.ChildImmunizationValidator)
            CreateSuccessMessage = "The immunization was successfully created."
            DeleteSuccessMessage = "The immunization was successfully deleted."
            UpdateSuccessMessage = "The immunization was successfully updated."
            ViewData("UserAgent") = Request.Headers("User-Agent")
            ' Red flag status is looked up only for a real child ID; with 0 the view simply gets
            ' False.
            If parentID > 0 Then
                ViewData("RedFlagStatus") = ChildRepository.RedFlagStatus(parentID)
            Else
                ViewData("RedFlagStatus") = False
            End If
            'add validations
            Validator.Validations.Add(New ValidateDate("EffectiveDate", "You must enter a valid Effective Date"))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Only the listed properties can be written from the form. dc refers to the same object as
        ''' entityRecord, so both branches return that instance; a failed bind shows up in
        ''' ModelState rather than in the return value.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Dim dc As ChildImmunization = entityRecord
            PropertyList.Add("ChildID")
            PropertyList.Add("ImmunizationDate")
            PropertyList.Add("ImmunizationID")
            PropertyList.Add("ExemptReason")
            PropertyList.Add("Notes")
            PropertyList.Add("ExemptStopDate")
            If TryUpdateModel(dc, PropertyList.ToArray, form.ToValueProvider) Then
                Return dc
            Else
                Return entityRecord
            End If
        End Function

#Region "Update Immmunization"

        ''' <summary>
        ''' An ID greater than 0 edits the existing record and anything else creates one; the
        ''' immunization is looked up by its code but stored by its ID. The reply carries success as
        ''' the string "true" or "false", and on success the action name ("Upgrade" or "Create") and
        ''' the record ID, e.g. {success:"true", action:"Create", id:&lt;new ID&gt;}.
        ''' </summary>
        <HttpPost>
        Function UpdateImmunization(ID As Integer, ImmunizationCode As String, ChildID As Integer, ImmunizationDate As Date, ExemptStopDate As Date?, ExemptReasonID As Integer, ExemptReasonText As String) As JsonResult

            Dim child_immunization As Immunization = ChildImmunizationRepository.ImmunizationRepository.FindByCode(ImmunizationCode)
            Dim operation As String

            Try
                Dim cim As ChildImmunization
                If ID > 0 Then
                    cim = ChildImmunizationRepository.Find(ID)
                    cim.ImmunizationID = child_immunization.ID
                    cim.ChildID = ChildID
                    cim.ImmunizationDate = ImmunizationDate
                    cim.ExemptStopDate = ExemptStopDate
                    cim.ExemptReason = ExemptReasonID
                    cim.Notes = ExemptReasonText
                    ChildImmunizationRepository.Update(cim)
                    operation = "Upgrade"
                Else
                    cim = New ChildImmunization
                    cim.ImmunizationID = child_immunization.ID
                    cim.ChildID = ChildID
                    cim.ImmunizationDate = ImmunizationDate
                    cim.ExemptStopDate = ExemptStopDate
                    cim.ExemptReason = ExemptReasonID
                    cim.Notes = ExemptReasonText
                    ' The object returned by Create is kept because its ID is the one the JSON
                    ' reply reports.
                    cim = ChildImmunizationRepository.Create(cim)
                    operation = "Create"
                End If
                Return Json(New With {.success = "true", .action = operation, .id = cim.ID}, JsonRequestBehavior.AllowGet)
            Catch ex As ModelValidationException
                Return Json(New With {.success = "false", .message = ex.Message}, JsonRequestBehavior.AllowGet)
            Catch ex As Exception
                Return Json(New With {.success = "false", .message = ex.Message}, JsonRequestBehavior.AllowGet)
            End Try

        End Function


#End Region


    End Class

    Public Class CriteriaValidator
        Inherits ValidatorBase
        Implements ICustomEntityValidator(Of Object)

        Public FormData As Object

        Public Sub New()
            Validations = New List(Of ModelValidation.ValidationBase)
        End Sub

        ''' <summary>
        ''' Every registered check is run, rather than stopping at the first failure, so that each
        ''' failing check can record its error. FormData is stored on the instance for the checks to
        ''' read, and whatever IsValid holds at the end is returned.
        ''' </summary>
        Public Overloads Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate

            Me.FormData = FormData

            For Each validation As ModelValidation.ValidationBase In Validations
                If validation.Validate(Me.FormData) = False Then
                    IsValid = False
                End If
            Next

            Return IsValid

        End Function

    End Class

End Namespace
